Partial Public Class FapadTicketDS
    ''' <summary>
    ''' Holds ticket data in memory as one typed DataSet: the isvFapadTicket table, fare, passenger
    ''' and segment tables, and lookup tables for airlines, airports, currencies, offices, payment
    ''' modes and istMister. The constructor builds every table once through InitClass and keeps a
    ''' field per table, so callers reach each table through a typed property rather than by name.
    ''' Each table class caches its DataColumn objects in fields, and its row class reads and writes
    ''' through them. Whenever tables are copied or removed, InitVars must re-fetch those cached
    ''' tables and columns by name. Otherwise the typed properties would keep pointing at the old
    ''' objects. The fare, passenger and segment tables add a negative auto-numbered primary key,
    ''' zero or empty defaults for new rows, and a FindBy lookup on that key.
    ''' </summary>
    Private tableisvFapadTicket As isvFapadTicketDataTable
    Private tableistAirline As istAirlineDataTable
    Private tableistAirport As istAirportDataTable
    Private tableistCurrency As istCurrencyDataTable
    Private tableistFapadTicketFare As istFapadTicketFareDataTable
    Private tableistFapadTicketPassenger As istFapadTicketPassengerDataTable
    Private tableistFapadTicketSegment As istFapadTicketSegmentDataTable
    Private tableistMister As istMisterDataTable
    Private tableistOffice As istOfficeDataTable
    Private tableistPaymentMode As istPaymentModeDataTable

    ''' <summary>
    ''' Builds the full schema before anything can read the typed properties, then watches the table
    ''' and relation collections so the cached table fields stay in step with later schema edits.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.InitClass
        ' One handler serves both collections, because either kind of change can require
        ' re-fetching the cached tables by name.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' The handlers are attached only after InitClass has added all ten tables. Building the
        ' schema therefore never runs SchemaChanged.
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Browsable(false) keeps the table out of the property grid. Content visibility makes
    ''' design-time serialization write out the table's contents rather than replace the object, and
    ''' the getter simply returns the field set in InitClass or InitVars.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property isvFapadTicket() As isvFapadTicketDataTable
        Get
            Return Me.tableisvFapadTicket
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istAirline() As istAirlineDataTable
        Get
            Return Me.tableistAirline
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istAirport() As istAirportDataTable
        Get
            Return Me.tableistAirport
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCurrency() As istCurrencyDataTable
        Get
            Return Me.tableistCurrency
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istFapadTicketFare() As istFapadTicketFareDataTable
        Get
            Return Me.tableistFapadTicketFare
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istFapadTicketPassenger() As istFapadTicketPassengerDataTable
        Get
            Return Me.tableistFapadTicketPassenger
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istFapadTicketSegment() As istFapadTicketSegmentDataTable
        Get
            Return Me.tableistFapadTicketSegment
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istMister() As istMisterDataTable
        Get
            Return Me.tableistMister
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istOffice() As istOfficeDataTable
        Get
            Return Me.tableistOffice
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istPaymentMode() As istPaymentModeDataTable
        Get
            Return Me.tableistPaymentMode
        End Get
    End Property

    ''' <summary>
    ''' The copy comes from the base Clone, whose tables are new objects. InitVars then points the
    ''' copy's table and column fields at those new tables, so the copy's typed properties do not
    ''' reach back into this DataSet.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As FapadTicketDS = CType(MyBase.Clone,FapadTicketDS)
        ' Without this step, the typed properties of the clone would hold whatever its own
        ' construction left rather than the tables the base Clone placed in it.
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Re-reads every table field by its name from the Tables collection and asks each found table
    ''' to re-read its column fields. Clone calls it, and so does SchemaChanged after a removal.
    ''' </summary>
    Friend Sub InitVars()
        ' A name lookup that finds no table yields Nothing. The field then becomes Nothing, and
        ' the typed property returns Nothing from then on.
        Me.tableisvFapadTicket = CType(Me.Tables("isvFapadTicket"),isvFapadTicketDataTable)
        ' The guard skips the column refresh for a table that is no longer in the set, since there
        ' is no table object to refresh.
        If (Not (Me.tableisvFapadTicket) Is Nothing) Then
            Me.tableisvFapadTicket.InitVars
        End If
        Me.tableistAirline = CType(Me.Tables("istAirline"),istAirlineDataTable)
        If (Not (Me.tableistAirline) Is Nothing) Then
            Me.tableistAirline.InitVars
        End If
        Me.tableistAirport = CType(Me.Tables("istAirport"),istAirportDataTable)
        If (Not (Me.tableistAirport) Is Nothing) Then
            Me.tableistAirport.InitVars
        End If
        Me.tableistCurrency = CType(Me.Tables("istCurrency"),istCurrencyDataTable)
        If (Not (Me.tableistCurrency) Is Nothing) Then
            Me.tableistCurrency.InitVars
        End If
        Me.tableistFapadTicketFare = CType(Me.Tables("istFapadTicketFare"),istFapadTicketFareDataTable)
        If (Not (Me.tableistFapadTicketFare) Is Nothing) Then
            Me.tableistFapadTicketFare.InitVars
        End If
        Me.tableistFapadTicketPassenger = CType(Me.Tables("istFapadTicketPassenger"),istFapadTicketPassengerDataTable)
        If (Not (Me.tableistFapadTicketPassenger) Is Nothing) Then
            Me.tableistFapadTicketPassenger.InitVars
        End If
        Me.tableistFapadTicketSegment = CType(Me.Tables("istFapadTicketSegment"),istFapadTicketSegmentDataTable)
        If (Not (Me.tableistFapadTicketSegment) Is Nothing) Then
            Me.tableistFapadTicketSegment.InitVars
        End If
        Me.tableistMister = CType(Me.Tables("istMister"),istMisterDataTable)
        If (Not (Me.tableistMister) Is Nothing) Then
            Me.tableistMister.InitVars
        End If
        Me.tableistOffice = CType(Me.Tables("istOffice"),istOfficeDataTable)
        If (Not (Me.tableistOffice) Is Nothing) Then
            Me.tableistOffice.InitVars
        End If
        Me.tableistPaymentMode = CType(Me.Tables("istPaymentMode"),istPaymentModeDataTable)
        If (Not (Me.tableistPaymentMode) Is Nothing) Then
            Me.tableistPaymentMode.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Sets the DataSet-wide options first and then creates and adds the ten typed tables. The
    ''' tables get their column layout from their own constructors, so each table is complete before
    ''' it joins the set.
    ''' </summary>
    Private Sub InitClass()
        ' The DataSet name and the namespace below are written into the XML that WriteXml and
        ' GetXml produce, and they are expected when such XML is read back.
        Me.DataSetName = "FapadTicketDS"
        Me.Prefix = ""
        ' An empty prefix writes elements in this namespace without a prefix.
        Me.Namespace = "http://www.tempuri.org/FapadTicketDS.xsd"
        ' A fixed Hungarian culture is used for string comparison and sorting in every table,
        ' whatever culture the machine runs under.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With case-insensitive comparison, Select, sorting and unique checks on string columns
        ' treat "abc" and "ABC" as equal.
        Me.CaseSensitive = false
        ' Unique constraints, such as the primary keys of the fare, passenger and segment tables,
        ' are checked on every change. A duplicate key therefore throws at once instead of at save
        ' time.
        Me.EnforceConstraints = true
        ' Each table is stored in its field as well as added to Tables. The typed property then
        ' answers without a name lookup, and InitVars later re-syncs the field with the
        ' collection.
        Me.tableisvFapadTicket = New isvFapadTicketDataTable
        Me.Tables.Add(Me.tableisvFapadTicket)
        Me.tableistAirline = New istAirlineDataTable
        Me.Tables.Add(Me.tableistAirline)
        Me.tableistAirport = New istAirportDataTable
        Me.Tables.Add(Me.tableistAirport)
        Me.tableistCurrency = New istCurrencyDataTable
        Me.Tables.Add(Me.tableistCurrency)
        Me.tableistFapadTicketFare = New istFapadTicketFareDataTable
        Me.Tables.Add(Me.tableistFapadTicketFare)
        Me.tableistFapadTicketPassenger = New istFapadTicketPassengerDataTable
        Me.Tables.Add(Me.tableistFapadTicketPassenger)
        Me.tableistFapadTicketSegment = New istFapadTicketSegmentDataTable
        Me.Tables.Add(Me.tableistFapadTicketSegment)
        Me.tableistMister = New istMisterDataTable
        Me.Tables.Add(Me.tableistMister)
        Me.tableistOffice = New istOfficeDataTable
        Me.Tables.Add(Me.tableistOffice)
        Me.tableistPaymentMode = New istPaymentModeDataTable
        Me.Tables.Add(Me.tableistPaymentMode)
    End Sub

    ''' <summary>
    ''' Handles changes to the Tables and Relations collections. Only removals matter here: after a
    ''' removal, a cached field could still hold a table that has left the set.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Additions and refreshes are ignored. For example, after Tables.Remove("istAirline") the
        ' refresh sets the istAirline property to Nothing.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    Partial Public Class isvFapadTicketDataTable
        ''' <summary>
        ''' Cached column objects for the isvFapadTicket table. The Friend Column properties below
        ''' hand them out, so row code can index values by column object instead of by name.
        ''' </summary>
        Private columnfp_UniId As Global.System.Data.DataColumn
        Private columnfp_SysActive As Global.System.Data.DataColumn
        Private columnfp_paymode_UniId As Global.System.Data.DataColumn
        Private columnfp_TrId As Global.System.Data.DataColumn
        Private columnfp_Auth As Global.System.Data.DataColumn
        Private columnfp_Approve As Global.System.Data.DataColumn
        Private columnfp_airline_UniId As Global.System.Data.DataColumn
        Private columnfp_BookDate As Global.System.Data.DataColumn
        Private columnfp_curr_UniId As Global.System.Data.DataColumn
        Private columnfp_GTotal As Global.System.Data.DataColumn
        Private columnfp_TAX As Global.System.Data.DataColumn
        Private columnfp_ServiceFee As Global.System.Data.DataColumn
        Private columnfp_ForeignGTotal As Global.System.Data.DataColumn
        Private columnfp_curr_UniId_Foreign As Global.System.Data.DataColumn
        Private columnfp_Route As Global.System.Data.DataColumn
        Private columnfp_Comment As Global.System.Data.DataColumn
        Private columnfp_Segments As Global.System.Data.DataColumn
        Private columnfp_ImportDate As Global.System.Data.DataColumn
        Private columnfp_NotInvoice As Global.System.Data.DataColumn
        Private columnfp_RecordLocator As Global.System.Data.DataColumn
        Private columnfp_Reference As Global.System.Data.DataColumn
        Private columnfp_LCC As Global.System.Data.DataColumn
        Private columnfp_Way As Global.System.Data.DataColumn
        Private columnfp_LTkDay As Global.System.Data.DataColumn
        Private columnfp_office_TechId As Global.System.Data.DataColumn
        Private columnfp_ElectronicTicket As Global.System.Data.DataColumn
        Private columnfp_BookerName As Global.System.Data.DataColumn
        Private columnfp_BookerZip As Global.System.Data.DataColumn
        Private columnfp_BookerCity As Global.System.Data.DataColumn
        Private columnfp_BookerAddress As Global.System.Data.DataColumn
        Private columnfp_BookerPhone As Global.System.Data.DataColumn
        Private columnfp_BookerCell As Global.System.Data.DataColumn
        Private columnfp_BookerFax As Global.System.Data.DataColumn
        Private columnfp_BookerEmail As Global.System.Data.DataColumn
        Private columnfp_InvoiceName As Global.System.Data.DataColumn
        Private columnfp_InvoiceZip As Global.System.Data.DataColumn
        Private columnfp_InvoiceCity As Global.System.Data.DataColumn
        Private columnfp_InvoiceAddress As Global.System.Data.DataColumn
        Private columnfp_InvoicePhone As Global.System.Data.DataColumn
        Private columnfp_InvoiceCell As Global.System.Data.DataColumn
        Private columnfp_InvoiceFax As Global.System.Data.DataColumn
        Private columnfp_InvoiceBill As Global.System.Data.DataColumn
        Private columnselected As Global.System.Data.DataColumn
        Private columninv_UniId As Global.System.Data.DataColumn
        Private columninv_Number As Global.System.Data.DataColumn
        Private columninv_MakeOutDate As Global.System.Data.DataColumn
        Private columnsupp_UniId As Global.System.Data.DataColumn
        Private columnsupp_Number As Global.System.Data.DataColumn
        Private columnsupp_MakeOutDate As Global.System.Data.DataColumn
        ''' <summary>
        ''' Builds the table under the fixed name isvFapadTicket, the name InitVars of the DataSet
        ''' uses to find it again, and lets InitClass lay out its columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("isvFapadTicket")
            Me.InitClass
        End Sub
        ''' <summary>
        ''' Copies the settings of another table that belongs to a DataSet. Its DataSet is read for
        ''' comparison, so the source table must have one.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            ' Case sensitivity is set on this table only when the source overrode the DataSet's
            ' value. Otherwise the table keeps following its DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names. A source table using the same culture as its
            ' DataSet leaves this table on the inherited setting.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only when the source table set its own. Prefix, capacity and
            ' display expression are copied unconditionally.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        ''' <summary>
        ''' Same as Rows.Count. The attribute hides it from property grids so designers do not show
        ''' it next to the columns.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Friend, so only code in this assembly, such as the row class, reaches the column
        ''' objects. Outside code goes through typed row properties or column names.
        ''' </summary>
        Friend ReadOnly Property fp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_UniId
            End Get
        End Property
        Friend ReadOnly Property fp_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_SysActive
            End Get
        End Property
        Friend ReadOnly Property fp_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_paymode_UniId
            End Get
        End Property
        Friend ReadOnly Property fp_TrIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_TrId
            End Get
        End Property
        Friend ReadOnly Property fp_AuthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_Auth
            End Get
        End Property
        Friend ReadOnly Property fp_ApproveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_Approve
            End Get
        End Property
        Friend ReadOnly Property fp_airline_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_airline_UniId
            End Get
        End Property
        Friend ReadOnly Property fp_BookDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_BookDate
            End Get
        End Property
        Friend ReadOnly Property fp_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_curr_UniId
            End Get
        End Property
        Friend ReadOnly Property fp_GTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_GTotal
            End Get
        End Property
        Friend ReadOnly Property fp_TAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_TAX
            End Get
        End Property
        Friend ReadOnly Property fp_ServiceFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_ServiceFee
            End Get
        End Property
        Friend ReadOnly Property fp_ForeignGTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_ForeignGTotal
            End Get
        End Property
        Friend ReadOnly Property fp_curr_UniId_ForeignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_curr_UniId_Foreign
            End Get
        End Property
        Friend ReadOnly Property fp_RouteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_Route
            End Get
        End Property
        Friend ReadOnly Property fp_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_Comment
            End Get
        End Property
        Friend ReadOnly Property fp_SegmentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_Segments
            End Get
        End Property
        Friend ReadOnly Property fp_ImportDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_ImportDate
            End Get
        End Property
        Friend ReadOnly Property fp_NotInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_NotInvoice
            End Get
        End Property
        Friend ReadOnly Property fp_RecordLocatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_RecordLocator
            End Get
        End Property
        Friend ReadOnly Property fp_ReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_Reference
            End Get
        End Property
        Friend ReadOnly Property fp_LCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_LCC
            End Get
        End Property
        Friend ReadOnly Property fp_WayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_Way
            End Get
        End Property
        Friend ReadOnly Property fp_LTkDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_LTkDay
            End Get
        End Property
        Friend ReadOnly Property fp_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_office_TechId
            End Get
        End Property
        Friend ReadOnly Property fp_ElectronicTicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_ElectronicTicket
            End Get
        End Property
        Friend ReadOnly Property fp_BookerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_BookerName
            End Get
        End Property
        Friend ReadOnly Property fp_BookerZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_BookerZip
            End Get
        End Property
        Friend ReadOnly Property fp_BookerCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_BookerCity
            End Get
        End Property
        Friend ReadOnly Property fp_BookerAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_BookerAddress
            End Get
        End Property
        Friend ReadOnly Property fp_BookerPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_BookerPhone
            End Get
        End Property
        Friend ReadOnly Property fp_BookerCellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_BookerCell
            End Get
        End Property
        Friend ReadOnly Property fp_BookerFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_BookerFax
            End Get
        End Property
        Friend ReadOnly Property fp_BookerEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_BookerEmail
            End Get
        End Property
        Friend ReadOnly Property fp_InvoiceNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_InvoiceName
            End Get
        End Property
        Friend ReadOnly Property fp_InvoiceZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_InvoiceZip
            End Get
        End Property
        Friend ReadOnly Property fp_InvoiceCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_InvoiceCity
            End Get
        End Property
        Friend ReadOnly Property fp_InvoiceAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_InvoiceAddress
            End Get
        End Property
        Friend ReadOnly Property fp_InvoicePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_InvoicePhone
            End Get
        End Property
        Friend ReadOnly Property fp_InvoiceCellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_InvoiceCell
            End Get
        End Property
        Friend ReadOnly Property fp_InvoiceFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_InvoiceFax
            End Get
        End Property
        Friend ReadOnly Property fp_InvoiceBillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_InvoiceBill
            End Get
        End Property
        Friend ReadOnly Property selectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnselected
            End Get
        End Property
        Friend ReadOnly Property inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_UniId
            End Get
        End Property
        Friend ReadOnly Property inv_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Number
            End Get
        End Property
        Friend ReadOnly Property inv_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_MakeOutDate
            End Get
        End Property
        Friend ReadOnly Property supp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_UniId
            End Get
        End Property
        Friend ReadOnly Property supp_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Number
            End Get
        End Property
        Friend ReadOnly Property supp_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_MakeOutDate
            End Get
        End Property
        ''' <summary>
        ''' Casts the row at the position to the typed row. An index outside 0 to Count-1 throws
        ''' from the Rows indexer, and the cast assumes every row in the table is an
        ''' isvFapadTicketRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As isvFapadTicketRow
            Get
                Return CType(Me.Rows(index),isvFapadTicketRow)
            End Get
        End Property
        ''' <summary>
        ''' Typed counterparts of the base row events, declared per table so that subscribers can
        ''' work with this table's row type.
        ''' </summary>
        Public Event isvFapadTicketRowDeleting As isvFapadTicketRowChangeEventHandler
        Public Event isvFapadTicketRowDeleted As isvFapadTicketRowChangeEventHandler
        Public Event isvFapadTicketRowChanging As isvFapadTicketRowChangeEventHandler
        Public Event isvFapadTicketRowChanged As isvFapadTicketRowChangeEventHandler
        ''' <summary>
        ''' Adds an existing row to the table. The row must have been created from this table and
        ''' must not already be in it, or Rows.Add throws.
        ''' </summary>
        Public Sub AddisvFapadTicketRow(ByVal row As isvFapadTicketRow)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class isvFapadTicketRow
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class isvFapadTicketRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed row the event concerns. It is set once in the constructor and only read
        ''' afterwards.
        ''' </summary>
        Private eventRow As isvFapadTicketRow
        
        ''' <summary>
        ''' What happened to the row, such as Add, Change or Delete, as the base DataTable reported
        ''' it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Wraps the typed row and the action from the base event arguments, so handlers need no
        ''' cast of their own.
        ''' </summary>
        Public Sub New(ByVal row As isvFapadTicketRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Exposes the typed row of the change. It is the same object that is in the table, not a
        ''' copy.
        ''' </summary>
        Public ReadOnly Property Row() As isvFapadTicketRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction passed through from the base event unchanged.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAirlineDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column objects. InitClass creates them and InitVars re-fetches them by name after
        ''' a clone, and the row class reads them through the Friend Column properties.
        ''' </summary>
        Private columnairline_UniId As Global.System.Data.DataColumn
        
        Private columnairline_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates the table under the name istAirline, which the DataSet's InitVars relies on, and
        ''' builds its two columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istAirline")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies another table's settings, deferring case sensitivity, locale and namespace to the
        ''' DataSet unless the source overrode them. The source must belong to a DataSet, because
        ''' that DataSet's settings are read.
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
        ''' A shortcut for Rows.Count that is hidden from property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached id column that the row class uses. It is Nothing only if InitVars ran
        ''' against a schema without that column name.
        ''' </summary>
        Friend ReadOnly Property airline_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_UniId
            End Get
        End Property
        
        Friend ReadOnly Property airline_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_Name
            End Get
        End Property
        
        ''' <summary>
        ''' A typed indexer over Rows. An index outside 0 to Count-1 throws, and the cast relies on
        ''' NewRowFromBuilder creating every row as istAirlineRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAirlineRow
            Get
                Return CType(Me.Rows(index),istAirlineRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised by the OnRow overrides below, after the base events, with a
        ''' typed istAirlineRowChangeEvent.
        ''' </summary>
        Public Event istAirlineRowDeleting As istAirlineRowChangeEventHandler
        
        Public Event istAirlineRowDeleted As istAirlineRowChangeEventHandler
        
        Public Event istAirlineRowChanging As istAirlineRowChangeEventHandler
        
        Public Event istAirlineRowChanged As istAirlineRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewistAirlineRow. The table has no key constraint, so two rows with
        ''' the same airline_UniId are both accepted.
        ''' </summary>
        Public Overloads Sub AddistAirlineRow(ByVal row As istAirlineRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Makes the table usable in For Each, yielding the DataRow objects of Rows in their
        ''' current order.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new table obtained from CreateInstance. InitVars
        ''' then points the copy's column fields at its own columns instead of leaving them unset.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAirlineDataTable = CType(MyBase.Clone,istAirlineDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this when it needs an empty table of the same kind, as in Clone.
        ''' Returning the typed class keeps copies typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAirlineDataTable
        End Function
        
        ''' <summary>
        ''' Re-fetches each column by name. A missing name leaves its field Nothing, and the row
        ''' properties would then fail when they index with it.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnairline_UniId = MyBase.Columns("airline_UniId")
            Me.columnairline_Name = MyBase.Columns("airline_Name")
        End Sub
        
        ''' <summary>
        ''' Defines the two columns, with no key, no constraints and no defaults. Every value in a
        ''' new row therefore starts as DBNull.
        ''' </summary>
        Private Sub InitClass()
            ' Integer id column stored as an XML element. The Nothing argument means the column
            ' has no computed expression.
            Me.columnairline_UniId = New Global.System.Data.DataColumn("airline_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_UniId)
            Me.columnairline_Name = New Global.System.Data.DataColumn("airline_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_Name)
        End Sub
        
        ''' <summary>
        ''' Creates a detached typed row with this table's columns. It joins the table only through
        ''' AddistAirlineRow or Rows.Add.
        ''' </summary>
        Public Function NewistAirlineRow() As istAirlineRow
            Return CType(Me.NewRow,istAirlineRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow builds rows through this method, which is why every row of the table,
        ''' and every cast in this class, is an istAirlineRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAirlineRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type this table holds, so arrays of rows it creates have
        ''' the typed element type.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAirlineRow)
        End Function
        
        ''' <summary>
        ''' Lets the base class raise its own RowChanged first, then raises the typed event. The
        ''' check on the hidden event field skips building the argument object when no handler is
        ''' attached.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The hidden field is Nothing until a handler subscribes, so with no subscribers no
            ' event object is created.
            If (Not (Me.istAirlineRowChangedEvent) Is Nothing) Then
                RaiseEvent istAirlineRowChanged(Me, New istAirlineRowChangeEvent(CType(e.Row,istAirlineRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed, so handlers see the row while the change is still
        ''' pending.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istAirlineRowChangingEvent) Is Nothing) Then
                RaiseEvent istAirlineRowChanging(Me, New istAirlineRowChangeEvent(CType(e.Row,istAirlineRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after a row is deleted. The typed row reaches handlers even though its current
        ''' values can no longer be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istAirlineRowDeletedEvent) Is Nothing) Then
                RaiseEvent istAirlineRowDeleted(Me, New istAirlineRowChangeEvent(CType(e.Row,istAirlineRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before deletion, while the row's values are still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istAirlineRowDeletingEvent) Is Nothing) Then
                RaiseEvent istAirlineRowDeleting(Me, New istAirlineRowChangeEvent(CType(e.Row,istAirlineRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Detaches the row from the table at once instead of marking it Deleted. An adapter saving
        ''' this table later will not see the row at all.
        ''' </summary>
        Public Sub RemoveistAirlineRow(ByVal row As istAirlineRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAirlineRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The row's own table, cached as the typed class so each property reaches its column
        ''' object without casting Me.Table every time.
        ''' </summary>
        Private tableistAirline As istAirlineDataTable
        
        ''' <summary>
        ''' Called only through the table's NewRowFromBuilder, so Me.Table is always an
        ''' istAirlineDataTable and the cast below holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAirline = CType(Me.Table,istAirlineDataTable)
        End Sub
        
        ''' <summary>
        ''' Reading a DBNull value fails the cast to Integer. The getter turns that failure into a
        ''' StrongTypingException, so callers should test Isairline_UniIdNull first.
        ''' </summary>
        Public Property airline_UniId() As Integer
            Get
                Try 
                    ' Indexes the row by the cached column object and converts the stored value.
                    ' For example, a stored 7 returns 7, while DBNull goes to the Catch below.
                    Return CType(Me(Me.tableistAirline.airline_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' Rethrows with the original cast failure as the inner exception, keeping its
                    ' stack trace for diagnosis.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through the DataRow indexer, so change events fire and the value is
                ' checked against the column type.
                Me(Me.tableistAirline.airline_UniIdColumn) = value
            End Set
        End Property
        
        Public Property airline_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistAirline.airline_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAirline.airline_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when the stored value is DBNull. This is the check to make before reading
        ''' airline_UniId on a row that may not have one.
        ''' </summary>
        Public Function Isairline_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAirline.airline_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull explicitly. The Integer property cannot do this, since an Integer value
        ''' can never be Nothing.
        ''' </summary>
        Public Sub Setairline_UniIdNull()
            Me(Me.tableistAirline.airline_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isairline_NameNull() As Boolean
            Return Me.IsNull(Me.tableistAirline.airline_NameColumn)
        End Function
        
        Public Sub Setairline_NameNull()
            Me(Me.tableistAirline.airline_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAirlineRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed row carried by the event. It refers to the row in the table, so changes made
        ''' through it affect the table.
        ''' </summary>
        Private eventRow As istAirlineRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action that the table's OnRow overrides take from the base event
        ''' arguments.
        ''' </summary>
        Public Sub New(ByVal row As istAirlineRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istAirlineRow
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
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAirportDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column objects for the airport table, created in InitClass and re-fetched by name
        ''' in InitVars.
        ''' </summary>
        Private columnairport_UniId As Global.System.Data.DataColumn
        
        Private columnairport_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The third column of the airport table. It has its own accessor, null test and null
        ''' setter in the row class.
        ''' </summary>
        Private columnairport_Code As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates the table under the name istAirport, matching the name the DataSet's InitVars
        ''' looks up.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istAirport")
            Me.InitClass
        End Sub
        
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
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property airport_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairport_UniId
            End Get
        End Property
        
        Friend ReadOnly Property airport_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairport_Name
            End Get
        End Property
        
        Friend ReadOnly Property airport_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairport_Code
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAirportRow
            Get
                Return CType(Me.Rows(index),istAirportRow)
            End Get
        End Property
        
        Public Event istAirportRowDeleting As istAirportRowChangeEventHandler
        
        Public Event istAirportRowDeleted As istAirportRowChangeEventHandler
        
        Public Event istAirportRowChanging As istAirportRowChangeEventHandler
        
        Public Event istAirportRowChanged As istAirportRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a typed row. With no key on this table, duplicates of airport_UniId are allowed.
        ''' </summary>
        Public Overloads Sub AddistAirportRow(ByVal row As istAirportRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Clones the schema through the base class and then rebinds all three cached columns by
        ''' name on the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAirportDataTable = CType(MyBase.Clone,istAirportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAirportDataTable
        End Function
        
        ''' <summary>
        ''' Must be kept in step with InitClass: a column renamed in one place but not the other
        ''' leaves its field Nothing after a clone.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnairport_UniId = MyBase.Columns("airport_UniId")
            Me.columnairport_Name = MyBase.Columns("airport_Name")
            Me.columnairport_Code = MyBase.Columns("airport_Code")
        End Sub
        
        ''' <summary>
        ''' Adds the id, name and code columns in that order, with no key and no defaults, so new
        ''' rows start with DBNull in all three.
        ''' </summary>
        Private Sub InitClass()
            Me.columnairport_UniId = New Global.System.Data.DataColumn("airport_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairport_UniId)
            Me.columnairport_Name = New Global.System.Data.DataColumn("airport_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairport_Name)
            ' A String column. An empty string and DBNull are different values here, and
            ' Isairport_CodeNull tells them apart.
            Me.columnairport_Code = New Global.System.Data.DataColumn("airport_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairport_Code)
        End Sub
        
        Public Function NewistAirportRow() As istAirportRow
            Return CType(Me.NewRow,istAirportRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAirportRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAirportRow)
        End Function
        
        ''' <summary>
        ''' The base event goes out first, then the typed istAirportRowChanged, and the latter only
        ''' when a handler is attached.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istAirportRowChangedEvent) Is Nothing) Then
                RaiseEvent istAirportRowChanged(Me, New istAirportRowChangeEvent(CType(e.Row,istAirportRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istAirportRowChangingEvent) Is Nothing) Then
                RaiseEvent istAirportRowChanging(Me, New istAirportRowChangeEvent(CType(e.Row,istAirportRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istAirportRowDeletedEvent) Is Nothing) Then
                RaiseEvent istAirportRowDeleted(Me, New istAirportRowChangeEvent(CType(e.Row,istAirportRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istAirportRowDeletingEvent) Is Nothing) Then
                RaiseEvent istAirportRowDeleting(Me, New istAirportRowChangeEvent(CType(e.Row,istAirportRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Detaches the row immediately. Unlike Delete, this leaves no Deleted row behind for an
        ''' adapter to act on.
        ''' </summary>
        Public Sub RemoveistAirportRow(ByVal row As istAirportRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAirportRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' A typed reference to the owning table, taken once in the constructor and used by every
        ''' property below.
        ''' </summary>
        Private tableistAirport As istAirportDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAirport = CType(Me.Table,istAirportDataTable)
        End Sub
        
        Public Property airport_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAirport.airport_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAirport.airport_UniIdColumn) = value
            End Set
        End Property
        
        Public Property airport_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistAirport.airport_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAirport.airport_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter throws StrongTypingException when the code is DBNull, including on a fresh
        ''' row, since this table sets no defaults.
        ''' </summary>
        Public Property airport_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableistAirport.airport_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAirport.airport_CodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True for a row whose id has never been set, because new airport rows start with
        ''' DBNull in every column.
        ''' </summary>
        Public Function Isairport_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAirport.airport_UniIdColumn)
        End Function
        
        Public Sub Setairport_UniIdNull()
            Me(Me.tableistAirport.airport_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isairport_NameNull() As Boolean
            Return Me.IsNull(Me.tableistAirport.airport_NameColumn)
        End Function
        
        Public Sub Setairport_NameNull()
            Me(Me.tableistAirport.airport_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isairport_CodeNull() As Boolean
            Return Me.IsNull(Me.tableistAirport.airport_CodeColumn)
        End Function
        
        ''' <summary>
        ''' Puts DBNull back into the code column, after which airport_Code throws on read until a
        ''' string is stored again.
        ''' </summary>
        Public Sub Setairport_CodeNull()
            Me(Me.tableistAirport.airport_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAirportRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istAirportRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istAirportRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istAirportRow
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
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCurrencyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column objects for currencies. The Friend accessors below expose them to the
        ''' currency row class.
        ''' </summary>
        Private columncurr_UniId As Global.System.Data.DataColumn
        
        Private columncurr_Name As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istCurrency")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies the source table's settings, which must come from a table inside a DataSet
        ''' because that DataSet is read.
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
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the typed row at a position in Rows. An out-of-range index throws from the Rows
        ''' indexer.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istCurrencyRow
            Get
                Return CType(Me.Rows(index),istCurrencyRow)
            End Get
        End Property
        
        Public Event istCurrencyRowDeleting As istCurrencyRowChangeEventHandler
        
        Public Event istCurrencyRowDeleted As istCurrencyRowChangeEventHandler
        
        Public Event istCurrencyRowChanging As istCurrencyRowChangeEventHandler
        
        Public Event istCurrencyRowChanged As istCurrencyRowChangeEventHandler
        
        Public Overloads Sub AddistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' For Each over this table walks Rows directly, so it sees rows marked Deleted as well as
        ''' current ones.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCurrencyDataTable = CType(MyBase.Clone,istCurrencyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Supplies an empty istCurrencyDataTable whenever the base class needs a new table of this
        ''' kind, as in Clone.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCurrencyDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columncurr_UniId = MyBase.Columns("curr_UniId")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
        End Sub
        
        ''' <summary>
        ''' Two columns and no constraints, so any number of rows may share a curr_UniId.
        ''' </summary>
        Private Sub InitClass()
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
        ''' Forwards the base RowChanged and then the typed event with the row cast to
        ''' istCurrencyRow.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istCurrencyRowChangedEvent) Is Nothing) Then
                RaiseEvent istCurrencyRowChanged(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istCurrencyRowChangingEvent) Is Nothing) Then
                RaiseEvent istCurrencyRowChanging(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istCurrencyRowDeletedEvent) Is Nothing) Then
                RaiseEvent istCurrencyRowDeleted(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istCurrencyRowDeletingEvent) Is Nothing) Then
                RaiseEvent istCurrencyRowDeleting(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCurrencyRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the table as its typed class so the properties can use its Column accessors.
        ''' </summary>
        Private tableistCurrency As istCurrencyDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCurrency = CType(Me.Table,istCurrencyDataTable)
        End Sub
        
        Public Property curr_UniId() As Integer
            Get
                Try 
                    ' A stored Integer such as 3 converts directly. DBNull fails the cast and
                    ' becomes a StrongTypingException in the Catch.
                    Return CType(Me(Me.tableistCurrency.curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCurrency.curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property curr_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCurrency.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCurrency.curr_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Lets callers test for DBNull before reading curr_UniId, whose getter would otherwise
        ''' throw.
        ''' </summary>
        Public Function Iscurr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCurrency.curr_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Clears the id to DBNull, a state the Integer property setter cannot express.
        ''' </summary>
        Public Sub Setcurr_UniIdNull()
            Me(Me.tableistCurrency.curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCurrency.curr_NameColumn)
        End Function
        
        Public Sub Setcurr_NameNull()
            Me(Me.tableistCurrency.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCurrencyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istCurrencyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs the currency row with its DataRowAction for the typed currency events.
        ''' </summary>
        Public Sub New(ByVal row As istCurrencyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istCurrencyRow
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
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istFapadTicketFareDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The key column of the fare table. InitClass makes it the primary key, counting down from
        ''' -1 for new rows.
        ''' </summary>
        Private columnfpfare_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' An Integer column in each fare row. New fare rows start it at 0 through the default loop
        ''' in InitClass.
        ''' </summary>
        Private columnfpfare_fp_UniId As Global.System.Data.DataColumn
        
        Private columnfpfare_Type As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' A Byte column. The default loop only handles Integer, Decimal and String, so this column
        ''' starts as DBNull.
        ''' </summary>
        Private columnfpfare_Num As Global.System.Data.DataColumn
        
        Private columnfpfare_BaseFare As Global.System.Data.DataColumn
        
        Private columnfpfare_DFare As Global.System.Data.DataColumn
        
        Private columnfpfare_Tax As Global.System.Data.DataColumn
        
        Private columnfpfare_Total As Global.System.Data.DataColumn
        
        Private columnfpfare_ServiceFee As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates the fare table under the name istFapadTicketFare and builds its columns, key and
        ''' defaults.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istFapadTicketFare")
            Me.InitClass
        End Sub
        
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
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Exposes the key column that FindByfpfare_UniId searches and the fpfare_UniId property
        ''' reads.
        ''' </summary>
        Friend ReadOnly Property fpfare_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfpfare_UniId
            End Get
        End Property
        
        Friend ReadOnly Property fpfare_fp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfpfare_fp_UniId
            End Get
        End Property
        
        Friend ReadOnly Property fpfare_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfpfare_Type
            End Get
        End Property
        
        Friend ReadOnly Property fpfare_NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfpfare_Num
            End Get
        End Property
        
        Friend ReadOnly Property fpfare_BaseFareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfpfare_BaseFare
            End Get
        End Property
        
        Friend ReadOnly Property fpfare_DFareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfpfare_DFare
            End Get
        End Property
        
        Friend ReadOnly Property fpfare_TaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfpfare_Tax
            End Get
        End Property
        
        Friend ReadOnly Property fpfare_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfpfare_Total
            End Get
        End Property
        
        Friend ReadOnly Property fpfare_ServiceFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfpfare_ServiceFee
            End Get
        End Property
        
        ''' <summary>
        ''' A typed indexer by position, not by key. To look a row up by its key, use
        ''' FindByfpfare_UniId.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istFapadTicketFareRow
            Get
                Return CType(Me.Rows(index),istFapadTicketFareRow)
            End Get
        End Property
        
        Public Event istFapadTicketFareRowDeleting As istFapadTicketFareRowChangeEventHandler
        
        Public Event istFapadTicketFareRowDeleted As istFapadTicketFareRowChangeEventHandler
        
        Public Event istFapadTicketFareRowChanging As istFapadTicketFareRowChangeEventHandler
        
        Public Event istFapadTicketFareRowChanged As istFapadTicketFareRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a fare row. The primary key is enforced, so a row whose fpfare_UniId equals an
        ''' existing row's throws a ConstraintException.
        ''' </summary>
        Public Overloads Sub AddistFapadTicketFareRow(ByVal row As istFapadTicketFareRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Looks a row up by its primary key. It returns Nothing when no row has that key, and
        ''' unsaved rows can be found by their negative keys, such as -1.
        ''' </summary>
        Public Function FindByfpfare_UniId(ByVal fpfare_UniId As Integer) As istFapadTicketFareRow
            ' Rows.Find works only because InitClass declares the primary key. It passes the
            ' single key value in a one-element array.
            Return CType(Me.Rows.Find(New Object() {fpfare_UniId}),istFapadTicketFareRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the fare schema through the base class, including the key, the auto-numbering and
        ''' the defaults, and then rebinds the nine cached columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istFapadTicketFareDataTable = CType(MyBase.Clone,istFapadTicketFareDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istFapadTicketFareDataTable
        End Function
        
        ''' <summary>
        ''' Re-fetches all nine fare columns by name after a clone or schema change. A missing name
        ''' leaves the field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnfpfare_UniId = MyBase.Columns("fpfare_UniId")
            Me.columnfpfare_fp_UniId = MyBase.Columns("fpfare_fp_UniId")
            Me.columnfpfare_Type = MyBase.Columns("fpfare_Type")
            Me.columnfpfare_Num = MyBase.Columns("fpfare_Num")
            Me.columnfpfare_BaseFare = MyBase.Columns("fpfare_BaseFare")
            Me.columnfpfare_DFare = MyBase.Columns("fpfare_DFare")
            Me.columnfpfare_Tax = MyBase.Columns("fpfare_Tax")
            Me.columnfpfare_Total = MyBase.Columns("fpfare_Total")
            Me.columnfpfare_ServiceFee = MyBase.Columns("fpfare_ServiceFee")
        End Sub
        
        ''' <summary>
        ''' Builds the nine columns, makes fpfare_UniId an auto-numbered primary key, and gives the
        ''' other numeric and text columns starting values.
        ''' </summary>
        Private Sub InitClass()
            Me.columnfpfare_UniId = New Global.System.Data.DataColumn("fpfare_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfpfare_UniId)
            Me.columnfpfare_fp_UniId = New Global.System.Data.DataColumn("fpfare_fp_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfpfare_fp_UniId)
            Me.columnfpfare_Type = New Global.System.Data.DataColumn("fpfare_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfpfare_Type)
            ' Byte, and so outside the Integer, Decimal and String cases of the default loop. A
            ' new fare row keeps DBNull here until it is set.
            Me.columnfpfare_Num = New Global.System.Data.DataColumn("fpfare_Num", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfpfare_Num)
            ' The first of five Decimal amount columns. Each of them gets a default of 0 below.
            Me.columnfpfare_BaseFare = New Global.System.Data.DataColumn("fpfare_BaseFare", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfpfare_BaseFare)
            Me.columnfpfare_DFare = New Global.System.Data.DataColumn("fpfare_DFare", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfpfare_DFare)
            Me.columnfpfare_Tax = New Global.System.Data.DataColumn("fpfare_Tax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfpfare_Tax)
            Me.columnfpfare_Total = New Global.System.Data.DataColumn("fpfare_Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfpfare_Total)
            Me.columnfpfare_ServiceFee = New Global.System.Data.DataColumn("fpfare_ServiceFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfpfare_ServiceFee)
            ' The final True makes this unique constraint the table's primary key.
            ' FindByfpfare_UniId relies on that, and with EnforceConstraints on, duplicate keys
            ' are refused.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnfpfare_UniId}, true))
            ' Auto-numbering fills the key whenever a new row is created, so callers never have to
            ' pick one.
            Me.columnfpfare_UniId.AutoIncrement = true
            ' New lines count down from -1, clear of the keys the database gives.
            Me.columnfpfare_UniId.AutoIncrementSeed = -1
            ' With seed -1 and step -1, the first new row gets -1, the next -2, then -3, and so
            ' on.
            Me.columnfpfare_UniId.AutoIncrementStep = -1
            ' Holds the rule that every fare row has a key and no two rows share one. That is also
            ' why the fpfare_UniId getter has no DBNull handling.
            Me.columnfpfare_UniId.AllowDBNull = false
            Me.columnfpfare_UniId.Unique = true
            ' A new line starts empty, with no amounts or places (the screen compares and adds them).
            For Each c As Global.System.Data.DataColumn In MyBase.Columns
                ' The key must be passed over because a default value cannot be assigned to an
                ' AutoIncrement column, and the Integer key would otherwise match the rule below.
                ' Columns whose names end in _SysActive are passed over too.
                If c Is Me.columnfpfare_UniId OrElse c.ColumnName.EndsWith("_SysActive") Then Continue For
                ' The amounts start at 0, as does fpfare_fp_UniId. A new fare row thus reads 0 for
                ' BaseFare, DFare, Tax, Total and ServiceFee rather than throwing.
                If c.DataType Is GetType(Integer) OrElse c.DataType Is GetType(Decimal) Then c.DefaultValue = 0
                ' Text columns start as an empty string, so fpfare_Type reads "" on a new row, and
                ' Isfpfare_TypeNull is False until Setfpfare_TypeNull is called.
                If c.DataType Is GetType(String) Then c.DefaultValue = ""
            Next
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with a fresh negative key and the defaults above, for example
        ''' fpfare_UniId -1 and fpfare_Total 0 with fpfare_Num still DBNull.
        ''' </summary>
        Public Function NewistFapadTicketFareRow() As istFapadTicketFareRow
            Return CType(Me.NewRow,istFapadTicketFareRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istFapadTicketFareRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istFapadTicketFareRow)
        End Function
        
        ''' <summary>
        ''' The base event comes first, then the typed fare event when a handler is attached.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istFapadTicketFareRowChangedEvent) Is Nothing) Then
                RaiseEvent istFapadTicketFareRowChanged(Me, New istFapadTicketFareRowChangeEvent(CType(e.Row,istFapadTicketFareRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istFapadTicketFareRowChangingEvent) Is Nothing) Then
                RaiseEvent istFapadTicketFareRowChanging(Me, New istFapadTicketFareRowChangeEvent(CType(e.Row,istFapadTicketFareRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istFapadTicketFareRowDeletedEvent) Is Nothing) Then
                RaiseEvent istFapadTicketFareRowDeleted(Me, New istFapadTicketFareRowChangeEvent(CType(e.Row,istFapadTicketFareRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istFapadTicketFareRowDeletingEvent) Is Nothing) Then
                RaiseEvent istFapadTicketFareRowDeleting(Me, New istFapadTicketFareRowChangeEvent(CType(e.Row,istFapadTicketFareRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the row out of the table at once instead of marking it Deleted, so no deletion of
        ''' it remains in the table's changes.
        ''' </summary>
        Public Sub RemoveistFapadTicketFareRow(ByVal row As istFapadTicketFareRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istFapadTicketFareRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning fare table in typed form, set once when the row is built.
        ''' </summary>
        Private tableistFapadTicketFare As istFapadTicketFareDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistFapadTicketFare = CType(Me.Table,istFapadTicketFareDataTable)
        End Sub
        
        ''' <summary>
        ''' The key property has no DBNull handling, because the key column forbids DBNull and
        ''' auto-numbering fills it on every new row.
        ''' </summary>
        Public Property fpfare_UniId() As Integer
            Get
                ' A new unsaved row reads a negative value here, such as -1, until a saved key
                ' replaces it.
                Return CType(Me(Me.tableistFapadTicketFare.fpfare_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistFapadTicketFare.fpfare_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Starts at 0 on new rows because of the table defaults, so it reads DBNull only after
        ''' Setfpfare_fp_UniIdNull or a load that stored DBNull.
        ''' </summary>
        Public Property fpfare_fp_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketFare.fpfare_fp_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketFare.fpfare_fp_UniIdColumn) = value
            End Set
        End Property
        
        Public Property fpfare_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketFare.fpfare_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketFare.fpfare_TypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter throws StrongTypingException on a fresh row, because fpfare_Num gets no
        ''' default in InitClass.
        ''' </summary>
        Public Property fpfare_Num() As Byte
            Get
                Try 
                    ' A stored Byte such as 2 converts directly. DBNull fails the cast, and the
                    ' Catch turns that into the typed exception.
                    Return CType(Me(Me.tableistFapadTicketFare.fpfare_NumColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketFare.fpfare_NumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads 0 on a new row thanks to the Decimal default, and throws only once the value has
        ''' been set to DBNull.
        ''' </summary>
        Public Property fpfare_BaseFare() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketFare.fpfare_BaseFareColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketFare.fpfare_BaseFareColumn) = value
            End Set
        End Property
        
        Public Property fpfare_DFare() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketFare.fpfare_DFareColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketFare.fpfare_DFareColumn) = value
            End Set
        End Property
        
        Public Property fpfare_Tax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketFare.fpfare_TaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketFare.fpfare_TaxColumn) = value
            End Set
        End Property
        
        Public Property fpfare_Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketFare.fpfare_TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketFare.fpfare_TotalColumn) = value
            End Set
        End Property
        
        Public Property fpfare_ServiceFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketFare.fpfare_ServiceFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketFare.fpfare_ServiceFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' False on a new row, since the default is 0. It turns True only after an explicit null
        ''' set or a load that stored DBNull.
        ''' </summary>
        Public Function Isfpfare_fp_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketFare.fpfare_fp_UniIdColumn)
        End Function
        
        Public Sub Setfpfare_fp_UniIdNull()
            Me(Me.tableistFapadTicketFare.fpfare_fp_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isfpfare_TypeNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketFare.fpfare_TypeColumn)
        End Function
        
        Public Sub Setfpfare_TypeNull()
            Me(Me.tableistFapadTicketFare.fpfare_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True on every new fare row, because this Byte column has no default. Check it before
        ''' reading fpfare_Num.
        ''' </summary>
        Public Function Isfpfare_NumNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketFare.fpfare_NumColumn)
        End Function
        
        Public Sub Setfpfare_NumNull()
            Me(Me.tableistFapadTicketFare.fpfare_NumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isfpfare_BaseFareNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketFare.fpfare_BaseFareColumn)
        End Function
        
        Public Sub Setfpfare_BaseFareNull()
            Me(Me.tableistFapadTicketFare.fpfare_BaseFareColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isfpfare_DFareNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketFare.fpfare_DFareColumn)
        End Function
        
        Public Sub Setfpfare_DFareNull()
            Me(Me.tableistFapadTicketFare.fpfare_DFareColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isfpfare_TaxNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketFare.fpfare_TaxColumn)
        End Function
        
        Public Sub Setfpfare_TaxNull()
            Me(Me.tableistFapadTicketFare.fpfare_TaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isfpfare_TotalNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketFare.fpfare_TotalColumn)
        End Function
        
        Public Sub Setfpfare_TotalNull()
            Me(Me.tableistFapadTicketFare.fpfare_TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isfpfare_ServiceFeeNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketFare.fpfare_ServiceFeeColumn)
        End Function
        
        Public Sub Setfpfare_ServiceFeeNull()
            Me(Me.tableistFapadTicketFare.fpfare_ServiceFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istFapadTicketFareRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istFapadTicketFareRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Bundles the fare row and its action for the typed fare events.
        ''' </summary>
        Public Sub New(ByVal row As istFapadTicketFareRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istFapadTicketFareRow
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
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istFapadTicketPassengerDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The key of the passenger table. InitClass makes it an auto-numbered primary key counting
        ''' down from -1.
        ''' </summary>
        Private columnfppass_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' An Integer column that every new passenger row starts at 0 through the default loop.
        ''' </summary>
        Private columnfppass_fp_UniId As Global.System.Data.DataColumn
        
        Private columnfppass_Type As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Another Integer column, defaulting to 0 on new rows in the same way.
        ''' </summary>
        Private columnfppass_mister_UniId As Global.System.Data.DataColumn
        
        Private columnfppass_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' A Date column. The default loop sets nothing for dates, so it stays DBNull on new rows.
        ''' </summary>
        Private columnfppass_BirthDate As Global.System.Data.DataColumn
        
        Private columnfppass_PasspNum As Global.System.Data.DataColumn
        
        Private columnfppass_PasspType As Global.System.Data.DataColumn
        
        Private columnfppass_PasspValid As Global.System.Data.DataColumn
        
        Private columnfppass_PasspCountry As Global.System.Data.DataColumn
        
        Private columnfppass_PasspNation As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates the passenger table under the name istFapadTicketPassenger and builds its
        ''' columns, key and defaults.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istFapadTicketPassenger")
            Me.InitClass
        End Sub
        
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
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property fppass_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfppass_UniId
            End Get
        End Property
        
        Friend ReadOnly Property fppass_fp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfppass_fp_UniId
            End Get
        End Property
        
        Friend ReadOnly Property fppass_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfppass_Type
            End Get
        End Property
        
        Friend ReadOnly Property fppass_mister_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfppass_mister_UniId
            End Get
        End Property
        
        Friend ReadOnly Property fppass_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfppass_Name
            End Get
        End Property
        
        Friend ReadOnly Property fppass_BirthDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfppass_BirthDate
            End Get
        End Property
        
        Friend ReadOnly Property fppass_PasspNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfppass_PasspNum
            End Get
        End Property
        
        Friend ReadOnly Property fppass_PasspTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfppass_PasspType
            End Get
        End Property
        
        Friend ReadOnly Property fppass_PasspValidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfppass_PasspValid
            End Get
        End Property
        
        Friend ReadOnly Property fppass_PasspCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfppass_PasspCountry
            End Get
        End Property
        
        Friend ReadOnly Property fppass_PasspNationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfppass_PasspNation
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istFapadTicketPassengerRow
            Get
                Return CType(Me.Rows(index),istFapadTicketPassengerRow)
            End Get
        End Property
        
        Public Event istFapadTicketPassengerRowDeleting As istFapadTicketPassengerRowChangeEventHandler
        
        Public Event istFapadTicketPassengerRowDeleted As istFapadTicketPassengerRowChangeEventHandler
        
        Public Event istFapadTicketPassengerRowChanging As istFapadTicketPassengerRowChangeEventHandler
        
        Public Event istFapadTicketPassengerRowChanged As istFapadTicketPassengerRowChangeEventHandler
        
        Public Overloads Sub AddistFapadTicketPassengerRow(ByVal row As istFapadTicketPassengerRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Looks up a passenger row by its key, or returns Nothing when there is none. After two
        ''' new rows, FindByfppass_UniId(-2) returns the second.
        ''' </summary>
        Public Function FindByfppass_UniId(ByVal fppass_UniId As Integer) As istFapadTicketPassengerRow
            ' Relies on the primary key declared in InitClass, without which Rows.Find cannot
            ' search.
            Return CType(Me.Rows.Find(New Object() {fppass_UniId}),istFapadTicketPassengerRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istFapadTicketPassengerDataTable = CType(MyBase.Clone,istFapadTicketPassengerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istFapadTicketPassengerDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds all eleven passenger columns by name. Keep the names the same as in InitClass.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnfppass_UniId = MyBase.Columns("fppass_UniId")
            Me.columnfppass_fp_UniId = MyBase.Columns("fppass_fp_UniId")
            Me.columnfppass_Type = MyBase.Columns("fppass_Type")
            Me.columnfppass_mister_UniId = MyBase.Columns("fppass_mister_UniId")
            Me.columnfppass_Name = MyBase.Columns("fppass_Name")
            Me.columnfppass_BirthDate = MyBase.Columns("fppass_BirthDate")
            Me.columnfppass_PasspNum = MyBase.Columns("fppass_PasspNum")
            Me.columnfppass_PasspType = MyBase.Columns("fppass_PasspType")
            Me.columnfppass_PasspValid = MyBase.Columns("fppass_PasspValid")
            Me.columnfppass_PasspCountry = MyBase.Columns("fppass_PasspCountry")
            Me.columnfppass_PasspNation = MyBase.Columns("fppass_PasspNation")
        End Sub
        
        ''' <summary>
        ''' Defines eleven columns, makes fppass_UniId the auto-numbered primary key, and sets the
        ''' starting values of the Integer and String columns.
        ''' </summary>
        Private Sub InitClass()
            Me.columnfppass_UniId = New Global.System.Data.DataColumn("fppass_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfppass_UniId)
            Me.columnfppass_fp_UniId = New Global.System.Data.DataColumn("fppass_fp_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfppass_fp_UniId)
            Me.columnfppass_Type = New Global.System.Data.DataColumn("fppass_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfppass_Type)
            Me.columnfppass_mister_UniId = New Global.System.Data.DataColumn("fppass_mister_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfppass_mister_UniId)
            Me.columnfppass_Name = New Global.System.Data.DataColumn("fppass_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfppass_Name)
            ' Date column, left without a default. This passenger table also has a second Date
            ' column, for passport validity, treated the same way.
            Me.columnfppass_BirthDate = New Global.System.Data.DataColumn("fppass_BirthDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfppass_BirthDate)
            Me.columnfppass_PasspNum = New Global.System.Data.DataColumn("fppass_PasspNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfppass_PasspNum)
            Me.columnfppass_PasspType = New Global.System.Data.DataColumn("fppass_PasspType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfppass_PasspType)
            Me.columnfppass_PasspValid = New Global.System.Data.DataColumn("fppass_PasspValid", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfppass_PasspValid)
            Me.columnfppass_PasspCountry = New Global.System.Data.DataColumn("fppass_PasspCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfppass_PasspCountry)
            Me.columnfppass_PasspNation = New Global.System.Data.DataColumn("fppass_PasspNation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfppass_PasspNation)
            ' True marks this constraint as the primary key. Duplicate keys are refused while
            ' EnforceConstraints is on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnfppass_UniId}, true))
            Me.columnfppass_UniId.AutoIncrement = true
            ' New lines count down from -1, clear of the keys the database gives.
            Me.columnfppass_UniId.AutoIncrementSeed = -1
            ' Each new passenger row takes the next lower key: -1, -2, -3.
            Me.columnfppass_UniId.AutoIncrementStep = -1
            Me.columnfppass_UniId.AllowDBNull = false
            Me.columnfppass_UniId.Unique = true
            ' A new line starts empty, with no amounts or places (the screen compares and adds them).
            For Each c As Global.System.Data.DataColumn In MyBase.Columns
                ' Skips the AutoIncrement key, which cannot take a default, along with any column
                ' named with a _SysActive ending.
                If c Is Me.columnfppass_UniId OrElse c.ColumnName.EndsWith("_SysActive") Then Continue For
                ' Gives fppass_fp_UniId and fppass_mister_UniId a starting value of 0. The key
                ' column is excluded, and there are no Decimal columns in this table.
                If c.DataType Is GetType(Integer) OrElse c.DataType Is GetType(Decimal) Then c.DefaultValue = 0
                ' Gives the seven text columns an empty starting string. Name, passport number,
                ' type, country and nation all read "" on a new row.
                If c.DataType Is GetType(String) Then c.DefaultValue = ""
            Next
        End Sub
        
        ''' <summary>
        ''' Returns a detached row such as fppass_UniId -1, fppass_Name "" and fppass_fp_UniId 0,
        ''' with both dates DBNull.
        ''' </summary>
        Public Function NewistFapadTicketPassengerRow() As istFapadTicketPassengerRow
            Return CType(Me.NewRow,istFapadTicketPassengerRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istFapadTicketPassengerRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istFapadTicketPassengerRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istFapadTicketPassengerRowChangedEvent) Is Nothing) Then
                RaiseEvent istFapadTicketPassengerRowChanged(Me, New istFapadTicketPassengerRowChangeEvent(CType(e.Row,istFapadTicketPassengerRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istFapadTicketPassengerRowChangingEvent) Is Nothing) Then
                RaiseEvent istFapadTicketPassengerRowChanging(Me, New istFapadTicketPassengerRowChangeEvent(CType(e.Row,istFapadTicketPassengerRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istFapadTicketPassengerRowDeletedEvent) Is Nothing) Then
                RaiseEvent istFapadTicketPassengerRowDeleted(Me, New istFapadTicketPassengerRowChangeEvent(CType(e.Row,istFapadTicketPassengerRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istFapadTicketPassengerRowDeletingEvent) Is Nothing) Then
                RaiseEvent istFapadTicketPassengerRowDeleting(Me, New istFapadTicketPassengerRowChangeEvent(CType(e.Row,istFapadTicketPassengerRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistFapadTicketPassengerRow(ByVal row As istFapadTicketPassengerRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istFapadTicketPassengerRow
        Inherits Global.System.Data.DataRow
        
        Private tableistFapadTicketPassenger As istFapadTicketPassengerDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistFapadTicketPassenger = CType(Me.Table,istFapadTicketPassengerDataTable)
        End Sub
        
        ''' <summary>
        ''' No DBNull handling is needed, because the key column forbids DBNull and is filled when
        ''' the row is created.
        ''' </summary>
        Public Property fppass_UniId() As Integer
            Get
                Return CType(Me(Me.tableistFapadTicketPassenger.fppass_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistFapadTicketPassenger.fppass_UniIdColumn) = value
            End Set
        End Property
        
        Public Property fppass_fp_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketPassenger.fppass_fp_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketPassenger.fppass_fp_UniIdColumn) = value
            End Set
        End Property
        
        Public Property fppass_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketPassenger.fppass_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketPassenger.fppass_TypeColumn) = value
            End Set
        End Property
        
        Public Property fppass_mister_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketPassenger.fppass_mister_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketPassenger.fppass_mister_UniIdColumn) = value
            End Set
        End Property
        
        Public Property fppass_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketPassenger.fppass_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketPassenger.fppass_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Throws StrongTypingException on a new row, because the birth-date column has no default.
        ''' Test Isfppass_BirthDateNull first.
        ''' </summary>
        Public Property fppass_BirthDate() As Date
            Get
                Try 
                    ' A stored Date converts directly, while DBNull fails the cast and is rethrown
                    ' as the typed exception.
                    Return CType(Me(Me.tableistFapadTicketPassenger.fppass_BirthDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketPassenger.fppass_BirthDateColumn) = value
            End Set
        End Property
        
        Public Property fppass_PasspNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketPassenger.fppass_PasspNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketPassenger.fppass_PasspNumColumn) = value
            End Set
        End Property
        
        Public Property fppass_PasspType() As String
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketPassenger.fppass_PasspTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketPassenger.fppass_PasspTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the birth date, this Date value starts as DBNull, so reading it on a fresh row
        ''' throws.
        ''' </summary>
        Public Property fppass_PasspValid() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketPassenger.fppass_PasspValidColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketPassenger.fppass_PasspValidColumn) = value
            End Set
        End Property
        
        Public Property fppass_PasspCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketPassenger.fppass_PasspCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketPassenger.fppass_PasspCountryColumn) = value
            End Set
        End Property
        
        Public Property fppass_PasspNation() As String
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketPassenger.fppass_PasspNationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketPassenger.fppass_PasspNationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' False on new rows, because the column defaults to 0. Only an explicit null makes it
        ''' True.
        ''' </summary>
        Public Function Isfppass_fp_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketPassenger.fppass_fp_UniIdColumn)
        End Function
        
        Public Sub Setfppass_fp_UniIdNull()
            Me(Me.tableistFapadTicketPassenger.fppass_fp_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isfppass_TypeNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketPassenger.fppass_TypeColumn)
        End Function
        
        Public Sub Setfppass_TypeNull()
            Me(Me.tableistFapadTicketPassenger.fppass_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isfppass_mister_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketPassenger.fppass_mister_UniIdColumn)
        End Function
        
        Public Sub Setfppass_mister_UniIdNull()
            Me(Me.tableistFapadTicketPassenger.fppass_mister_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isfppass_NameNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketPassenger.fppass_NameColumn)
        End Function
        
        Public Sub Setfppass_NameNull()
            Me(Me.tableistFapadTicketPassenger.fppass_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True on every new passenger row until a birth date is stored.
        ''' </summary>
        Public Function Isfppass_BirthDateNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketPassenger.fppass_BirthDateColumn)
        End Function
        
        Public Sub Setfppass_BirthDateNull()
            Me(Me.tableistFapadTicketPassenger.fppass_BirthDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isfppass_PasspNumNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketPassenger.fppass_PasspNumColumn)
        End Function
        
        Public Sub Setfppass_PasspNumNull()
            Me(Me.tableistFapadTicketPassenger.fppass_PasspNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isfppass_PasspTypeNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketPassenger.fppass_PasspTypeColumn)
        End Function
        
        Public Sub Setfppass_PasspTypeNull()
            Me(Me.tableistFapadTicketPassenger.fppass_PasspTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isfppass_PasspValidNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketPassenger.fppass_PasspValidColumn)
        End Function
        
        Public Sub Setfppass_PasspValidNull()
            Me(Me.tableistFapadTicketPassenger.fppass_PasspValidColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isfppass_PasspCountryNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketPassenger.fppass_PasspCountryColumn)
        End Function
        
        Public Sub Setfppass_PasspCountryNull()
            Me(Me.tableistFapadTicketPassenger.fppass_PasspCountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isfppass_PasspNationNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketPassenger.fppass_PasspNationColumn)
        End Function
        
        Public Sub Setfppass_PasspNationNull()
            Me(Me.tableistFapadTicketPassenger.fppass_PasspNationColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istFapadTicketPassengerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istFapadTicketPassengerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Carries the passenger row and its action to the typed passenger event handlers.
        ''' </summary>
        Public Sub New(ByVal row As istFapadTicketPassengerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istFapadTicketPassengerRow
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
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istFapadTicketSegmentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The key of the segment table, auto-numbered downward from -1 and used by
        ''' FindByfpseg_UniId.
        ''' </summary>
        Private columnfpseg_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' An Integer column that starts at 0 on new segment rows through the default loop.
        ''' </summary>
        Private columnfpseg_fp_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column that also starts at 0. The same is true of the arrival airport and
        ''' airline columns.
        ''' </summary>
        Private columnfpseg_departureairport_UniId As Global.System.Data.DataColumn
        
        Private columnfpseg_arrivalairport_UniId As Global.System.Data.DataColumn
        
        Private columnfpseg_Class As Global.System.Data.DataColumn
        
        Private columnfpseg_airline_UniId As Global.System.Data.DataColumn
        
        Private columnfpseg_Date As Global.System.Data.DataColumn
        
        Private columnfpseg_DepartureDate As Global.System.Data.DataColumn
        
        Private columnfpseg_ArrivalDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' A Short column. The default loop does not cover Short, so this column stays DBNull on
        ''' new rows.
        ''' </summary>
        Private columnfpseg_Stops As Global.System.Data.DataColumn
        
        Private columnfpseg_DepartureTerminal As Global.System.Data.DataColumn
        
        Private columnfpseg_ArrivalTerminal As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istFapadTicketSegment")
            Me.InitClass
        End Sub
        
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
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property fpseg_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfpseg_UniId
            End Get
        End Property
        
        Friend ReadOnly Property fpseg_fp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfpseg_fp_UniId
            End Get
        End Property
        
        Friend ReadOnly Property fpseg_departureairport_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfpseg_departureairport_UniId
            End Get
        End Property
        
        Friend ReadOnly Property fpseg_arrivalairport_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfpseg_arrivalairport_UniId
            End Get
        End Property
        
        Friend ReadOnly Property fpseg_ClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfpseg_Class
            End Get
        End Property
        
        Friend ReadOnly Property fpseg_airline_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfpseg_airline_UniId
            End Get
        End Property
        
        Friend ReadOnly Property fpseg_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfpseg_Date
            End Get
        End Property
        
        Friend ReadOnly Property fpseg_DepartureDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfpseg_DepartureDate
            End Get
        End Property
        
        Friend ReadOnly Property fpseg_ArrivalDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfpseg_ArrivalDate
            End Get
        End Property
        
        Friend ReadOnly Property fpseg_StopsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfpseg_Stops
            End Get
        End Property
        
        Friend ReadOnly Property fpseg_DepartureTerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfpseg_DepartureTerminal
            End Get
        End Property
        
        Friend ReadOnly Property fpseg_ArrivalTerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfpseg_ArrivalTerminal
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istFapadTicketSegmentRow
            Get
                Return CType(Me.Rows(index),istFapadTicketSegmentRow)
            End Get
        End Property
        
        Public Event istFapadTicketSegmentRowDeleting As istFapadTicketSegmentRowChangeEventHandler
        
        Public Event istFapadTicketSegmentRowDeleted As istFapadTicketSegmentRowChangeEventHandler
        
        Public Event istFapadTicketSegmentRowChanging As istFapadTicketSegmentRowChangeEventHandler
        
        Public Event istFapadTicketSegmentRowChanged As istFapadTicketSegmentRowChangeEventHandler
        
        Public Overloads Sub AddistFapadTicketSegmentRow(ByVal row As istFapadTicketSegmentRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Finds a segment by its primary key and returns Nothing when no row matches. It works for
        ''' negative keys of unsaved rows too.
        ''' </summary>
        Public Function FindByfpseg_UniId(ByVal fpseg_UniId As Integer) As istFapadTicketSegmentRow
            Return CType(Me.Rows.Find(New Object() {fpseg_UniId}),istFapadTicketSegmentRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istFapadTicketSegmentDataTable = CType(MyBase.Clone,istFapadTicketSegmentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istFapadTicketSegmentDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnfpseg_UniId = MyBase.Columns("fpseg_UniId")
            Me.columnfpseg_fp_UniId = MyBase.Columns("fpseg_fp_UniId")
            Me.columnfpseg_departureairport_UniId = MyBase.Columns("fpseg_departureairport_UniId")
            Me.columnfpseg_arrivalairport_UniId = MyBase.Columns("fpseg_arrivalairport_UniId")
            Me.columnfpseg_Class = MyBase.Columns("fpseg_Class")
            Me.columnfpseg_airline_UniId = MyBase.Columns("fpseg_airline_UniId")
            Me.columnfpseg_Date = MyBase.Columns("fpseg_Date")
            Me.columnfpseg_DepartureDate = MyBase.Columns("fpseg_DepartureDate")
            Me.columnfpseg_ArrivalDate = MyBase.Columns("fpseg_ArrivalDate")
            Me.columnfpseg_Stops = MyBase.Columns("fpseg_Stops")
            Me.columnfpseg_DepartureTerminal = MyBase.Columns("fpseg_DepartureTerminal")
            Me.columnfpseg_ArrivalTerminal = MyBase.Columns("fpseg_ArrivalTerminal")
        End Sub
        
        ''' <summary>
        ''' Defines the twelve typed columns and three extra text columns, declares the key, and
        ''' sets the starting values of the Integer and String columns.
        ''' </summary>
        Private Sub InitClass()
            Me.columnfpseg_UniId = New Global.System.Data.DataColumn("fpseg_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfpseg_UniId)
            Me.columnfpseg_fp_UniId = New Global.System.Data.DataColumn("fpseg_fp_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfpseg_fp_UniId)
            Me.columnfpseg_departureairport_UniId = New Global.System.Data.DataColumn("fpseg_departureairport_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfpseg_departureairport_UniId)
            Me.columnfpseg_arrivalairport_UniId = New Global.System.Data.DataColumn("fpseg_arrivalairport_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfpseg_arrivalairport_UniId)
            Me.columnfpseg_Class = New Global.System.Data.DataColumn("fpseg_Class", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfpseg_Class)
            Me.columnfpseg_airline_UniId = New Global.System.Data.DataColumn("fpseg_airline_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfpseg_airline_UniId)
            Me.columnfpseg_Date = New Global.System.Data.DataColumn("fpseg_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfpseg_Date)
            Me.columnfpseg_DepartureDate = New Global.System.Data.DataColumn("fpseg_DepartureDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfpseg_DepartureDate)
            Me.columnfpseg_ArrivalDate = New Global.System.Data.DataColumn("fpseg_ArrivalDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfpseg_ArrivalDate)
            ' A Short column with no default. Reading fpseg_Stops on a new row therefore throws
            ' until a value is stored.
            Me.columnfpseg_Stops = New Global.System.Data.DataColumn("fpseg_Stops", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfpseg_Stops)
            Me.columnfpseg_DepartureTerminal = New Global.System.Data.DataColumn("fpseg_DepartureTerminal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfpseg_DepartureTerminal)
            Me.columnfpseg_ArrivalTerminal = New Global.System.Data.DataColumn("fpseg_ArrivalTerminal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfpseg_ArrivalTerminal)
            ' An extra text column with no cached field or typed property. It is read and written
            ' by name, as row("fpseg_Plane"), and InitVars does not re-fetch it.
            MyBase.Columns.Add("fpseg_Plane", GetType(String))
            ' The airports' codes, which the segment list shows and the route is built from.
            MyBase.Columns.Add("departureairport_Code", GetType(String))
            ' Like the departure code, this has no typed property and is reached by name. Being a
            ' String, it gets the empty-string default in the loop below.
            MyBase.Columns.Add("arrivalairport_Code", GetType(String))
            ' The True argument makes fpseg_UniId the primary key that FindByfpseg_UniId searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnfpseg_UniId}, true))
            Me.columnfpseg_UniId.AutoIncrement = true
            ' New lines count down from -1, clear of the keys the database gives.
            Me.columnfpseg_UniId.AutoIncrementSeed = -1
            ' Unsaved segments are numbered -1, -2, -3 in the order they are created.
            Me.columnfpseg_UniId.AutoIncrementStep = -1
            Me.columnfpseg_UniId.AllowDBNull = false
            Me.columnfpseg_UniId.Unique = true
            ' A new line starts empty, with no amounts or places (the screen compares and adds them).
            For Each c As Global.System.Data.DataColumn In MyBase.Columns
                ' The AutoIncrement key is skipped, since it cannot hold a default. The loop runs
                ' after the three extra text columns are added, so they are covered.
                If c Is Me.columnfpseg_UniId OrElse c.ColumnName.EndsWith("_SysActive") Then Continue For
                ' fpseg_fp_UniId, both airport ids and fpseg_airline_UniId start at 0. There are
                ' no Decimal columns in this table.
                If c.DataType Is GetType(Integer) OrElse c.DataType Is GetType(Decimal) Then c.DefaultValue = 0
                ' Class, both terminals, fpseg_Plane and the two airport code columns start as "".
                ' The three Date columns and fpseg_Stops stay DBNull.
                If c.DataType Is GetType(String) Then c.DefaultValue = ""
            Next
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with fpseg_UniId -1 (for the first one), the airport ids at 0,
        ''' the codes at "", and the dates and stops still DBNull.
        ''' </summary>
        Public Function NewistFapadTicketSegmentRow() As istFapadTicketSegmentRow
            Return CType(Me.NewRow,istFapadTicketSegmentRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istFapadTicketSegmentRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istFapadTicketSegmentRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istFapadTicketSegmentRowChangedEvent) Is Nothing) Then
                RaiseEvent istFapadTicketSegmentRowChanged(Me, New istFapadTicketSegmentRowChangeEvent(CType(e.Row,istFapadTicketSegmentRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istFapadTicketSegmentRowChangingEvent) Is Nothing) Then
                RaiseEvent istFapadTicketSegmentRowChanging(Me, New istFapadTicketSegmentRowChangeEvent(CType(e.Row,istFapadTicketSegmentRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istFapadTicketSegmentRowDeletedEvent) Is Nothing) Then
                RaiseEvent istFapadTicketSegmentRowDeleted(Me, New istFapadTicketSegmentRowChangeEvent(CType(e.Row,istFapadTicketSegmentRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istFapadTicketSegmentRowDeletingEvent) Is Nothing) Then
                RaiseEvent istFapadTicketSegmentRowDeleting(Me, New istFapadTicketSegmentRowChangeEvent(CType(e.Row,istFapadTicketSegmentRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistFapadTicketSegmentRow(ByVal row As istFapadTicketSegmentRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istFapadTicketSegmentRow
        Inherits Global.System.Data.DataRow
        
        Private tableistFapadTicketSegment As istFapadTicketSegmentDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistFapadTicketSegment = CType(Me.Table,istFapadTicketSegmentDataTable)
        End Sub
        
        ''' <summary>
        ''' Needs no DBNull handling, since the key column forbids DBNull and is numbered on
        ''' creation.
        ''' </summary>
        Public Property fpseg_UniId() As Integer
            Get
                Return CType(Me(Me.tableistFapadTicketSegment.fpseg_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistFapadTicketSegment.fpseg_UniIdColumn) = value
            End Set
        End Property
        
        Public Property fpseg_fp_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketSegment.fpseg_fp_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketSegment.fpseg_fp_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads 0 on a new segment through the default, so a zero here can mean no airport has
        ''' been stored yet.
        ''' </summary>
        Public Property fpseg_departureairport_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketSegment.fpseg_departureairport_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketSegment.fpseg_departureairport_UniIdColumn) = value
            End Set
        End Property
        
        Public Property fpseg_arrivalairport_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketSegment.fpseg_arrivalairport_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketSegment.fpseg_arrivalairport_UniIdColumn) = value
            End Set
        End Property
        
        Public Property fpseg_Class() As String
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketSegment.fpseg_ClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketSegment.fpseg_ClassColumn) = value
            End Set
        End Property
        
        Public Property fpseg_airline_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketSegment.fpseg_airline_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketSegment.fpseg_airline_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Throws on a new segment until a date is set, because Date columns get no default here.
        ''' Isfpseg_DateNull tells whether it is safe to read.
        ''' </summary>
        Public Property fpseg_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketSegment.fpseg_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketSegment.fpseg_DateColumn) = value
            End Set
        End Property
        
        Public Property fpseg_DepartureDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketSegment.fpseg_DepartureDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketSegment.fpseg_DepartureDateColumn) = value
            End Set
        End Property
        
        Public Property fpseg_ArrivalDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketSegment.fpseg_ArrivalDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketSegment.fpseg_ArrivalDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because the stops column is a Short with no default, this getter throws
        ''' StrongTypingException on every fresh segment.
        ''' </summary>
        Public Property fpseg_Stops() As Short
            Get
                Try 
                    ' A stored Short such as 1 converts directly, while DBNull becomes the typed
                    ' exception in the Catch.
                    Return CType(Me(Me.tableistFapadTicketSegment.fpseg_StopsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketSegment.fpseg_StopsColumn) = value
            End Set
        End Property
        
        Public Property fpseg_DepartureTerminal() As String
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketSegment.fpseg_DepartureTerminalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketSegment.fpseg_DepartureTerminalColumn) = value
            End Set
        End Property
        
        Public Property fpseg_ArrivalTerminal() As String
            Get
                Try 
                    Return CType(Me(Me.tableistFapadTicketSegment.fpseg_ArrivalTerminalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFapadTicketSegment.fpseg_ArrivalTerminalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' False on new rows, where the value is 0. It is True only after Setfpseg_fp_UniIdNull or
        ''' a load that stored DBNull.
        ''' </summary>
        Public Function Isfpseg_fp_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketSegment.fpseg_fp_UniIdColumn)
        End Function
        
        Public Sub Setfpseg_fp_UniIdNull()
            Me(Me.tableistFapadTicketSegment.fpseg_fp_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isfpseg_departureairport_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketSegment.fpseg_departureairport_UniIdColumn)
        End Function
        
        Public Sub Setfpseg_departureairport_UniIdNull()
            Me(Me.tableistFapadTicketSegment.fpseg_departureairport_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isfpseg_arrivalairport_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketSegment.fpseg_arrivalairport_UniIdColumn)
        End Function
        
        Public Sub Setfpseg_arrivalairport_UniIdNull()
            Me(Me.tableistFapadTicketSegment.fpseg_arrivalairport_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isfpseg_ClassNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketSegment.fpseg_ClassColumn)
        End Function
        
        Public Sub Setfpseg_ClassNull()
            Me(Me.tableistFapadTicketSegment.fpseg_ClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isfpseg_airline_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketSegment.fpseg_airline_UniIdColumn)
        End Function
        
        Public Sub Setfpseg_airline_UniIdNull()
            Me(Me.tableistFapadTicketSegment.fpseg_airline_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isfpseg_DateNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketSegment.fpseg_DateColumn)
        End Function
        
        Public Sub Setfpseg_DateNull()
            Me(Me.tableistFapadTicketSegment.fpseg_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isfpseg_DepartureDateNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketSegment.fpseg_DepartureDateColumn)
        End Function
        
        Public Sub Setfpseg_DepartureDateNull()
            Me(Me.tableistFapadTicketSegment.fpseg_DepartureDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isfpseg_ArrivalDateNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketSegment.fpseg_ArrivalDateColumn)
        End Function
        
        Public Sub Setfpseg_ArrivalDateNull()
            Me(Me.tableistFapadTicketSegment.fpseg_ArrivalDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True on every new segment until a number of stops is stored.
        ''' </summary>
        Public Function Isfpseg_StopsNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketSegment.fpseg_StopsColumn)
        End Function
        
        Public Sub Setfpseg_StopsNull()
            Me(Me.tableistFapadTicketSegment.fpseg_StopsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isfpseg_DepartureTerminalNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketSegment.fpseg_DepartureTerminalColumn)
        End Function
        
        Public Sub Setfpseg_DepartureTerminalNull()
            Me(Me.tableistFapadTicketSegment.fpseg_DepartureTerminalColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isfpseg_ArrivalTerminalNull() As Boolean
            Return Me.IsNull(Me.tableistFapadTicketSegment.fpseg_ArrivalTerminalColumn)
        End Function
        
        Public Sub Setfpseg_ArrivalTerminalNull()
            Me(Me.tableistFapadTicketSegment.fpseg_ArrivalTerminalColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istFapadTicketSegmentRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istFapadTicketSegmentRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Bundles the segment row and its action for the typed segment events.
        ''' </summary>
        Public Sub New(ByVal row As istFapadTicketSegmentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istFapadTicketSegmentRow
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
        Partial Public Class istMisterDataTable
        Implements Global.System.Collections.IEnumerable
        ''' <summary>
        ''' Cached column objects for the istMister table, created in InitClass and re-fetched by
        ''' name in InitVars.
        ''' </summary>
        Private columnmist_UniId As Global.System.Data.DataColumn
        Private columnmist_Name As Global.System.Data.DataColumn
        ''' <summary>
        ''' Creates the table under the name istMister, which the DataSet's InitVars looks up, and
        ''' builds its two columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istMister")
            Me.InitClass
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Friend ReadOnly Property mist_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmist_UniId
            End Get
        End Property
        Friend ReadOnly Property mist_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmist_Name
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As istMisterRow
            Get
                Return CType(Me.Rows(index),istMisterRow)
            End Get
        End Property
        ''' <summary>
        ''' This table declares only the changing and changed events. Deletions raise just the base
        ''' DataTable events.
        ''' </summary>
        Public Event istMisterRowChanging As istMisterRowChangeEventHandler
        Public Event istMisterRowChanged As istMisterRowChangeEventHandler
        ''' <summary>
        ''' Adds a row. There is no key here, so duplicate mist_UniId values are accepted.
        ''' </summary>
        Public Overloads Sub AddistMisterRow(ByVal row As istMisterRow)
            Me.Rows.Add(row)
        End Sub
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istMisterDataTable = CType(MyBase.Clone,istMisterDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istMisterDataTable
        End Function
        ''' <summary>
        ''' Re-fetches both columns by name. A missing name leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnmist_UniId = MyBase.Columns("mist_UniId")
            Me.columnmist_Name = MyBase.Columns("mist_Name")
        End Sub
        ''' <summary>
        ''' Two columns with no constraints or defaults, so both values start as DBNull in a new
        ''' row.
        ''' </summary>
        Private Sub InitClass()
            Me.columnmist_UniId = New Global.System.Data.DataColumn("mist_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmist_UniId)
            Me.columnmist_Name = New Global.System.Data.DataColumn("mist_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmist_Name)
        End Sub
        Public Function NewistMisterRow() As istMisterRow
            Return CType(Me.NewRow,istMisterRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istMisterRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istMisterRow)
        End Function
        ''' <summary>
        ''' Raises the base event first, then the typed one when a handler is attached.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istMisterRowChangedEvent) Is Nothing) Then
                RaiseEvent istMisterRowChanged(Me, New istMisterRowChangeEvent(CType(e.Row,istMisterRow), e.Action))
            End If
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istMisterRowChangingEvent) Is Nothing) Then
                RaiseEvent istMisterRowChanging(Me, New istMisterRowChangeEvent(CType(e.Row,istMisterRow), e.Action))
            End If
        End Sub
    End Class

    Partial Public Class istMisterRow
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istOfficeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column objects for offices, reached by the office row class through the Friend
        ''' accessors below.
        ''' </summary>
        Private columnoffice_TechId As Global.System.Data.DataColumn
        
        Private columnoffice_Name As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istOffice")
            Me.InitClass
        End Sub
        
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
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property office_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Name
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istOfficeRow
            Get
                Return CType(Me.Rows(index),istOfficeRow)
            End Get
        End Property
        
        Public Event istOfficeRowDeleting As istOfficeRowChangeEventHandler
        
        Public Event istOfficeRowDeleted As istOfficeRowChangeEventHandler
        
        Public Event istOfficeRowChanging As istOfficeRowChangeEventHandler
        
        Public Event istOfficeRowChanged As istOfficeRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row without any key check, because the office table defines no constraints.
        ''' </summary>
        Public Overloads Sub AddistOfficeRow(ByVal row As istOfficeRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istOfficeDataTable = CType(MyBase.Clone,istOfficeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istOfficeDataTable
        End Function
        
        ''' <summary>
        ''' Re-fetches both columns by name, keeping the row properties working on a cloned table.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnoffice_TechId = MyBase.Columns("office_TechId")
            Me.columnoffice_Name = MyBase.Columns("office_Name")
        End Sub
        
        ''' <summary>
        ''' Two columns with no key and no defaults, so both values of a new office row are DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnoffice_TechId = New Global.System.Data.DataColumn("office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_TechId)
            Me.columnoffice_Name = New Global.System.Data.DataColumn("office_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Name)
        End Sub
        
        Public Function NewistOfficeRow() As istOfficeRow
            Return CType(Me.NewRow,istOfficeRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istOfficeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istOfficeRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istOfficeRowChangedEvent) Is Nothing) Then
                RaiseEvent istOfficeRowChanged(Me, New istOfficeRowChangeEvent(CType(e.Row,istOfficeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istOfficeRowChangingEvent) Is Nothing) Then
                RaiseEvent istOfficeRowChanging(Me, New istOfficeRowChangeEvent(CType(e.Row,istOfficeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istOfficeRowDeletedEvent) Is Nothing) Then
                RaiseEvent istOfficeRowDeleted(Me, New istOfficeRowChangeEvent(CType(e.Row,istOfficeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istOfficeRowDeletingEvent) Is Nothing) Then
                RaiseEvent istOfficeRowDeleting(Me, New istOfficeRowChangeEvent(CType(e.Row,istOfficeRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistOfficeRow(ByVal row As istOfficeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istOfficeRow
        Inherits Global.System.Data.DataRow
        
        Private tableistOffice As istOfficeDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistOffice = CType(Me.Table,istOfficeDataTable)
        End Sub
        
        ''' <summary>
        ''' Throws StrongTypingException on a row whose id is DBNull. Isoffice_TechIdNull lets
        ''' callers check first.
        ''' </summary>
        Public Property office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property office_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True for a new office row until an id is stored, since this table sets no defaults.
        ''' </summary>
        Public Function Isoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_TechIdColumn)
        End Function
        
        Public Sub Setoffice_TechIdNull()
            Me(Me.tableistOffice.office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NameNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_NameColumn)
        End Function
        
        Public Sub Setoffice_NameNull()
            Me(Me.tableistOffice.office_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istOfficeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istOfficeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Bundles the office row and its action for the typed office events.
        ''' </summary>
        Public Sub New(ByVal row As istOfficeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istOfficeRow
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
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istPaymentModeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column objects for payment modes, exposed to the row class through the Friend
        ''' accessors.
        ''' </summary>
        Private columnpaymode_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' A text column. It reads DBNull on new rows because this table sets no defaults.
        ''' </summary>
        Private columnpaymode_NameHun As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istPaymentMode")
            Me.InitClass
        End Sub
        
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
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_UniId
            End Get
        End Property
        
        Friend ReadOnly Property paymode_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_NameHun
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istPaymentModeRow
            Get
                Return CType(Me.Rows(index),istPaymentModeRow)
            End Get
        End Property
        
        Public Event istPaymentModeRowDeleting As istPaymentModeRowChangeEventHandler
        
        Public Event istPaymentModeRowDeleted As istPaymentModeRowChangeEventHandler
        
        Public Event istPaymentModeRowChanging As istPaymentModeRowChangeEventHandler
        
        Public Event istPaymentModeRowChanged As istPaymentModeRowChangeEventHandler
        
        Public Overloads Sub AddistPaymentModeRow(ByVal row As istPaymentModeRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istPaymentModeDataTable = CType(MyBase.Clone,istPaymentModeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istPaymentModeDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnpaymode_UniId = MyBase.Columns("paymode_UniId")
            Me.columnpaymode_NameHun = MyBase.Columns("paymode_NameHun")
        End Sub
        
        ''' <summary>
        ''' Builds the two columns with no constraints or defaults. Unlike the fare, passenger and
        ''' segment tables, there are no starting values here.
        ''' </summary>
        Private Sub InitClass()
            Me.columnpaymode_UniId = New Global.System.Data.DataColumn("paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_UniId)
            Me.columnpaymode_NameHun = New Global.System.Data.DataColumn("paymode_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameHun)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row whose two values are DBNull until set. It joins the table through
        ''' AddistPaymentModeRow.
        ''' </summary>
        Public Function NewistPaymentModeRow() As istPaymentModeRow
            Return CType(Me.NewRow,istPaymentModeRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istPaymentModeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istPaymentModeRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istPaymentModeRowChangedEvent) Is Nothing) Then
                RaiseEvent istPaymentModeRowChanged(Me, New istPaymentModeRowChangeEvent(CType(e.Row,istPaymentModeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istPaymentModeRowChangingEvent) Is Nothing) Then
                RaiseEvent istPaymentModeRowChanging(Me, New istPaymentModeRowChangeEvent(CType(e.Row,istPaymentModeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istPaymentModeRowDeletedEvent) Is Nothing) Then
                RaiseEvent istPaymentModeRowDeleted(Me, New istPaymentModeRowChangeEvent(CType(e.Row,istPaymentModeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istPaymentModeRowDeletingEvent) Is Nothing) Then
                RaiseEvent istPaymentModeRowDeleting(Me, New istPaymentModeRowChangeEvent(CType(e.Row,istPaymentModeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Detaches the row immediately rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveistPaymentModeRow(ByVal row As istPaymentModeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istPaymentModeRow
        Inherits Global.System.Data.DataRow
        
        Private tableistPaymentMode As istPaymentModeDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistPaymentMode = CType(Me.Table,istPaymentModeDataTable)
        End Sub
        
        ''' <summary>
        ''' A stored Integer converts directly, while a DBNull value ends in a
        ''' StrongTypingException.
        ''' </summary>
        Public Property paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistPaymentMode.paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistPaymentMode.paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameHun() As String
            Get
                Try 
                    Return CType(Me(Me.tableistPaymentMode.paymode_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistPaymentMode.paymode_NameHunColumn) = value
            End Set
        End Property
        
        Public Function Ispaymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistPaymentMode.paymode_UniIdColumn)
        End Function
        
        Public Sub Setpaymode_UniIdNull()
            Me(Me.tableistPaymentMode.paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading paymode_NameHun, whose getter throws on DBNull.
        ''' </summary>
        Public Function Ispaymode_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableistPaymentMode.paymode_NameHunColumn)
        End Function
        
        Public Sub Setpaymode_NameHunNull()
            Me(Me.tableistPaymentMode.paymode_NameHunColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istPaymentModeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istPaymentModeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs the payment-mode row with its DataRowAction for the typed events.
        ''' </summary>
        Public Sub New(ByVal row As istPaymentModeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istPaymentModeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action reported by the base event, such as Add or Change, passed through unchanged.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    End Class
