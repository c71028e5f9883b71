Option Strict Off
Option Explicit On

Partial Public Class FlightTicketDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached typed reference to the istFlightTicket table in the base Tables collection. InitClass
    ''' creates and adds it, InitVars re-reads it by name after Clone, and the istFlightTicket
    ''' property only returns this field. It must therefore always point at the instance that is
    ''' actually inside Tables, or typed callers and the base collection would disagree about which
    ''' table holds the rows.
    ''' </summary>
    Private tableistFlightTicket As istFlightTicketDataTable
    ''' <summary>
    ''' Cached reference to the segment table. That table's own InitClass makes ftseg_UniId a
    ''' primary key with negative auto-increment, so this table generates its own row keys and
    ''' offers FindByftseg_UniId.
    ''' </summary>
    Private tableistFlightTicketSegments As istFlightTicketSegmentsDataTable
    ''' <summary>
    ''' Cached reference to the tax table. Its rows default fttax_Type to an empty string and
    ''' fttax_Amount to zero, so freshly created tax rows can be summed or displayed without null
    ''' checks.
    ''' </summary>
    Private tableistFlightTicketTax As istFlightTicketTaxDataTable
    ''' <summary>
    ''' Cached reference to the payment table. Unlike tax rows, payment rows start with ftpay_Amount
    ''' as DBNull, because that column has no default value; reading the amount of a new row throws
    ''' until it is set.
    ''' </summary>
    Private tableistFlightTicketPayment As istFlightTicketPaymentDataTable
    ''' <summary>
    ''' Cached reference to the airline table. Its four columns carry no key, constraint or default,
    ''' so rows may repeat any value and every column of a new row starts as DBNull.
    ''' </summary>
    Private tableistAirline As istAirlineDataTable
    ''' <summary>
    ''' Cached reference to the three-column airport table. It has no FindBy method, because no
    ''' primary key is declared, so lookups must scan the rows or use Select.
    ''' </summary>
    Private tableistAirport As istAirportDataTable
    ''' <summary>
    ''' Cached reference to the two-column currency table. Its id column is a plain nullable Integer
    ''' that the caller supplies when adding a row; nothing generates or checks it.
    ''' </summary>
    Private tableistCurrency As istCurrencyDataTable
    ''' <summary>
    ''' Cached reference to the payment-mode table. A column named paymode_NameHun also exists in
    ''' the payment table, but the two are separate DataColumn objects, and nothing in this set's
    ''' InitClass links them.
    ''' </summary>
    Private tableistPaymentMode As istPaymentModeDataTable
    ''' <summary>
    ''' Cached references for the remaining lookup tables start here. Each of them holds one Integer
    ''' id column and one String name column, none declares a key, and each is re-read by its table
    ''' name in InitVars.
    ''' </summary>
    Private tableistCountry As istCountryDataTable
    Private tableistClass As istClassDataTable
    ''' <summary>
    ''' The user, office and client tables name their id column TechId rather than UniId; the column
    ''' names in InitVars and InitClass of those tables must match this spelling exactly.
    ''' </summary>
    Private tableistUser As istUserDataTable
    Private tableistOffice As istOfficeDataTable
    Private tableistClient As istClientDataTable
    ''' <summary>
    ''' Last table field. It matches the last table added in InitClass, at index 13 of the Tables
    ''' collection.
    ''' </summary>
    Private tableistQUALARA As istQUALARADataTable

    ''' <summary>
    ''' Builds the full schema at construction. BeginInit marks the set as initializing, InitClass
    ''' creates and adds all fourteen tables, and EndInit closes the initialization block. Every
    ''' table, column and constraint therefore exists as soon as New returns, before any rows are
    ''' loaded, and every typed table property is non-Nothing from then on.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The designer serializes the contents of the returned table instead of assigning the
    ''' property, which is read-only. The same attribute sits on every table property below.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istFlightTicket() As istFlightTicketDataTable
        Get
            ' Returns the cached field instead of looking the table up by name, so it is only
            ' correct after InitClass or InitVars has run. If InitVars found no table named
            ' istFlightTicket, this returns Nothing.
            Return Me.tableistFlightTicket
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istFlightTicketSegments() As istFlightTicketSegmentsDataTable
        Get
            Return Me.tableistFlightTicketSegments
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istFlightTicketTax() As istFlightTicketTaxDataTable
        Get
            Return Me.tableistFlightTicketTax
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istFlightTicketPayment() As istFlightTicketPaymentDataTable
        Get
            Return Me.tableistFlightTicketPayment
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istAirline() As istAirlineDataTable
        Get
            ' Lookup tables returned from here down expose no FindBy method, because none of them
            ' declares a primary key; callers looking up a row by id must scan or filter.
            Return Me.tableistAirline
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istAirport() As istAirportDataTable
        Get
            Return Me.tableistAirport
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCurrency() As istCurrencyDataTable
        Get
            Return Me.tableistCurrency
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istPaymentMode() As istPaymentModeDataTable
        Get
            Return Me.tableistPaymentMode
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCountry() As istCountryDataTable
        Get
            Return Me.tableistCountry
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istClass() As istClassDataTable
        Get
            Return Me.tableistClass
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istUser() As istUserDataTable
        Get
            Return Me.tableistUser
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istOffice() As istOfficeDataTable
        Get
            Return Me.tableistOffice
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istClient() As istClientDataTable
        Get
            Return Me.tableistClient
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istQUALARA() As istQUALARADataTable
        Get
            Return Me.tableistQUALARA
        End Get
    End Property

    ''' <summary>
    ''' Keeps the typed wrapper consistent after cloning. MyBase.Clone produces a new set with the
    ''' same schema and no rows, and the cast relies on the base returning an instance of this
    ''' derived type. InitVars must follow, or the clone's typed table properties could refer to
    ''' tables that are not in the clone's own collection.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The clone holds copies of the tables, columns and constraints, but no data rows; to copy
        ' rows as well, the base Copy method is the one that does so.
        Dim cln As FlightTicketDS = CType(MyBase.Clone,FlightTicketDS)
        ' Rebinds the clone's table fields and, through each table's InitVars, their column
        ' fields. Skipping this leaves fields that may point at objects the clone does not
        ' contain.
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Reattaches every table field by name to the tables already in the base collection and, for
    ''' each one found, lets the table reattach its own columns. It is the counterpart of InitClass:
    ''' InitClass creates objects, InitVars only finds existing ones. The name strings here must
    ''' equal the TableName set in each table's constructor, and a table missing from the collection
    ''' is tolerated rather than reported.
    ''' </summary>
    Friend Sub InitVars()
        ' Tables(name) returns Nothing when no table has that name, so the CType yields Nothing
        ' instead of throwing, and the If below then skips the nested call.
        Me.tableistFlightTicket = CType(MyBase.Tables("istFlightTicket"),istFlightTicketDataTable)
        ' Guard for a table absent from the collection; without it, calling InitVars on Nothing
        ' would throw NullReferenceException.
        If (Not (Me.tableistFlightTicket) Is Nothing) Then
            ' Refreshes the table's own column fields so that row accessors read the columns of
            ' this very instance.
            Me.tableistFlightTicket.InitVars
        End If
        ' Same pattern for the segment table. The string must equal the name assigned in
        ' istFlightTicketSegmentsDataTable's constructor, otherwise this field becomes Nothing
        ' after cloning and the istFlightTicketSegments property returns Nothing.
        Me.tableistFlightTicketSegments = CType(MyBase.Tables("istFlightTicketSegments"),istFlightTicketSegmentsDataTable)
        If (Not (Me.tableistFlightTicketSegments) Is Nothing) Then
            Me.tableistFlightTicketSegments.InitVars
        End If
        ' Tax table re-read; each block is independent, so one missing table leaves only its own
        ' field Nothing.
        Me.tableistFlightTicketTax = CType(MyBase.Tables("istFlightTicketTax"),istFlightTicketTaxDataTable)
        If (Not (Me.tableistFlightTicketTax) Is Nothing) Then
            Me.tableistFlightTicketTax.InitVars
        End If
        Me.tableistFlightTicketPayment = CType(MyBase.Tables("istFlightTicketPayment"),istFlightTicketPaymentDataTable)
        If (Not (Me.tableistFlightTicketPayment) Is Nothing) Then
            Me.tableistFlightTicketPayment.InitVars
        End If
        ' Lookup tables are rebound the same way; their InitVars reassign their two to four column
        ' fields.
        Me.tableistAirline = CType(MyBase.Tables("istAirline"),istAirlineDataTable)
        If (Not (Me.tableistAirline) Is Nothing) Then
            Me.tableistAirline.InitVars
        End If
        Me.tableistAirport = CType(MyBase.Tables("istAirport"),istAirportDataTable)
        If (Not (Me.tableistAirport) Is Nothing) Then
            Me.tableistAirport.InitVars
        End If
        Me.tableistCurrency = CType(MyBase.Tables("istCurrency"),istCurrencyDataTable)
        If (Not (Me.tableistCurrency) Is Nothing) Then
            Me.tableistCurrency.InitVars
        End If
        Me.tableistPaymentMode = CType(MyBase.Tables("istPaymentMode"),istPaymentModeDataTable)
        If (Not (Me.tableistPaymentMode) Is Nothing) Then
            Me.tableistPaymentMode.InitVars
        End If
        Me.tableistCountry = CType(MyBase.Tables("istCountry"),istCountryDataTable)
        If (Not (Me.tableistCountry) Is Nothing) Then
            Me.tableistCountry.InitVars
        End If
        Me.tableistClass = CType(MyBase.Tables("istClass"),istClassDataTable)
        If (Not (Me.tableistClass) Is Nothing) Then
            Me.tableistClass.InitVars
        End If
        Me.tableistUser = CType(MyBase.Tables("istUser"),istUserDataTable)
        If (Not (Me.tableistUser) Is Nothing) Then
            Me.tableistUser.InitVars
        End If
        Me.tableistOffice = CType(MyBase.Tables("istOffice"),istOfficeDataTable)
        If (Not (Me.tableistOffice) Is Nothing) Then
            Me.tableistOffice.InitVars
        End If
        Me.tableistClient = CType(MyBase.Tables("istClient"),istClientDataTable)
        If (Not (Me.tableistClient) Is Nothing) Then
            Me.tableistClient.InitVars
        End If
        ' Last table re-read. The order of these blocks does not matter, because each reads an
        ' independent field by its own name.
        Me.tableistQUALARA = CType(MyBase.Tables("istQUALARA"),istQUALARADataTable)
        If (Not (Me.tableistQUALARA) Is Nothing) Then
            Me.tableistQUALARA.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Creates the schema once per instance. It names the set, sets XML naming, culture and
    ''' constraint enforcement, then constructs each typed table and adds it to Tables. The add
    ''' order fixes each table's index, from Tables(0) for istFlightTicket to Tables(13) for
    ''' istQUALARA, so code that reaches tables by position depends on this order.
    ''' </summary>
    Private Sub InitClass()
        ' The set name becomes the root element name when the set is written as XML.
        Me.DataSetName = "FlightTicketDS"
        ' With an empty prefix, serialized elements use the default namespace rather than a
        ' prefixed one.
        Me.Prefix = ""
        ' Namespace string used to qualify the set's elements and schema when it is written as XML
        ' or XSD.
        Me.Namespace = "http://www.tempuri.org/FlightTicketDS.xsd"
        ' Culture inherited by every table added below that does not set its own. It governs
        ' string comparison in sorting, Select filters and unique checks on string columns; it
        ' does not change how Date or Decimal values are stored.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With enforcement on, each unique or primary-key constraint is checked as rows are added
        ' or changed. For example, adding a second segment row whose ftseg_UniId equals an
        ' existing one throws ConstraintException. Setting this to False during a bulk load defers
        ' the checks until it is set back to True, when all rows are validated at once and a
        ' violation throws then.
        Me.EnforceConstraints = true
        ' Each table is created before it is added, so its constructor has already built its
        ' columns and constraints when Tables.Add attaches it to this set.
        Me.tableistFlightTicket = New istFlightTicketDataTable
        ' Adding links the table to this set; from now on its Locale and CaseSensitive settings
        ' follow the set unless the table sets its own.
        MyBase.Tables.Add(Me.tableistFlightTicket)
        ' Segment table second, giving it index 1; tax follows at 2 and payment at 3.
        Me.tableistFlightTicketSegments = New istFlightTicketSegmentsDataTable
        MyBase.Tables.Add(Me.tableistFlightTicketSegments)
        Me.tableistFlightTicketTax = New istFlightTicketTaxDataTable
        MyBase.Tables.Add(Me.tableistFlightTicketTax)
        Me.tableistFlightTicketPayment = New istFlightTicketPaymentDataTable
        MyBase.Tables.Add(Me.tableistFlightTicketPayment)
        ' Lookup tables are added after the four ticket-related tables, starting with airline at
        ' index 4.
        Me.tableistAirline = New istAirlineDataTable
        MyBase.Tables.Add(Me.tableistAirline)
        Me.tableistAirport = New istAirportDataTable
        MyBase.Tables.Add(Me.tableistAirport)
        Me.tableistCurrency = New istCurrencyDataTable
        MyBase.Tables.Add(Me.tableistCurrency)
        Me.tableistPaymentMode = New istPaymentModeDataTable
        MyBase.Tables.Add(Me.tableistPaymentMode)
        Me.tableistCountry = New istCountryDataTable
        MyBase.Tables.Add(Me.tableistCountry)
        Me.tableistClass = New istClassDataTable
        MyBase.Tables.Add(Me.tableistClass)
        Me.tableistUser = New istUserDataTable
        MyBase.Tables.Add(Me.tableistUser)
        Me.tableistOffice = New istOfficeDataTable
        MyBase.Tables.Add(Me.tableistOffice)
        Me.tableistClient = New istClientDataTable
        MyBase.Tables.Add(Me.tableistClient)
        ' Last of the fourteen tables. This method adds tables only and no DataRelation, so id
        ' values shared between tables are not checked against each other here.
        Me.tableistQUALARA = New istQUALARADataTable
        MyBase.Tables.Add(Me.tableistQUALARA)
    End Sub

    ''' <summary>
    ''' Signature shared by the four typed row events of istFlightTicketDataTable. Handlers receive
    ''' the table as sender and an event object carrying the typed row and the DataRowAction.
    ''' </summary>
    Public Delegate Sub istFlightTicketRowChangeEventHandler(ByVal sender As Object, ByVal e As istFlightTicketRowChangeEvent)

    Partial Public Class istFlightTicketDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' First of 56 column fields. Together they mirror the table's DataColumn objects, so the
        ''' row class can address each column by reference instead of by name on every read or
        ''' write.
        ''' </summary>
        Private columnft_UniId As Global.System.Data.DataColumn
        Private columnft_SysActive As Global.System.Data.DataColumn
        Private columnft_Type As Global.System.Data.DataColumn
        Private columnft_airlines_UniId As Global.System.Data.DataColumn
        Private columnft_inv_UniId As Global.System.Data.DataColumn
        Private columnft_user_TechId As Global.System.Data.DataColumn
        Private columnft_office_TechId As Global.System.Data.DataColumn
        Private columnft_MakeOutDate As Global.System.Data.DataColumn
        Private columnft_Number As Global.System.Data.DataColumn
        Private columnft_Price As Global.System.Data.DataColumn
        Private columnft_Discount As Global.System.Data.DataColumn
        Private columnft_DiscountPercent As Global.System.Data.DataColumn
        Private columnft_TAX As Global.System.Data.DataColumn
        Private columnft_TAXExtra As Global.System.Data.DataColumn
        Private columnft_PassangerName As Global.System.Data.DataColumn
        Private columnft_PassangerType As Global.System.Data.DataColumn
        Private columnft_Route As Global.System.Data.DataColumn
        Private columnft_destcountry_UniId As Global.System.Data.DataColumn
        Private columnft_Distance As Global.System.Data.DataColumn
        Private columnft_Comment As Global.System.Data.DataColumn
        Private columnft_ExtraPrice As Global.System.Data.DataColumn
        Private columnft_cashrecdet_TechId As Global.System.Data.DataColumn
        Private columnft_Segments As Global.System.Data.DataColumn
        Private columnft_ImportFile As Global.System.Data.DataColumn
        Private columnft_ImportDate As Global.System.Data.DataColumn
        ''' <summary>
        ''' Columns named after the currency, QUALARA and payment-mode tables; nothing in this set
        ''' ties their values to rows of those tables.
        ''' </summary>
        Private columnft_curr_UniId As Global.System.Data.DataColumn
        Private columnft_qualara_UniId As Global.System.Data.DataColumn
        Private columnft_paymode_UniId As Global.System.Data.DataColumn
        Private columnft_NotInvoice As Global.System.Data.DataColumn
        Private columnft_ExchangeType As Global.System.Data.DataColumn
        Private columnft_RegistrationFee As Global.System.Data.DataColumn
        Private columnft_class_UniId As Global.System.Data.DataColumn
        Private columnft_DepartureDate As Global.System.Data.DataColumn
        ''' <summary>
        ''' The selected and _nothing columns behave like any other column from the row class's
        ''' point of view; their IsNull and SetNull helpers work exactly like those of the ft_
        ''' fields.
        ''' </summary>
        Private columnselected As Global.System.Data.DataColumn
        Private column_nothing As Global.System.Data.DataColumn
        Private columnft_RecordLocator As Global.System.Data.DataColumn
        Private columnft_TransactionNumber As Global.System.Data.DataColumn
        Private columnft_TourCode As Global.System.Data.DataColumn
        Private columnft_ElectronicTicket As Global.System.Data.DataColumn
        Private columnft_ConnectingNumber As Global.System.Data.DataColumn
        Private columnft_Discount2 As Global.System.Data.DataColumn
        Private columnft_Discount2Percent As Global.System.Data.DataColumn
        Private columnft_ManualPricing As Global.System.Data.DataColumn
        Private columnft_GlobalFares As Global.System.Data.DataColumn
        Private columnft_STP As Global.System.Data.DataColumn
        Private columnft_ExchangeNumber As Global.System.Data.DataColumn
        ''' <summary>
        ''' Booking user and booking office columns are separate from ft_user_TechId and
        ''' ft_office_TechId; clearing one pair leaves the other untouched.
        ''' </summary>
        Private columnft_bookinguser_TechId As Global.System.Data.DataColumn
        Private columnft_bookingoffice_TechId As Global.System.Data.DataColumn
        Private columnft_PriceExtra As Global.System.Data.DataColumn
        Private columnft_HandlingFee As Global.System.Data.DataColumn
        Private columnft_FreeText As Global.System.Data.DataColumn
        Private columnft_GroupName As Global.System.Data.DataColumn
        Private columnft_PriceHUF As Global.System.Data.DataColumn
        Private columnft_client_TechId As Global.System.Data.DataColumn
        Private columnft_PositionNumber As Global.System.Data.DataColumn
        ''' <summary>
        ''' Last column field; its row helpers Isft_MISRCNull and Setft_MISRCNull close the row
        ''' class.
        ''' </summary>
        Private columnft_MISRC As Global.System.Data.DataColumn
        ''' <summary>
        ''' Typed versions of RowChanging, RowChanged, RowDeleting and RowDeleted that carry
        ''' istFlightTicketRow instead of a plain DataRow. Subscribers attach through the handler
        ''' delegate declared above.
        ''' </summary>
        Public Event istFlightTicketRowChanging As istFlightTicketRowChangeEventHandler
        Public Event istFlightTicketRowChanged As istFlightTicketRowChangeEventHandler
        Public Event istFlightTicketRowDeleting As istFlightTicketRowChangeEventHandler
        Public Event istFlightTicketRowDeleted As istFlightTicketRowChangeEventHandler

        ''' <summary>
        ''' TableName is assigned before InitClass, so the columns are created in a table that
        ''' already carries its final name. The name is also the key that the set's InitVars uses to
        ''' find this table after cloning, so it must stay "istFlightTicket" unless both places
        ''' change together.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istFlightTicket"
            ' BeginInit and EndInit bracket the schema setup as an ISupportInitialize block,
            ' matching the set's own constructor.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Column accessors return the cached DataColumn fields; istFlightTicketRow indexes its
        ''' values through them, so they must be assigned before any row is read.
        ''' </summary>
        Public ReadOnly Property ft_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_UniId
            End Get
        End Property

        Public ReadOnly Property ft_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_SysActive
            End Get
        End Property

        Public ReadOnly Property ft_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Type
            End Get
        End Property

        Public ReadOnly Property ft_airlines_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_airlines_UniId
            End Get
        End Property

        Public ReadOnly Property ft_inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_inv_UniId
            End Get
        End Property

        Public ReadOnly Property ft_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_user_TechId
            End Get
        End Property

        Public ReadOnly Property ft_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_office_TechId
            End Get
        End Property

        Public ReadOnly Property ft_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_MakeOutDate
            End Get
        End Property

        Public ReadOnly Property ft_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Number
            End Get
        End Property

        Public ReadOnly Property ft_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Price
            End Get
        End Property

        Public ReadOnly Property ft_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Discount
            End Get
        End Property

        Public ReadOnly Property ft_DiscountPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_DiscountPercent
            End Get
        End Property

        Public ReadOnly Property ft_TAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TAX
            End Get
        End Property

        Public ReadOnly Property ft_TAXExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TAXExtra
            End Get
        End Property

        Public ReadOnly Property ft_PassangerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PassangerName
            End Get
        End Property

        Public ReadOnly Property ft_PassangerTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PassangerType
            End Get
        End Property

        Public ReadOnly Property ft_RouteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Route
            End Get
        End Property

        Public ReadOnly Property ft_destcountry_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_destcountry_UniId
            End Get
        End Property

        Public ReadOnly Property ft_DistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Distance
            End Get
        End Property

        Public ReadOnly Property ft_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Comment
            End Get
        End Property

        Public ReadOnly Property ft_ExtraPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ExtraPrice
            End Get
        End Property

        Public ReadOnly Property ft_cashrecdet_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_cashrecdet_TechId
            End Get
        End Property

        Public ReadOnly Property ft_SegmentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Segments
            End Get
        End Property

        Public ReadOnly Property ft_ImportFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ImportFile
            End Get
        End Property

        Public ReadOnly Property ft_ImportDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ImportDate
            End Get
        End Property

        Public ReadOnly Property ft_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_curr_UniId
            End Get
        End Property

        Public ReadOnly Property ft_qualara_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_qualara_UniId
            End Get
        End Property

        Public ReadOnly Property ft_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_paymode_UniId
            End Get
        End Property

        Public ReadOnly Property ft_NotInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_NotInvoice
            End Get
        End Property

        Public ReadOnly Property ft_ExchangeTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ExchangeType
            End Get
        End Property

        Public ReadOnly Property ft_RegistrationFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_RegistrationFee
            End Get
        End Property

        Public ReadOnly Property ft_class_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_class_UniId
            End Get
        End Property

        Public ReadOnly Property ft_DepartureDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_DepartureDate
            End Get
        End Property

        ''' <summary>
        ''' The selected column is exposed like the others; no special handling of it appears in
        ''' this class.
        ''' </summary>
        Public ReadOnly Property selectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnselected
            End Get
        End Property

        Public ReadOnly Property _nothingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_nothing
            End Get
        End Property

        Public ReadOnly Property ft_RecordLocatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_RecordLocator
            End Get
        End Property

        Public ReadOnly Property ft_TransactionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TransactionNumber
            End Get
        End Property

        Public ReadOnly Property ft_TourCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TourCode
            End Get
        End Property

        Public ReadOnly Property ft_ElectronicTicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ElectronicTicket
            End Get
        End Property

        Public ReadOnly Property ft_ConnectingNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ConnectingNumber
            End Get
        End Property

        Public ReadOnly Property ft_Discount2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Discount2
            End Get
        End Property

        Public ReadOnly Property ft_Discount2PercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Discount2Percent
            End Get
        End Property

        Public ReadOnly Property ft_ManualPricingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ManualPricing
            End Get
        End Property

        Public ReadOnly Property ft_GlobalFaresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_GlobalFares
            End Get
        End Property

        Public ReadOnly Property ft_STPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_STP
            End Get
        End Property

        Public ReadOnly Property ft_ExchangeNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ExchangeNumber
            End Get
        End Property

        Public ReadOnly Property ft_bookinguser_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_bookinguser_TechId
            End Get
        End Property

        Public ReadOnly Property ft_bookingoffice_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_bookingoffice_TechId
            End Get
        End Property

        Public ReadOnly Property ft_PriceExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PriceExtra
            End Get
        End Property

        Public ReadOnly Property ft_HandlingFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_HandlingFee
            End Get
        End Property

        Public ReadOnly Property ft_FreeTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_FreeText
            End Get
        End Property

        Public ReadOnly Property ft_GroupNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_GroupName
            End Get
        End Property

        Public ReadOnly Property ft_PriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PriceHUF
            End Get
        End Property

        Public ReadOnly Property ft_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_client_TechId
            End Get
        End Property

        Public ReadOnly Property ft_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PositionNumber
            End Get
        End Property

        Public ReadOnly Property ft_MISRCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_MISRC
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted that have not been
        ''' accepted yet. With 5 rows, one of which was Delete'd, Count is still 5 until
        ''' AcceptChanges removes it. Browsable False hides the property from property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default indexer: table(0) returns the first row already cast to istFlightTicketRow. An
        ''' index outside 0 to Count - 1 throws IndexOutOfRangeException. A row returned here may be
        ''' in the Deleted state, in which case reading its current values throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istFlightTicketRow
            Get
                Return CType(Me.Rows(index),istFlightTicketRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a row created by this table's NewRow. A row from another table, or one already
        ''' added, makes Rows.Add throw ArgumentException, and a constraint violation throws
        ''' ConstraintException while the set enforces constraints.
        ''' </summary>
        Public Sub AddistFlightTicketRow(ByVal row As istFlightTicketRow)
            Me.Rows.Add(row)
        End Sub

    End Class

    Partial Public Class istFlightTicketRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Each IsXNull helper returns True only for DBNull; values such as 0 or an empty string
        ''' count as present. It reads the row's default version, which is the proposed value while
        ''' the row is inside BeginEdit and the current value otherwise.
        ''' </summary>
        Public Function Isft_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_UniIdColumn)
        End Function

        ''' <summary>
        ''' Each SetXNull helper stores DBNull through the indexer. Outside an edit block this
        ''' raises the table's RowChanging and RowChanged with DataRowAction.Change and moves an
        ''' Unchanged row to Modified; RejectChanges restores the previous value. If the column
        ''' disallows DBNull, the assignment throws NoNullAllowedException.
        ''' </summary>
        Public Sub Setft_UniIdNull()
            Me(Me.tableistFlightTicket.ft_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Like every setter in this class, it addresses the column through the table's column
        ''' property, so it works only while the row belongs to an istFlightTicketDataTable whose
        ''' column fields are set.
        ''' </summary>
        Public Sub Setft_inv_UniIdNull()
            Me(Me.tableistFlightTicket.ft_inv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns whether ft_user_TechId holds DBNull. On a row in the Deleted state this throws
        ''' DeletedRowInaccessibleException instead of answering, because the row no longer has a
        ''' current version.
        ''' </summary>
        Public Function Isft_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_user_TechIdColumn)
        End Function

        ''' <summary>
        ''' Inside BeginEdit this assignment stays a proposed value, and RowChanging and RowChanged
        ''' are held back until EndEdit; CancelEdit discards it and the old value returns.
        ''' </summary>
        Public Sub Setft_user_TechIdNull()
            Me(Me.tableistFlightTicket.ft_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The office helpers read and write only ft_office_TechId; the booking office column
        ''' further down is a separate column with its own helpers.
        ''' </summary>
        Public Function Isft_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_office_TechIdColumn)
        End Function

        ''' <summary>
        ''' Clearing the office value of an Added row keeps the row in the Added state; only
        ''' Unchanged rows switch to Modified.
        ''' </summary>
        Public Sub Setft_office_TechIdNull()
            Me(Me.tableistFlightTicket.ft_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull is distinct from any stored date: a row that stores DateTime.MinValue as a
        ''' placeholder returns False here, so code that means "no date" must agree on one of the
        ''' two representations.
        ''' </summary>
        Public Function Isft_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_MakeOutDateColumn)
        End Function

        ''' <summary>
        ''' Clears the make-out date. A column that also takes part in a filter or sort over this
        ''' table is re-evaluated immediately, so the row may leave or enter a DataView at once.
        ''' </summary>
        Public Sub Setft_MakeOutDateNull()
            Me(Me.tableistFlightTicket.ft_MakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True for DBNull in ft_Number; a stored zero or empty value still counts as
        ''' present and returns False.
        ''' </summary>
        Public Function Isft_NumberNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_NumberColumn)
        End Function

        ''' <summary>
        ''' Clears ft_Number. The change is recorded against the row's original version, so
        ''' GetChanges and HasChanges report it until AcceptChanges.
        ''' </summary>
        Public Sub Setft_NumberNull()
            Me(Me.tableistFlightTicket.ft_NumberColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Test this before converting the raw ft_Price value to a number: converting DBNull to
        ''' Decimal or Double throws InvalidCastException.
        ''' </summary>
        Public Function Isft_PriceNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_PriceColumn)
        End Function

        ''' <summary>
        ''' After this, the row's original value stays available through row(column,
        ''' DataRowVersion.Original) until AcceptChanges replaces it.
        ''' </summary>
        Public Sub Setft_PriceNull()
            Me(Me.tableistFlightTicket.ft_PriceColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Discount and DiscountPercent are independent columns: a row can hold one, both or
        ''' neither, so each needs its own test.
        ''' </summary>
        Public Function Isft_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_DiscountColumn)
        End Function

        ''' <summary>
        ''' Clears ft_Discount only; ft_DiscountPercent keeps its value, and nothing here
        ''' recalculates one from the other.
        ''' </summary>
        Public Sub Setft_DiscountNull()
            Me(Me.tableistFlightTicket.ft_DiscountColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True for DBNull in ft_DiscountPercent; an explicit zero percentage returns
        ''' False.
        ''' </summary>
        Public Function Isft_DiscountPercentNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_DiscountPercentColumn)
        End Function

        Public Sub Setft_DiscountPercentNull()
            Me(Me.tableistFlightTicket.ft_DiscountPercentColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The tax columns on this row are separate from the rows of istFlightTicketTax; clearing
        ''' or testing them touches no tax row.
        ''' </summary>
        Public Function Isft_TAXNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_TAXColumn)
        End Function

        ''' <summary>
        ''' Clears ft_TAX only; ft_TAXExtra and the tax table are unchanged.
        ''' </summary>
        Public Sub Setft_TAXNull()
            Me(Me.tableistFlightTicket.ft_TAXColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isft_TAXExtraNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_TAXExtraColumn)
        End Function

        Public Sub Setft_TAXExtraNull()
            Me(Me.tableistFlightTicket.ft_TAXExtraColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True for DBNull in ft_PassangerName; an empty string returns False, so code that
        ''' shows a placeholder for missing names must test both.
        ''' </summary>
        Public Function Isft_PassangerNameNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_PassangerNameColumn)
        End Function

        ''' <summary>
        ''' The column name keeps the spelling Passanger; it must be used exactly as written when
        ''' addressing the column by name.
        ''' </summary>
        Public Sub Setft_PassangerNameNull()
            Me(Me.tableistFlightTicket.ft_PassangerNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isft_PassangerTypeNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_PassangerTypeColumn)
        End Function

        Public Sub Setft_PassangerTypeNull()
            Me(Me.tableistFlightTicket.ft_PassangerTypeColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests ft_Route for DBNull; the route and segment count columns are stored independently
        ''' of the rows in istFlightTicketSegments.
        ''' </summary>
        Public Function Isft_RouteNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_RouteColumn)
        End Function

        Public Sub Setft_RouteNull()
            Me(Me.tableistFlightTicket.ft_RouteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests the destination country column for DBNull; nothing here checks that a non-null
        ''' value matches a row of istCountry.
        ''' </summary>
        Public Function Isft_destcountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_destcountry_UniIdColumn)
        End Function

        Public Sub Setft_destcountry_UniIdNull()
            Me(Me.tableistFlightTicket.ft_destcountry_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests ft_Distance for DBNull before code converts it; a stored zero distance returns
        ''' False.
        ''' </summary>
        Public Function Isft_DistanceNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_DistanceColumn)
        End Function

        Public Sub Setft_DistanceNull()
            Me(Me.tableistFlightTicket.ft_DistanceColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests ft_Comment; the free-text column further down is a separate column with its own
        ''' helpers.
        ''' </summary>
        Public Function Isft_CommentNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_CommentColumn)
        End Function

        Public Sub Setft_CommentNull()
            Me(Me.tableistFlightTicket.ft_CommentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isft_ExtraPriceNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_ExtraPriceColumn)
        End Function

        Public Sub Setft_ExtraPriceNull()
            Me(Me.tableistFlightTicket.ft_ExtraPriceColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests ft_cashrecdet_TechId for DBNull; the column is addressed through the table
        ''' property like all others.
        ''' </summary>
        Public Function Isft_cashrecdet_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_cashrecdet_TechIdColumn)
        End Function

        Public Sub Setft_cashrecdet_TechIdNull()
            Me(Me.tableistFlightTicket.ft_cashrecdet_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' ft_Segments lives on the ticket row; it is not derived from, and not updated by, rows
        ''' added to the segment table.
        ''' </summary>
        Public Function Isft_SegmentsNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_SegmentsColumn)
        End Function

        Public Sub Setft_SegmentsNull()
            Me(Me.tableistFlightTicket.ft_SegmentsColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Import file and import date are cleared and tested independently; clearing one leaves
        ''' the other in place.
        ''' </summary>
        Public Function Isft_ImportFileNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_ImportFileColumn)
        End Function

        Public Sub Setft_ImportFileNull()
            Me(Me.tableistFlightTicket.ft_ImportFileColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' On a row removed with Rows.Remove, this throws instead of answering, because a removed
        ''' row has no current version left.
        ''' </summary>
        Public Function Isft_ImportDateNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_ImportDateColumn)
        End Function

        Public Sub Setft_ImportDateNull()
            Me(Me.tableistFlightTicket.ft_ImportDateColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests the currency column for DBNull; the currency table is not consulted.
        ''' </summary>
        Public Function Isft_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_curr_UniIdColumn)
        End Function

        Public Sub Setft_curr_UniIdNull()
            Me(Me.tableistFlightTicket.ft_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isft_qualara_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_qualara_UniIdColumn)
        End Function

        Public Sub Setft_qualara_UniIdNull()
            Me(Me.tableistFlightTicket.ft_qualara_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests the payment-mode column on the ticket; payment rows carry their own
        ''' ftpay_paymode_UniId, which these helpers never touch.
        ''' </summary>
        Public Function Isft_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_paymode_UniIdColumn)
        End Function

        Public Sub Setft_paymode_UniIdNull()
            Me(Me.tableistFlightTicket.ft_paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests ft_NotInvoice for DBNull; a stored False value is not DBNull and returns False
        ''' here.
        ''' </summary>
        Public Function Isft_NotInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_NotInvoiceColumn)
        End Function

        Public Sub Setft_NotInvoiceNull()
            Me(Me.tableistFlightTicket.ft_NotInvoiceColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests ft_ExchangeType; ft_ExchangeNumber further down has separate helpers.
        ''' </summary>
        Public Function Isft_ExchangeTypeNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_ExchangeTypeColumn)
        End Function

        Public Sub Setft_ExchangeTypeNull()
            Me(Me.tableistFlightTicket.ft_ExchangeTypeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isft_RegistrationFeeNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_RegistrationFeeColumn)
        End Function

        Public Sub Setft_RegistrationFeeNull()
            Me(Me.tableistFlightTicket.ft_RegistrationFeeColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests the class column for DBNull; segment rows have their own ftseg_Class column, which
        ''' is unaffected.
        ''' </summary>
        Public Function Isft_class_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_class_UniIdColumn)
        End Function

        Public Sub Setft_class_UniIdNull()
            Me(Me.tableistFlightTicket.ft_class_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The ticket's departure date is separate from ftseg_DepartureDate on each segment row;
        ''' both must be kept in step by calling code if they should agree.
        ''' </summary>
        Public Function Isft_DepartureDateNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_DepartureDateColumn)
        End Function

        Public Sub Setft_DepartureDateNull()
            Me(Me.tableistFlightTicket.ft_DepartureDateColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests the selected column for DBNull; a stored False counts as present.
        ''' </summary>
        Public Function IsselectedNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.selectedColumn)
        End Function

        Public Sub SetselectedNull()
            Me(Me.tableistFlightTicket.selectedColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests the _nothing column; it is handled exactly like the other columns.
        ''' </summary>
        Public Function Is_nothingNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket._nothingColumn)
        End Function

        Public Sub Set_nothingNull()
            Me(Me.tableistFlightTicket._nothingColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests ft_RecordLocator for DBNull; an empty locator string returns False.
        ''' </summary>
        Public Function Isft_RecordLocatorNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_RecordLocatorColumn)
        End Function

        Public Sub Setft_RecordLocatorNull()
            Me(Me.tableistFlightTicket.ft_RecordLocatorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isft_TransactionNumberNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_TransactionNumberColumn)
        End Function

        Public Sub Setft_TransactionNumberNull()
            Me(Me.tableistFlightTicket.ft_TransactionNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isft_TourCodeNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_TourCodeColumn)
        End Function

        Public Sub Setft_TourCodeNull()
            Me(Me.tableistFlightTicket.ft_TourCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isft_ElectronicTicketNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_ElectronicTicketColumn)
        End Function

        Public Sub Setft_ElectronicTicketNull()
            Me(Me.tableistFlightTicket.ft_ElectronicTicketColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isft_ConnectingNumberNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_ConnectingNumberColumn)
        End Function

        Public Sub Setft_ConnectingNumberNull()
            Me(Me.tableistFlightTicket.ft_ConnectingNumberColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The second discount pair mirrors ft_Discount and ft_DiscountPercent, with its own
        ''' independent nullability.
        ''' </summary>
        Public Function Isft_Discount2Null() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_Discount2Column)
        End Function

        Public Sub Setft_Discount2Null()
            Me(Me.tableistFlightTicket.ft_Discount2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function Isft_Discount2PercentNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_Discount2PercentColumn)
        End Function

        Public Sub Setft_Discount2PercentNull()
            Me(Me.tableistFlightTicket.ft_Discount2PercentColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests ft_ManualPricing; a stored False counts as present, so False here does not mean
        ''' manual pricing is on.
        ''' </summary>
        Public Function Isft_ManualPricingNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_ManualPricingColumn)
        End Function

        Public Sub Setft_ManualPricingNull()
            Me(Me.tableistFlightTicket.ft_ManualPricingColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isft_GlobalFaresNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_GlobalFaresColumn)
        End Function

        Public Sub Setft_GlobalFaresNull()
            Me(Me.tableistFlightTicket.ft_GlobalFaresColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isft_STPNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_STPColumn)
        End Function

        Public Sub Setft_STPNull()
            Me(Me.tableistFlightTicket.ft_STPColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isft_ExchangeNumberNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_ExchangeNumberColumn)
        End Function

        Public Sub Setft_ExchangeNumberNull()
            Me(Me.tableistFlightTicket.ft_ExchangeNumberColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Booking user and booking office have their own helpers; the plain user and office
        ''' helpers above do not affect these columns.
        ''' </summary>
        Public Function Isft_bookinguser_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_bookinguser_TechIdColumn)
        End Function

        Public Sub Setft_bookinguser_TechIdNull()
            Me(Me.tableistFlightTicket.ft_bookinguser_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isft_bookingoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_bookingoffice_TechIdColumn)
        End Function

        Public Sub Setft_bookingoffice_TechIdNull()
            Me(Me.tableistFlightTicket.ft_bookingoffice_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' ft_PriceExtra and ft_ExtraPrice are two distinct columns with their own helpers;
        ''' clearing one leaves the other as it is.
        ''' </summary>
        Public Function Isft_PriceExtraNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_PriceExtraColumn)
        End Function

        Public Sub Setft_PriceExtraNull()
            Me(Me.tableistFlightTicket.ft_PriceExtraColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests ft_HandlingFee for DBNull before a caller converts it to a number.
        ''' </summary>
        Public Function Isft_HandlingFeeNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_HandlingFeeColumn)
        End Function

        Public Sub Setft_HandlingFeeNull()
            Me(Me.tableistFlightTicket.ft_HandlingFeeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isft_FreeTextNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_FreeTextColumn)
        End Function

        Public Sub Setft_FreeTextNull()
            Me(Me.tableistFlightTicket.ft_FreeTextColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isft_GroupNameNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_GroupNameColumn)
        End Function

        Public Sub Setft_GroupNameNull()
            Me(Me.tableistFlightTicket.ft_GroupNameColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests ft_PriceHUF independently of ft_Price; nothing here converts between them.
        ''' </summary>
        Public Function Isft_PriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_PriceHUFColumn)
        End Function

        Public Sub Setft_PriceHUFNull()
            Me(Me.tableistFlightTicket.ft_PriceHUFColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests the client column; nothing here checks that a non-null value matches a row of
        ''' istClient.
        ''' </summary>
        Public Function Isft_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_client_TechIdColumn)
        End Function

        Public Sub Setft_client_TechIdNull()
            Me(Me.tableistFlightTicket.ft_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isft_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_PositionNumberColumn)
        End Function

        Public Sub Setft_PositionNumberNull()
            Me(Me.tableistFlightTicket.ft_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isft_MISRCNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_MISRCColumn)
        End Function

        ''' <summary>
        ''' Last helper of the row class; like the others, it raises the table's change events when
        ''' the row is attached and not inside an edit block.
        ''' </summary>
        Public Sub Setft_MISRCNull()
            Me(Me.tableistFlightTicket.ft_MISRCColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event payload for the typed flight-ticket events, with read-only Row and Action. The Action
    ''' comes from the base table's change arguments: for example Add when a row is first added,
    ''' Change after a value assignment, Delete on Delete, and Commit on AcceptChanges.
    ''' </summary>
    Public Class istFlightTicketRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The row the event concerns. For a Deleted event its current values can no longer be
        ''' read, only its Original version.
        ''' </summary>
        Private eventRow As istFlightTicketRow
        ''' <summary>
        ''' Action copied unchanged from the DataRowChangeEventArgs the base table raised.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Both values are fixed at construction; the properties below only return them.
        ''' </summary>
        Public Sub New(ByVal row As istFlightTicketRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istFlightTicketRow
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
    ''' Signature of the four typed segment events; sender is the segment table and the argument
    ''' carries the typed row and its DataRowAction.
    ''' </summary>
    Public Delegate Sub istFlightTicketSegmentsRowChangeEventHandler(ByVal sender As Object, ByVal e As istFlightTicketSegmentsRowChangeEvent)

    Partial Public Class istFlightTicketSegmentsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Key column field; the column is the table's primary key, auto-incremented downward from
        ''' -1.
        ''' </summary>
        Private columnftseg_UniId As Global.System.Data.DataColumn
        ''' <summary>
        ''' Segment-to-ticket id column; no relation or foreign-key constraint is declared on it, so
        ''' any Integer, or DBNull, is accepted.
        ''' </summary>
        Private columnftseg_ft_UniId As Global.System.Data.DataColumn
        ''' <summary>
        ''' Segment number column; nothing makes it unique, so two segments with the same ticket id
        ''' can share a number.
        ''' </summary>
        Private columnftseg_NoOfSegment As Global.System.Data.DataColumn
        Private columnftseg_departureairport_UniId As Global.System.Data.DataColumn
        Private columnftseg_arrivalairport_UniId As Global.System.Data.DataColumn
        ''' <summary>
        ''' Departure and arrival are String columns, separate from the Date column
        ''' ftseg_DepartureDate; nothing keeps them consistent.
        ''' </summary>
        Private columnftseg_Departure As Global.System.Data.DataColumn
        Private columnftseg_Arrival As Global.System.Data.DataColumn
        Private columnftseg_Class As Global.System.Data.DataColumn
        ''' <summary>
        ''' Flight time is stored as Short, the only Short column in this table.
        ''' </summary>
        Private columnftseg_FlyTime As Global.System.Data.DataColumn
        Private columnftseg_AirlineQUALARA As Global.System.Data.DataColumn
        Private columnftseg_DepartureDate As Global.System.Data.DataColumn
        Private columnftseg_FareBase As Global.System.Data.DataColumn
        Private columnftseg_Aircraft As Global.System.Data.DataColumn
        Private columnftseg_FlightNo As Global.System.Data.DataColumn
        Private columnftseg_Baggage As Global.System.Data.DataColumn
        ''' <summary>
        ''' Airport code columns sit beside the airport id columns; both are stored values, and
        ''' neither is looked up from istAirport by this table.
        ''' </summary>
        Private columndepartureairport_Code As Global.System.Data.DataColumn
        Private columnarrivalairport_Code As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the name the set's InitVars uses to find this table, then builds the 17 columns,
        ''' the key constraint and the auto-increment settings inside an initialization block.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istFlightTicketSegments"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Column accessors return the cached fields; the row class and callers building filters or
        ''' sorts use them instead of column names.
        ''' </summary>
        Public ReadOnly Property ftseg_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftseg_UniId
            End Get
        End Property

        Public ReadOnly Property ftseg_ft_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftseg_ft_UniId
            End Get
        End Property

        Public ReadOnly Property ftseg_NoOfSegmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftseg_NoOfSegment
            End Get
        End Property

        Public ReadOnly Property ftseg_departureairport_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftseg_departureairport_UniId
            End Get
        End Property

        Public ReadOnly Property ftseg_arrivalairport_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftseg_arrivalairport_UniId
            End Get
        End Property

        Public ReadOnly Property ftseg_DepartureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftseg_Departure
            End Get
        End Property

        Public ReadOnly Property ftseg_ArrivalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftseg_Arrival
            End Get
        End Property

        Public ReadOnly Property ftseg_ClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftseg_Class
            End Get
        End Property

        Public ReadOnly Property ftseg_FlyTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftseg_FlyTime
            End Get
        End Property

        Public ReadOnly Property ftseg_AirlineQUALARAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftseg_AirlineQUALARA
            End Get
        End Property

        Public ReadOnly Property ftseg_DepartureDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftseg_DepartureDate
            End Get
        End Property

        Public ReadOnly Property ftseg_FareBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftseg_FareBase
            End Get
        End Property

        Public ReadOnly Property ftseg_AircraftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftseg_Aircraft
            End Get
        End Property

        Public ReadOnly Property ftseg_FlightNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftseg_FlightNo
            End Get
        End Property

        Public ReadOnly Property ftseg_BaggageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftseg_Baggage
            End Get
        End Property

        Public ReadOnly Property departureairport_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndepartureairport_Code
            End Get
        End Property

        Public ReadOnly Property arrivalairport_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarrivalairport_Code
            End Get
        End Property

        ''' <summary>
        ''' Counts all rows including Deleted ones not yet accepted, and is hidden from property
        ''' grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default indexer returning a typed segment row. An index from 0 to Count - 1 is valid;
        ''' anything else throws IndexOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istFlightTicketSegmentsRow
            Get
                Return CType(Me.Rows(index),istFlightTicketSegmentsRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed events raised by the four OnRow overrides below, each after the base event of the
        ''' same kind.
        ''' </summary>
        Public Event istFlightTicketSegmentsRowChanging As istFlightTicketSegmentsRowChangeEventHandler
        Public Event istFlightTicketSegmentsRowChanged As istFlightTicketSegmentsRowChangeEventHandler
        Public Event istFlightTicketSegmentsRowDeleting As istFlightTicketSegmentsRowChangeEventHandler
        Public Event istFlightTicketSegmentsRowDeleted As istFlightTicketSegmentsRowChangeEventHandler

        ''' <summary>
        ''' Adds a row previously built with NewistFlightTicketSegmentsRow. Its ftseg_UniId is
        ''' already set from NewRow, so a clash with an existing key throws ConstraintException
        ''' while constraints are enforced.
        ''' </summary>
        Public Overloads Sub AddistFlightTicketSegmentsRow(ByVal row As istFlightTicketSegmentsRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a segment row in one call and returns it. Every column except the
        ''' key receives an argument, and value-type arguments such as Integer, Short and Date
        ''' cannot be DBNull, so callers that need null columns must use
        ''' NewistFlightTicketSegmentsRow and the row overload instead. In an empty table the first
        ''' call returns a row with ftseg_UniId -1 and the second one -2.
        ''' </summary>
        Public Overloads Function AddistFlightTicketSegmentsRow(ByVal ftseg_ft_UniId As Integer, ByVal ftseg_NoOfSegment As Integer, ByVal ftseg_departureairport_UniId As Integer, ByVal ftseg_arrivalairport_UniId As Integer, ByVal ftseg_Departure As String, ByVal ftseg_Arrival As String, ByVal ftseg_Class As String, ByVal ftseg_FlyTime As Short, ByVal ftseg_AirlineQUALARA As String, ByVal ftseg_DepartureDate As Date, ByVal ftseg_FareBase As String, ByVal ftseg_Aircraft As String, ByVal ftseg_FlightNo As String, ByVal ftseg_Baggage As String, ByVal departureairport_Code As String, ByVal arrivalairport_Code As String) As istFlightTicketSegmentsRow
            ' NewRow runs NewRowFromBuilder, so the cast cannot fail; the detached row already
            ' carries the next auto-increment key and the column defaults.
            Dim rowistFlightTicketSegmentsRow As istFlightTicketSegmentsRow = CType(Me.NewRow,istFlightTicketSegmentsRow)
            ' Values are listed in column order. Position 0 holds Nothing, which leaves the
            ' auto-increment key from NewRow in place; positions 1 to 16 match ftseg_ft_UniId
            ' through arrivalairport_Code, giving 17 entries for 17 columns.
            Dim columnValuesArray() As Object = New Object() {Nothing, ftseg_ft_UniId, ftseg_NoOfSegment, ftseg_departureairport_UniId, ftseg_arrivalairport_UniId, ftseg_Departure, ftseg_Arrival, ftseg_Class, ftseg_FlyTime, ftseg_AirlineQUALARA, ftseg_DepartureDate, ftseg_FareBase, ftseg_Aircraft, ftseg_FlightNo, ftseg_Baggage, departureairport_Code, arrivalairport_Code}
            ' Assigning ItemArray writes all columns at once by position. An array longer than the
            ' column count throws ArgumentException, and inserting a column in InitClass shifts
            ' every later position, so the array must be updated with it.
            rowistFlightTicketSegmentsRow.ItemArray = columnValuesArray
            ' Adding attaches the row, checks the unique key and raises RowChanging and RowChanged
            ' with DataRowAction.Add.
            Me.Rows.Add(rowistFlightTicketSegmentsRow)
            ' The returned row is the one now in the table, so later assignments through it change
            ' the stored row directly.
            Return rowistFlightTicketSegmentsRow
        End Function

        ''' <summary>
        ''' Looks a segment up by key. The search works because InitClass made ftseg_UniId the
        ''' primary key; it returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByftseg_UniId(ByVal ftseg_UniId As Integer) As istFlightTicketSegmentsRow
            ' Rows.Find takes the key values as an Object array in primary-key column order; here
            ' there is one column. For example, in a table whose keys are -1 and -2,
            ' FindByftseg_UniId(5) returns Nothing.
            Return CType(Me.Rows.Find(New Object() {ftseg_UniId}),istFlightTicketSegmentsRow)
        End Function

        ''' <summary>
        ''' Enumerates the table's rows directly, so For Each over the table yields each row,
        ''' including Deleted ones; each can be cast to istFlightTicketSegmentsRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Clones the schema without rows and rebinds the column fields of the new instance.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base creates the clone through CreateInstance, so the cast to the derived type
            ' succeeds.
            Dim cln As istFlightTicketSegmentsDataTable = CType(MyBase.Clone,istFlightTicketSegmentsDataTable)
            ' Without this call the clone's column fields could refer to columns that are not in
            ' the clone's own column collection.
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Used by the base Clone and Copy to create an instance of this derived type instead of a
        ''' plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istFlightTicketSegmentsDataTable
        End Function

        ''' <summary>
        ''' Re-reads each column field by its exact name. A name here that differs from the one in
        ''' InitClass leaves the field Nothing, and the row accessor for that column then fails when
        ''' used, since the row indexer rejects a Nothing column.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnftseg_UniId = MyBase.Columns("ftseg_UniId")
            Me.columnftseg_ft_UniId = MyBase.Columns("ftseg_ft_UniId")
            Me.columnftseg_NoOfSegment = MyBase.Columns("ftseg_NoOfSegment")
            Me.columnftseg_departureairport_UniId = MyBase.Columns("ftseg_departureairport_UniId")
            Me.columnftseg_arrivalairport_UniId = MyBase.Columns("ftseg_arrivalairport_UniId")
            Me.columnftseg_Departure = MyBase.Columns("ftseg_Departure")
            Me.columnftseg_Arrival = MyBase.Columns("ftseg_Arrival")
            Me.columnftseg_Class = MyBase.Columns("ftseg_Class")
            Me.columnftseg_FlyTime = MyBase.Columns("ftseg_FlyTime")
            Me.columnftseg_AirlineQUALARA = MyBase.Columns("ftseg_AirlineQUALARA")
            Me.columnftseg_DepartureDate = MyBase.Columns("ftseg_DepartureDate")
            Me.columnftseg_FareBase = MyBase.Columns("ftseg_FareBase")
            Me.columnftseg_Aircraft = MyBase.Columns("ftseg_Aircraft")
            Me.columnftseg_FlightNo = MyBase.Columns("ftseg_FlightNo")
            Me.columnftseg_Baggage = MyBase.Columns("ftseg_Baggage")
            Me.columndepartureairport_Code = MyBase.Columns("departureairport_Code")
            Me.columnarrivalairport_Code = MyBase.Columns("arrivalairport_Code")
        End Sub

        ''' <summary>
        ''' Creates the 17 columns in the order that ItemArray positions rely on, then the key
        ''' constraint and key settings. MappingType.Element means each column is written as a child
        ''' element, not an attribute, when the table is serialized to XML.
        ''' </summary>
        Private Sub InitClass()
            ' The Nothing argument is the expression, so this is an ordinary stored column rather
            ' than a computed one.
            Me.columnftseg_UniId = New Global.System.Data.DataColumn("ftseg_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftseg_UniId)
            Me.columnftseg_ft_UniId = New Global.System.Data.DataColumn("ftseg_ft_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftseg_ft_UniId)
            Me.columnftseg_NoOfSegment = New Global.System.Data.DataColumn("ftseg_NoOfSegment", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftseg_NoOfSegment)
            Me.columnftseg_departureairport_UniId = New Global.System.Data.DataColumn("ftseg_departureairport_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftseg_departureairport_UniId)
            Me.columnftseg_arrivalairport_UniId = New Global.System.Data.DataColumn("ftseg_arrivalairport_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftseg_arrivalairport_UniId)
            Me.columnftseg_Departure = New Global.System.Data.DataColumn("ftseg_Departure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftseg_Departure)
            Me.columnftseg_Arrival = New Global.System.Data.DataColumn("ftseg_Arrival", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftseg_Arrival)
            Me.columnftseg_Class = New Global.System.Data.DataColumn("ftseg_Class", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftseg_Class)
            ' Default empty string: a new row holds "" here instead of DBNull, so the ftseg_Class
            ' getter returns "" and Isftseg_ClassNull returns False until Setftseg_ClassNull is
            ' called.
            Me.columnftseg_Class.DefaultValue = ""
            ' Short column with range -32768 to 32767. A value such as 40000 held in an Integer
            ' variable and passed to the Short setter fails in the conversion with
            ' OverflowException, since Option Strict Off lets the narrowing compile.
            Me.columnftseg_FlyTime = New Global.System.Data.DataColumn("ftseg_FlyTime", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftseg_FlyTime)
            Me.columnftseg_AirlineQUALARA = New Global.System.Data.DataColumn("ftseg_AirlineQUALARA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftseg_AirlineQUALARA)
            ' Same empty-string default as ftseg_Class; these are the only two columns of this
            ' table with a default value.
            Me.columnftseg_AirlineQUALARA.DefaultValue = ""
            Me.columnftseg_DepartureDate = New Global.System.Data.DataColumn("ftseg_DepartureDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftseg_DepartureDate)
            Me.columnftseg_FareBase = New Global.System.Data.DataColumn("ftseg_FareBase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftseg_FareBase)
            Me.columnftseg_Aircraft = New Global.System.Data.DataColumn("ftseg_Aircraft", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftseg_Aircraft)
            Me.columnftseg_FlightNo = New Global.System.Data.DataColumn("ftseg_FlightNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftseg_FlightNo)
            Me.columnftseg_Baggage = New Global.System.Data.DataColumn("ftseg_Baggage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftseg_Baggage)
            Me.columndepartureairport_Code = New Global.System.Data.DataColumn("departureairport_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndepartureairport_Code)
            Me.columnarrivalairport_Code = New Global.System.Data.DataColumn("arrivalairport_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarrivalairport_Code)
            ' The True argument marks the constraint as primary key, which makes ftseg_UniId the
            ' table's PrimaryKey; Rows.Find and FindByftseg_UniId depend on it.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnftseg_UniId}, true))
            ' Auto-increment gives every new row a key from NewRow onward without the caller
            ' supplying one.
            Me.columnftseg_UniId.AutoIncrement = true
            ' Seed -1: the first generated key is -1.
            Me.columnftseg_UniId.AutoIncrementSeed = -1
            ' Step -1: keys run -1, -2, -3 and so on, staying below any positive key values loaded
            ' into the column. A row created with NewistFlightTicketSegmentsRow and then discarded
            ' still uses up its value, so the next key skips it.
            Me.columnftseg_UniId.AutoIncrementStep = -1
            ' The key cannot hold DBNull; assigning DBNull throws NoNullAllowedException, which is
            ' why the row class offers no SetNull helper for it.
            Me.columnftseg_UniId.AllowDBNull = false
            ' Unique agrees with the primary-key constraint above: duplicate ftseg_UniId values
            ' are rejected either way.
            Me.columnftseg_UniId.Unique = true
        End Sub

        ''' <summary>
        ''' Returns a detached row with defaults and the next key applied; it is not in Rows until
        ''' passed to AddistFlightTicketSegmentsRow, and it raises no Add event before then.
        ''' </summary>
        Public Function NewistFlightTicketSegmentsRow() As istFlightTicketSegmentsRow
            Return CType(Me.NewRow,istFlightTicketSegmentsRow)
        End Function

        ''' <summary>
        ''' Called by the base NewRow and when rows are loaded, so every row of this table is an
        ''' istFlightTicketSegmentsRow; the casts in the indexer and events rely on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istFlightTicketSegmentsRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row type to use when it builds arrays of rows for this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istFlightTicketSegmentsRow)
        End Function

        ''' <summary>
        ''' The base call comes first, so untyped RowChanged handlers run before the typed event.
        ''' The cast is always valid, because this table only creates typed rows.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raises the untyped RowChanged event; an exception from one of its handlers prevents
            ' the typed event below.
            MyBase.OnRowChanged(e)
            ' RaiseEvent is a no-op when no handler is attached. The Action tells handlers what
            ' happened, for example Commit after AcceptChanges or Rollback after RejectChanges.
            RaiseEvent istFlightTicketSegmentsRowChanged(Me, New istFlightTicketSegmentsRowChangeEvent(CType(e.Row,istFlightTicketSegmentsRow), e.Action))
        End Sub

        ''' <summary>
        ''' Changing fires before the change is applied. An exception from an untyped handler in the
        ''' base call aborts the change before typed subscribers hear of it, and an exception from a
        ''' typed handler aborts it as well.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istFlightTicketSegmentsRowChanging(Me, New istFlightTicketSegmentsRowChangeEvent(CType(e.Row,istFlightTicketSegmentsRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deleted fires after Delete; the row's current values can no longer be read, so handlers
        ''' must use the Original version.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istFlightTicketSegmentsRowDeleted(Me, New istFlightTicketSegmentsRowChangeEvent(CType(e.Row,istFlightTicketSegmentsRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deleting fires before the delete is applied, while the row's values are still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istFlightTicketSegmentsRowDeleting(Me, New istFlightTicketSegmentsRowChangeEvent(CType(e.Row,istFlightTicketSegmentsRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row from the collection at once instead of marking it Deleted, so no pending
        ''' delete remains for a later database update; row.Delete is the call that records one.
        ''' </summary>
        Public Sub RemoveistFlightTicketSegmentsRow(ByVal row As istFlightTicketSegmentsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istFlightTicketSegmentsRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Table reference cached by the constructor; every typed property and helper reads its
        ''' column objects through it.
        ''' </summary>
        Private tableistFlightTicketSegments As istFlightTicketSegmentsDataTable

        ''' <summary>
        ''' Friend constructor: rows come only from the table's NewRow through NewRowFromBuilder,
        ''' which passes the builder that ties the row to its table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is already set by the base constructor, so this cast captures the owning
            ' segment table for all later accessors.
            Me.tableistFlightTicketSegments = CType(Me.Table,istFlightTicketSegmentsDataTable)
        End Sub

        ''' <summary>
        ''' No DBNull guard here: the column is non-nullable and auto-incremented, so every row gets
        ''' a key from NewRow. Assigning a value that another row already holds throws
        ''' ConstraintException while constraints are enforced.
        ''' </summary>
        Public Property ftseg_UniId() As Integer
            Get
                Return CType(Me(Me.tableistFlightTicketSegments.ftseg_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistFlightTicketSegments.ftseg_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer accessor for the ticket id of this segment; reading it while it holds DBNull
        ''' throws StrongTypingException.
        ''' </summary>
        Public Property ftseg_ft_UniId() As Integer
            Get
                ' The Try only turns the InvalidCastException that CType raises on DBNull into a
                ' StrongTypingException, with the original as inner exception; callers avoid it by
                ' testing Isftseg_ft_UniIdNull first.
                Try
                    Return CType(Me(Me.tableistFlightTicketSegments.ftseg_ft_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' Setting an Integer cannot store DBNull; Setftseg_ft_UniIdNull is the way to
                ' clear the column.
                Me(Me.tableistFlightTicketSegments.ftseg_ft_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Segment number accessor; DBNull on a new row until assigned, since the column has no
        ''' default.
        ''' </summary>
        Public Property ftseg_NoOfSegment() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicketSegments.ftseg_NoOfSegmentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistFlightTicketSegments.ftseg_NoOfSegmentColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Departure and arrival airport ids are plain Integers; nothing checks them against
        ''' istAirport.
        ''' </summary>
        Public Property ftseg_departureairport_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicketSegments.ftseg_departureairport_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistFlightTicketSegments.ftseg_departureairport_UniIdColumn) = value
            End Set
        End Property

        Public Property ftseg_arrivalairport_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicketSegments.ftseg_arrivalairport_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistFlightTicketSegments.ftseg_arrivalairport_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor. CType of DBNull to String throws InvalidCastException as well, so the
        ''' same StrongTypingException wrapping applies to string columns.
        ''' </summary>
        Public Property ftseg_Departure() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicketSegments.ftseg_DepartureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Assigning an empty string stores "", not DBNull; Isftseg_DepartureNull then
                ' returns False.
                Me(Me.tableistFlightTicketSegments.ftseg_DepartureColumn) = value
            End Set
        End Property

        Public Property ftseg_Arrival() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicketSegments.ftseg_ArrivalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicketSegments.ftseg_ArrivalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns "" for a new row because of the column default; it throws only after the value
        ''' has been set to DBNull explicitly.
        ''' </summary>
        Public Property ftseg_Class() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicketSegments.ftseg_ClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicketSegments.ftseg_ClassColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Short accessor. A new row holds DBNull here, so reading before assignment throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property ftseg_FlyTime() As Short
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicketSegments.ftseg_FlyTimeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                ' The Short parameter bounds the stored value to -32768 through 32767; larger
                ' values fail in the caller's conversion before reaching the column.
                Me(Me.tableistFlightTicketSegments.ftseg_FlyTimeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Like ftseg_Class, this defaults to "" on new rows and so reads safely until explicitly
        ''' nulled.
        ''' </summary>
        Public Property ftseg_AirlineQUALARA() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicketSegments.ftseg_AirlineQUALARAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicketSegments.ftseg_AirlineQUALARAColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date accessor. DBNull cannot be represented as a Date, so reading it throws rather than
        ''' returning DateTime.MinValue.
        ''' </summary>
        Public Property ftseg_DepartureDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicketSegments.ftseg_DepartureDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' Stores the Date as given, including its time part; nothing here strips the time
                ' of day.
                Me(Me.tableistFlightTicketSegments.ftseg_DepartureDateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fare basis, aircraft, flight number and baggage are independent String columns with no
        ''' defaults, each DBNull on a new row.
        ''' </summary>
        Public Property ftseg_FareBase() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicketSegments.ftseg_FareBaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicketSegments.ftseg_FareBaseColumn) = value
            End Set
        End Property

        Public Property ftseg_Aircraft() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicketSegments.ftseg_AircraftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicketSegments.ftseg_AircraftColumn) = value
            End Set
        End Property

        Public Property ftseg_FlightNo() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicketSegments.ftseg_FlightNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicketSegments.ftseg_FlightNoColumn) = value
            End Set
        End Property

        Public Property ftseg_Baggage() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicketSegments.ftseg_BaggageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicketSegments.ftseg_BaggageColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The code columns are stored alongside the id columns; changing an airport id does not
        ''' update these codes, and the reverse holds too.
        ''' </summary>
        Public Property departureairport_Code() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicketSegments.departureairport_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicketSegments.departureairport_CodeColumn) = value
            End Set
        End Property

        Public Property arrivalairport_Code() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicketSegments.arrivalairport_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicketSegments.arrivalairport_CodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests the ticket-id column for DBNull; because it is Integer-typed, this is the only way
        ''' to tell "no ticket id" from a real value before reading.
        ''' </summary>
        Public Function Isftseg_ft_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketSegments.ftseg_ft_UniIdColumn)
        End Function

        ''' <summary>
        ''' Clears the ticket id; with no relation in the set, no other table reacts to this.
        ''' </summary>
        Public Sub Setftseg_ft_UniIdNull()
            Me(Me.tableistFlightTicketSegments.ftseg_ft_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isftseg_NoOfSegmentNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketSegments.ftseg_NoOfSegmentColumn)
        End Function

        Public Sub Setftseg_NoOfSegmentNull()
            Me(Me.tableistFlightTicketSegments.ftseg_NoOfSegmentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isftseg_departureairport_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketSegments.ftseg_departureairport_UniIdColumn)
        End Function

        Public Sub Setftseg_departureairport_UniIdNull()
            Me(Me.tableistFlightTicketSegments.ftseg_departureairport_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isftseg_arrivalairport_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketSegments.ftseg_arrivalairport_UniIdColumn)
        End Function

        Public Sub Setftseg_arrivalairport_UniIdNull()
            Me(Me.tableistFlightTicketSegments.ftseg_arrivalairport_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isftseg_DepartureNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketSegments.ftseg_DepartureColumn)
        End Function

        Public Sub Setftseg_DepartureNull()
            Me(Me.tableistFlightTicketSegments.ftseg_DepartureColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isftseg_ArrivalNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketSegments.ftseg_ArrivalColumn)
        End Function

        Public Sub Setftseg_ArrivalNull()
            Me(Me.tableistFlightTicketSegments.ftseg_ArrivalColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns False on a new row, since ftseg_Class defaults to ""; it turns True only after
        ''' Setftseg_ClassNull.
        ''' </summary>
        Public Function Isftseg_ClassNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketSegments.ftseg_ClassColumn)
        End Function

        ''' <summary>
        ''' Clears ftseg_Class to DBNull, overriding the default empty string; the getter then
        ''' throws until a value is set again.
        ''' </summary>
        Public Sub Setftseg_ClassNull()
            Me(Me.tableistFlightTicketSegments.ftseg_ClassColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Test before reading ftseg_FlyTime, whose getter throws on DBNull.
        ''' </summary>
        Public Function Isftseg_FlyTimeNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketSegments.ftseg_FlyTimeColumn)
        End Function

        Public Sub Setftseg_FlyTimeNull()
            Me(Me.tableistFlightTicketSegments.ftseg_FlyTimeColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns False on new rows because of the "" default, as for ftseg_Class.
        ''' </summary>
        Public Function Isftseg_AirlineQUALARANull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketSegments.ftseg_AirlineQUALARAColumn)
        End Function

        Public Sub Setftseg_AirlineQUALARANull()
            Me(Me.tableistFlightTicketSegments.ftseg_AirlineQUALARAColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Test before reading ftseg_DepartureDate, since a Date cannot carry DBNull.
        ''' </summary>
        Public Function Isftseg_DepartureDateNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketSegments.ftseg_DepartureDateColumn)
        End Function

        Public Sub Setftseg_DepartureDateNull()
            Me(Me.tableistFlightTicketSegments.ftseg_DepartureDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isftseg_FareBaseNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketSegments.ftseg_FareBaseColumn)
        End Function

        Public Sub Setftseg_FareBaseNull()
            Me(Me.tableistFlightTicketSegments.ftseg_FareBaseColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isftseg_AircraftNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketSegments.ftseg_AircraftColumn)
        End Function

        Public Sub Setftseg_AircraftNull()
            Me(Me.tableistFlightTicketSegments.ftseg_AircraftColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isftseg_FlightNoNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketSegments.ftseg_FlightNoColumn)
        End Function

        Public Sub Setftseg_FlightNoNull()
            Me(Me.tableistFlightTicketSegments.ftseg_FlightNoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isftseg_BaggageNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketSegments.ftseg_BaggageColumn)
        End Function

        Public Sub Setftseg_BaggageNull()
            Me(Me.tableistFlightTicketSegments.ftseg_BaggageColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests the departure airport code for DBNull; an empty code string returns False.
        ''' </summary>
        Public Function Isdepartureairport_CodeNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketSegments.departureairport_CodeColumn)
        End Function

        Public Sub Setdepartureairport_CodeNull()
            Me(Me.tableistFlightTicketSegments.departureairport_CodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isarrivalairport_CodeNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketSegments.arrivalairport_CodeColumn)
        End Function

        Public Sub Setarrivalairport_CodeNull()
            ' Last segment helper; like the others, it raises the table's change events unless the
            ' row is inside an edit block or detached.
            Me(Me.tableistFlightTicketSegments.arrivalairport_CodeColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event payload for the typed segment events, holding the typed row and the DataRowAction
    ''' passed in by the table's OnRow overrides.
    ''' </summary>
    Public Class istFlightTicketSegmentsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istFlightTicketSegmentsRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action once; both properties only return them.
        ''' </summary>
        Public Sub New(ByVal row As istFlightTicketSegmentsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istFlightTicketSegmentsRow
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
    ''' Signature of the four typed tax events, raised by the tax table after the matching base
    ''' events.
    ''' </summary>
    Public Delegate Sub istFlightTicketTaxRowChangeEventHandler(ByVal sender As Object, ByVal e As istFlightTicketTaxRowChangeEvent)

    Partial Public Class istFlightTicketTaxDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Tax key column field: primary key, non-nullable, auto-incremented from -1 downward.
        ''' </summary>
        Private columnfttax_UniId As Global.System.Data.DataColumn
        Private columnfttax_ft_UniId As Global.System.Data.DataColumn
        ''' <summary>
        ''' Tax type column; defaults to "" on new rows.
        ''' </summary>
        Private columnfttax_Type As Global.System.Data.DataColumn
        ''' <summary>
        ''' Tax amount column, Decimal with a default of zero.
        ''' </summary>
        Private columnfttax_Amount As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the name the set's InitVars looks up, then builds the four columns and the key
        ''' inside an initialization block.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istFlightTicketTax"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property fttax_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfttax_UniId
            End Get
        End Property

        Public ReadOnly Property fttax_ft_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfttax_ft_UniId
            End Get
        End Property

        Public ReadOnly Property fttax_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfttax_Type
            End Get
        End Property

        Public ReadOnly Property fttax_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfttax_Amount
            End Get
        End Property

        ''' <summary>
        ''' Includes Deleted rows not yet accepted; hidden from property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer; valid indexes are 0 to Count - 1.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istFlightTicketTaxRow
            Get
                Return CType(Me.Rows(index),istFlightTicketTaxRow)
            End Get
        End Property

        Public Event istFlightTicketTaxRowChanging As istFlightTicketTaxRowChangeEventHandler
        Public Event istFlightTicketTaxRowChanged As istFlightTicketTaxRowChangeEventHandler
        Public Event istFlightTicketTaxRowDeleting As istFlightTicketTaxRowChangeEventHandler
        Public Event istFlightTicketTaxRowDeleted As istFlightTicketTaxRowChangeEventHandler

        ''' <summary>
        ''' Adds a row built with NewistFlightTicketTaxRow; its key is already set, so only a key
        ''' clash or a foreign row makes the add fail.
        ''' </summary>
        Public Overloads Sub AddistFlightTicketTaxRow(ByVal row As istFlightTicketTaxRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and adds a tax row with a generated key. For example, the first call on an empty
        ''' table with ticket id 7, type "X" and amount 12.5 returns a row whose fttax_UniId is -1;
        ''' the next call returns -2.
        ''' </summary>
        Public Overloads Function AddistFlightTicketTaxRow(ByVal fttax_ft_UniId As Integer, ByVal fttax_Type As String, ByVal fttax_Amount As Decimal) As istFlightTicketTaxRow
            Dim rowistFlightTicketTaxRow As istFlightTicketTaxRow = CType(Me.NewRow,istFlightTicketTaxRow)
            ' Four entries for four columns: Nothing at position 0 keeps the generated key, then
            ' ticket id, type and amount in column order.
            Dim columnValuesArray() As Object = New Object() {Nothing, fttax_ft_UniId, fttax_Type, fttax_Amount}
            rowistFlightTicketTaxRow.ItemArray = columnValuesArray
            ' Adding raises RowChanging and RowChanged with DataRowAction.Add and enforces the
            ' key's uniqueness.
            Me.Rows.Add(rowistFlightTicketTaxRow)
            Return rowistFlightTicketTaxRow
        End Function

        ''' <summary>
        ''' Key lookup made possible by the primary-key constraint in InitClass; returns Nothing
        ''' when no row has that key.
        ''' </summary>
        Public Function FindByfttax_UniId(ByVal fttax_UniId As Integer) As istFlightTicketTaxRow
            Return CType(Me.Rows.Find(New Object() {fttax_UniId}),istFlightTicketTaxRow)
        End Function

        ''' <summary>
        ''' Enumerates the rows, including Deleted ones; each can be cast to istFlightTicketTaxRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only clone; InitVars then points the four column fields at the clone's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istFlightTicketTaxDataTable = CType(MyBase.Clone,istFlightTicketTaxDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone and Copy create this derived type, so the CType in Clone succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istFlightTicketTaxDataTable
        End Function

        ''' <summary>
        ''' Re-reads the four column fields by name; the names must match those used in InitClass.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnfttax_UniId = MyBase.Columns("fttax_UniId")
            Me.columnfttax_ft_UniId = MyBase.Columns("fttax_ft_UniId")
            Me.columnfttax_Type = MyBase.Columns("fttax_Type")
            Me.columnfttax_Amount = MyBase.Columns("fttax_Amount")
        End Sub

        ''' <summary>
        ''' Creates four columns in the order the add overload's array follows, sets the two
        ''' defaults, then declares the key.
        ''' </summary>
        Private Sub InitClass()
            Me.columnfttax_UniId = New Global.System.Data.DataColumn("fttax_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfttax_UniId)
            Me.columnfttax_ft_UniId = New Global.System.Data.DataColumn("fttax_ft_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfttax_ft_UniId)
            Me.columnfttax_Type = New Global.System.Data.DataColumn("fttax_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfttax_Type)
            ' Default "": a new tax row has an empty type, so fttax_Type reads without an
            ' exception and Isfttax_TypeNull returns False.
            Me.columnfttax_Type.DefaultValue = ""
            Me.columnfttax_Amount = New Global.System.Data.DataColumn("fttax_Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfttax_Amount)
            ' Default 0D: a new row's amount is zero rather than DBNull, so summing fttax_Amount
            ' over rows built with NewistFlightTicketTaxRow needs no null check, unless code nulls
            ' it explicitly.
            Me.columnfttax_Amount.DefaultValue = 0D
            ' Declares fttax_UniId as primary key; FindByfttax_UniId and Rows.Find depend on it.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnfttax_UniId}, true))
            Me.columnfttax_UniId.AutoIncrement = true
            ' Seed and step of -1 produce keys -1, -2, -3 for successive new rows.
            Me.columnfttax_UniId.AutoIncrementSeed = -1
            Me.columnfttax_UniId.AutoIncrementStep = -1
            ' The key cannot be DBNull, so the row class offers no null helpers for it.
            Me.columnfttax_UniId.AllowDBNull = false
            Me.columnfttax_UniId.Unique = true
        End Sub

        ''' <summary>
        ''' Returns a detached row with key, "" type and zero amount; it joins the table only when
        ''' added.
        ''' </summary>
        Public Function NewistFlightTicketTaxRow() As istFlightTicketTaxRow
            Return CType(Me.NewRow,istFlightTicketTaxRow)
        End Function

        ''' <summary>
        ''' Ensures every tax row is typed, which makes the casts in the indexer and events valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istFlightTicketTaxRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istFlightTicketTaxRow)
        End Function

        ''' <summary>
        ''' The base event runs first, then the typed one. The Action lets handlers tell an Add from
        ''' a Change, a Commit or a Rollback.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istFlightTicketTaxRowChanged(Me, New istFlightTicketTaxRowChangeEvent(CType(e.Row,istFlightTicketTaxRow), e.Action))
        End Sub

        ''' <summary>
        ''' An exception from any handler here cancels the pending change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istFlightTicketTaxRowChanging(Me, New istFlightTicketTaxRowChangeEvent(CType(e.Row,istFlightTicketTaxRow), e.Action))
        End Sub

        ''' <summary>
        ''' After deletion, only the Original version of the row's values can be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istFlightTicketTaxRowDeleted(Me, New istFlightTicketTaxRowChangeEvent(CType(e.Row,istFlightTicketTaxRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion, while current values are still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istFlightTicketTaxRowDeleting(Me, New istFlightTicketTaxRowChangeEvent(CType(e.Row,istFlightTicketTaxRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright instead of marking it Deleted, so no pending delete remains for
        ''' a later update.
        ''' </summary>
        Public Sub RemoveistFlightTicketTaxRow(ByVal row As istFlightTicketTaxRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istFlightTicketTaxRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning tax table, captured at construction and used by every accessor.
        ''' </summary>
        Private tableistFlightTicketTax As istFlightTicketTaxDataTable

        ''' <summary>
        ''' Created only through the tax table's NewRow; the builder ties the row to that table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistFlightTicketTax = CType(Me.Table,istFlightTicketTaxDataTable)
        End Sub

        ''' <summary>
        ''' No DBNull guard, because the key is non-nullable and generated by NewRow.
        ''' </summary>
        Public Property fttax_UniId() As Integer
            Get
                Return CType(Me(Me.tableistFlightTicketTax.fttax_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistFlightTicketTax.fttax_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Ticket id of the tax entry; DBNull on a new row, so reading before assignment throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property fttax_ft_UniId() As Integer
            Get
                ' CType on DBNull raises InvalidCastException, which the Catch rewraps with the
                ' original as inner exception.
                Try
                    Return CType(Me(Me.tableistFlightTicketTax.fttax_ft_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistFlightTicketTax.fttax_ft_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns "" on a new row because of the column default.
        ''' </summary>
        Public Property fttax_Type() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicketTax.fttax_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicketTax.fttax_TypeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns 0 on a new row because of the default; throws only after Setfttax_AmountNull.
        ''' </summary>
        Public Property fttax_Amount() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicketTax.fttax_AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Stores the Decimal exactly; no rounding happens here.
                Me(Me.tableistFlightTicketTax.fttax_AmountColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests the tax row's ticket id; True on every new tax row until a value is assigned.
        ''' </summary>
        Public Function Isfttax_ft_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketTax.fttax_ft_UniIdColumn)
        End Function

        Public Sub Setfttax_ft_UniIdNull()
            Me(Me.tableistFlightTicketTax.fttax_ft_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns False on new rows, since fttax_Type defaults to "".
        ''' </summary>
        Public Function Isfttax_TypeNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketTax.fttax_TypeColumn)
        End Function

        Public Sub Setfttax_TypeNull()
            Me(Me.tableistFlightTicketTax.fttax_TypeColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns False on new rows, since fttax_Amount defaults to zero.
        ''' </summary>
        Public Function Isfttax_AmountNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketTax.fttax_AmountColumn)
        End Function

        ''' <summary>
        ''' Replaces the amount with DBNull, so a later sum over amounts must skip this row or test
        ''' it first.
        ''' </summary>
        Public Sub Setfttax_AmountNull()
            Me(Me.tableistFlightTicketTax.fttax_AmountColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Payload for typed tax events: the typed row and the action from the base table.
    ''' </summary>
    Public Class istFlightTicketTaxRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istFlightTicketTaxRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action once for the read-only properties.
        ''' </summary>
        Public Sub New(ByVal row As istFlightTicketTaxRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istFlightTicketTaxRow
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
    ''' Signature of the four typed payment events raised by the payment table.
    ''' </summary>
    Public Delegate Sub istFlightTicketPaymentRowChangeEventHandler(ByVal sender As Object, ByVal e As istFlightTicketPaymentRowChangeEvent)

    Partial Public Class istFlightTicketPaymentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Payment key column: primary key, non-nullable, auto-incremented from -1 downward.
        ''' </summary>
        Private columnftpay_UniId As Global.System.Data.DataColumn
        Private columnftpay_ft_UniId As Global.System.Data.DataColumn
        Private columnftpay_paymode_UniId As Global.System.Data.DataColumn
        Private columnftpay_PaymentCode As Global.System.Data.DataColumn
        ''' <summary>
        ''' Amount column, Decimal with no default, so it is DBNull on a new row.
        ''' </summary>
        Private columnftpay_Amount As Global.System.Data.DataColumn
        Private columnftpay_CreditCardType As Global.System.Data.DataColumn
        Private columnftpay_CreditCardNumber As Global.System.Data.DataColumn
        ''' <summary>
        ''' The expiry column is typed Date; it cannot hold a partial value such as a month alone,
        ''' only a full date or DBNull.
        ''' </summary>
        Private columnftpay_CreditCardExpiry As Global.System.Data.DataColumn
        Private columnftpay_CreditCardApproval As Global.System.Data.DataColumn
        ''' <summary>
        ''' A column of this table, filled by whoever loads it; it is not looked up from
        ''' istPaymentMode.
        ''' </summary>
        Private columnpaymode_NameHun As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name used by the set's InitVars, then builds ten columns and the key.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istFlightTicketPayment"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property ftpay_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftpay_UniId
            End Get
        End Property

        Public ReadOnly Property ftpay_ft_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftpay_ft_UniId
            End Get
        End Property

        Public ReadOnly Property ftpay_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftpay_paymode_UniId
            End Get
        End Property

        Public ReadOnly Property ftpay_PaymentCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftpay_PaymentCode
            End Get
        End Property

        Public ReadOnly Property ftpay_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftpay_Amount
            End Get
        End Property

        Public ReadOnly Property ftpay_CreditCardTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftpay_CreditCardType
            End Get
        End Property

        Public ReadOnly Property ftpay_CreditCardNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftpay_CreditCardNumber
            End Get
        End Property

        Public ReadOnly Property ftpay_CreditCardExpiryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftpay_CreditCardExpiry
            End Get
        End Property

        Public ReadOnly Property ftpay_CreditCardApprovalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftpay_CreditCardApproval
            End Get
        End Property

        Public ReadOnly Property paymode_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_NameHun
            End Get
        End Property

        ''' <summary>
        ''' Counts all rows including those marked Deleted; hidden from property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over the payment rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istFlightTicketPaymentRow
            Get
                Return CType(Me.Rows(index),istFlightTicketPaymentRow)
            End Get
        End Property

        Public Event istFlightTicketPaymentRowChanging As istFlightTicketPaymentRowChangeEventHandler
        Public Event istFlightTicketPaymentRowChanged As istFlightTicketPaymentRowChangeEventHandler
        Public Event istFlightTicketPaymentRowDeleting As istFlightTicketPaymentRowChangeEventHandler
        Public Event istFlightTicketPaymentRowDeleted As istFlightTicketPaymentRowChangeEventHandler

        ''' <summary>
        ''' Adds a prebuilt payment row whose key was set by NewRow.
        ''' </summary>
        Public Overloads Sub AddistFlightTicketPaymentRow(ByVal row As istFlightTicketPaymentRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and adds a payment row in one call. Every non-key column receives a value, and
        ''' the Integer, Decimal and Date arguments cannot be DBNull, so rows needing null columns
        ''' must be built with NewistFlightTicketPaymentRow. On an empty table the first call yields
        ''' ftpay_UniId -1.
        ''' </summary>
        Public Overloads Function AddistFlightTicketPaymentRow(ByVal ftpay_ft_UniId As Integer, ByVal ftpay_paymode_UniId As Integer, ByVal ftpay_PaymentCode As String, ByVal ftpay_Amount As Decimal, ByVal ftpay_CreditCardType As String, ByVal ftpay_CreditCardNumber As String, ByVal ftpay_CreditCardExpiry As Date, ByVal ftpay_CreditCardApproval As String, ByVal paymode_NameHun As String) As istFlightTicketPaymentRow
            Dim rowistFlightTicketPaymentRow As istFlightTicketPaymentRow = CType(Me.NewRow,istFlightTicketPaymentRow)
            ' Ten entries for ten columns, with Nothing at position 0 so the generated key is
            ' kept; the rest follow the InitClass column order.
            Dim columnValuesArray() As Object = New Object() {Nothing, ftpay_ft_UniId, ftpay_paymode_UniId, ftpay_PaymentCode, ftpay_Amount, ftpay_CreditCardType, ftpay_CreditCardNumber, ftpay_CreditCardExpiry, ftpay_CreditCardApproval, paymode_NameHun}
            rowistFlightTicketPaymentRow.ItemArray = columnValuesArray
            ' Adding checks the key and raises the Add events.
            Me.Rows.Add(rowistFlightTicketPaymentRow)
            Return rowistFlightTicketPaymentRow
        End Function

        ''' <summary>
        ''' Key lookup on ftpay_UniId; returns Nothing when no row has that key.
        ''' </summary>
        Public Function FindByftpay_UniId(ByVal ftpay_UniId As Integer) As istFlightTicketPaymentRow
            Return CType(Me.Rows.Find(New Object() {ftpay_UniId}),istFlightTicketPaymentRow)
        End Function

        ''' <summary>
        ''' Enumerates the payment rows, including Deleted ones.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only clone with rebound column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istFlightTicketPaymentDataTable = CType(MyBase.Clone,istFlightTicketPaymentDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base create this derived type when cloning or copying.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istFlightTicketPaymentDataTable
        End Function

        ''' <summary>
        ''' Re-reads the ten column fields by name after a clone.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnftpay_UniId = MyBase.Columns("ftpay_UniId")
            Me.columnftpay_ft_UniId = MyBase.Columns("ftpay_ft_UniId")
            Me.columnftpay_paymode_UniId = MyBase.Columns("ftpay_paymode_UniId")
            Me.columnftpay_PaymentCode = MyBase.Columns("ftpay_PaymentCode")
            Me.columnftpay_Amount = MyBase.Columns("ftpay_Amount")
            Me.columnftpay_CreditCardType = MyBase.Columns("ftpay_CreditCardType")
            Me.columnftpay_CreditCardNumber = MyBase.Columns("ftpay_CreditCardNumber")
            Me.columnftpay_CreditCardExpiry = MyBase.Columns("ftpay_CreditCardExpiry")
            Me.columnftpay_CreditCardApproval = MyBase.Columns("ftpay_CreditCardApproval")
            Me.columnpaymode_NameHun = MyBase.Columns("paymode_NameHun")
        End Sub

        ''' <summary>
        ''' Creates ten columns with no defaults, so every non-key value of a new payment row starts
        ''' as DBNull, then declares the key.
        ''' </summary>
        Private Sub InitClass()
            Me.columnftpay_UniId = New Global.System.Data.DataColumn("ftpay_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftpay_UniId)
            Me.columnftpay_ft_UniId = New Global.System.Data.DataColumn("ftpay_ft_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftpay_ft_UniId)
            Me.columnftpay_paymode_UniId = New Global.System.Data.DataColumn("ftpay_paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftpay_paymode_UniId)
            Me.columnftpay_PaymentCode = New Global.System.Data.DataColumn("ftpay_PaymentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftpay_PaymentCode)
            Me.columnftpay_Amount = New Global.System.Data.DataColumn("ftpay_Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftpay_Amount)
            Me.columnftpay_CreditCardType = New Global.System.Data.DataColumn("ftpay_CreditCardType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftpay_CreditCardType)
            Me.columnftpay_CreditCardNumber = New Global.System.Data.DataColumn("ftpay_CreditCardNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftpay_CreditCardNumber)
            Me.columnftpay_CreditCardExpiry = New Global.System.Data.DataColumn("ftpay_CreditCardExpiry", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftpay_CreditCardExpiry)
            Me.columnftpay_CreditCardApproval = New Global.System.Data.DataColumn("ftpay_CreditCardApproval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftpay_CreditCardApproval)
            Me.columnpaymode_NameHun = New Global.System.Data.DataColumn("paymode_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameHun)
            ' Primary key on ftpay_UniId; FindByftpay_UniId relies on it.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnftpay_UniId}, true))
            Me.columnftpay_UniId.AutoIncrement = true
            ' Seed and step of -1 give successive new payment rows the keys -1, -2, -3.
            Me.columnftpay_UniId.AutoIncrementSeed = -1
            Me.columnftpay_UniId.AutoIncrementStep = -1
            ' The key cannot be DBNull, so no null helpers exist for it.
            Me.columnftpay_UniId.AllowDBNull = false
            Me.columnftpay_UniId.Unique = true
        End Sub

        ''' <summary>
        ''' Returns a detached payment row with only its key set; all other columns are DBNull until
        ''' assigned.
        ''' </summary>
        Public Function NewistFlightTicketPaymentRow() As istFlightTicketPaymentRow
            Return CType(Me.NewRow,istFlightTicketPaymentRow)
        End Function

        ''' <summary>
        ''' Ensures every payment row is typed, so the casts elsewhere in this table are valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istFlightTicketPaymentRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istFlightTicketPaymentRow)
        End Function

        ''' <summary>
        ''' Base RowChanged handlers run before the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istFlightTicketPaymentRowChanged(Me, New istFlightTicketPaymentRowChangeEvent(CType(e.Row,istFlightTicketPaymentRow), e.Action))
        End Sub

        ''' <summary>
        ''' Any handler exception here cancels the change before it is applied.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istFlightTicketPaymentRowChanging(Me, New istFlightTicketPaymentRowChangeEvent(CType(e.Row,istFlightTicketPaymentRow), e.Action))
        End Sub

        ''' <summary>
        ''' After deletion only the Original version is readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istFlightTicketPaymentRowDeleted(Me, New istFlightTicketPaymentRowChangeEvent(CType(e.Row,istFlightTicketPaymentRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion, while values are still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istFlightTicketPaymentRowDeleting(Me, New istFlightTicketPaymentRowChangeEvent(CType(e.Row,istFlightTicketPaymentRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright; use row.Delete when the removal must be seen by a later
        ''' database update.
        ''' </summary>
        Public Sub RemoveistFlightTicketPaymentRow(ByVal row As istFlightTicketPaymentRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istFlightTicketPaymentRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning payment table captured at construction.
        ''' </summary>
        Private tableistFlightTicketPayment As istFlightTicketPaymentDataTable

        ''' <summary>
        ''' Created only through the payment table's NewRow.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistFlightTicketPayment = CType(Me.Table,istFlightTicketPaymentDataTable)
        End Sub

        ''' <summary>
        ''' No DBNull guard, as the key is always generated and non-nullable.
        ''' </summary>
        Public Property ftpay_UniId() As Integer
            Get
                Return CType(Me(Me.tableistFlightTicketPayment.ftpay_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistFlightTicketPayment.ftpay_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Ticket id of this payment; reading it on a new row throws StrongTypingException, since
        ''' it starts as DBNull.
        ''' </summary>
        Public Property ftpay_ft_UniId() As Integer
            Get
                ' The Try turns the InvalidCastException from converting DBNull into
                ' StrongTypingException, keeping the original as inner exception.
                Try
                    Return CType(Me(Me.tableistFlightTicketPayment.ftpay_ft_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistFlightTicketPayment.ftpay_ft_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Payment-mode id stored on the payment row; nothing here checks it against
        ''' istPaymentMode.
        ''' </summary>
        Public Property ftpay_paymode_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicketPayment.ftpay_paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistFlightTicketPayment.ftpay_paymode_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Payment code string; DBNull until assigned.
        ''' </summary>
        Public Property ftpay_PaymentCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicketPayment.ftpay_PaymentCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicketPayment.ftpay_PaymentCodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Amount accessor. Unlike fttax_Amount there is no zero default, so a new payment row
        ''' throws here until an amount is set.
        ''' </summary>
        Public Property ftpay_Amount() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicketPayment.ftpay_AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistFlightTicketPayment.ftpay_AmountColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Card type string; DBNull until assigned.
        ''' </summary>
        Public Property ftpay_CreditCardType() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicketPayment.ftpay_CreditCardTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicketPayment.ftpay_CreditCardTypeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Card number is stored as a String, so leading zeros and separators are kept exactly as
        ''' given.
        ''' </summary>
        Public Property ftpay_CreditCardNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicketPayment.ftpay_CreditCardNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicketPayment.ftpay_CreditCardNumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Expiry Date accessor; throws on DBNull rather than returning a placeholder date.
        ''' </summary>
        Public Property ftpay_CreditCardExpiry() As Date
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicketPayment.ftpay_CreditCardExpiryColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableistFlightTicketPayment.ftpay_CreditCardExpiryColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Approval string; DBNull until assigned.
        ''' </summary>
        Public Property ftpay_CreditCardApproval() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicketPayment.ftpay_CreditCardApprovalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicketPayment.ftpay_CreditCardApprovalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Name string held on the payment row itself; changing the payment-mode id does not update
        ''' it.
        ''' </summary>
        Public Property paymode_NameHun() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicketPayment.paymode_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicketPayment.paymode_NameHunColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests the payment's ticket id for DBNull; True on every new payment row.
        ''' </summary>
        Public Function Isftpay_ft_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketPayment.ftpay_ft_UniIdColumn)
        End Function

        Public Sub Setftpay_ft_UniIdNull()
            Me(Me.tableistFlightTicketPayment.ftpay_ft_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isftpay_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketPayment.ftpay_paymode_UniIdColumn)
        End Function

        Public Sub Setftpay_paymode_UniIdNull()
            Me(Me.tableistFlightTicketPayment.ftpay_paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isftpay_PaymentCodeNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketPayment.ftpay_PaymentCodeColumn)
        End Function

        Public Sub Setftpay_PaymentCodeNull()
            Me(Me.tableistFlightTicketPayment.ftpay_PaymentCodeColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Test this before reading ftpay_Amount, which has no default and throws on DBNull.
        ''' </summary>
        Public Function Isftpay_AmountNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketPayment.ftpay_AmountColumn)
        End Function

        Public Sub Setftpay_AmountNull()
            Me(Me.tableistFlightTicketPayment.ftpay_AmountColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isftpay_CreditCardTypeNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketPayment.ftpay_CreditCardTypeColumn)
        End Function

        Public Sub Setftpay_CreditCardTypeNull()
            Me(Me.tableistFlightTicketPayment.ftpay_CreditCardTypeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isftpay_CreditCardNumberNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketPayment.ftpay_CreditCardNumberColumn)
        End Function

        Public Sub Setftpay_CreditCardNumberNull()
            Me(Me.tableistFlightTicketPayment.ftpay_CreditCardNumberColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Test this before reading the expiry date.
        ''' </summary>
        Public Function Isftpay_CreditCardExpiryNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketPayment.ftpay_CreditCardExpiryColumn)
        End Function

        Public Sub Setftpay_CreditCardExpiryNull()
            Me(Me.tableistFlightTicketPayment.ftpay_CreditCardExpiryColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isftpay_CreditCardApprovalNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketPayment.ftpay_CreditCardApprovalColumn)
        End Function

        Public Sub Setftpay_CreditCardApprovalNull()
            Me(Me.tableistFlightTicketPayment.ftpay_CreditCardApprovalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispaymode_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicketPayment.paymode_NameHunColumn)
        End Function

        ''' <summary>
        ''' Clears the stored name; the payment-mode id column is unaffected.
        ''' </summary>
        Public Sub Setpaymode_NameHunNull()
            Me(Me.tableistFlightTicketPayment.paymode_NameHunColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Payload for typed payment events: the typed row and the DataRowAction.
    ''' </summary>
    Public Class istFlightTicketPaymentRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istFlightTicketPaymentRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action once for the read-only properties.
        ''' </summary>
        Public Sub New(ByVal row As istFlightTicketPaymentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istFlightTicketPaymentRow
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
    ''' Signature of the four typed airline events.
    ''' </summary>
    Public Delegate Sub istAirlineRowChangeEventHandler(ByVal sender As Object, ByVal e As istAirlineRowChangeEvent)

    Partial Public Class istAirlineDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Airline id column: a plain nullable Integer with no key, uniqueness or auto-increment,
        ''' so duplicates are accepted.
        ''' </summary>
        Private columnairline_UniId As Global.System.Data.DataColumn
        Private columnairline_Name As Global.System.Data.DataColumn
        Private columnairline_BSPCode As Global.System.Data.DataColumn
        Private columnairline_QUALARACode As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name the set's InitVars uses, then builds four columns without any
        ''' constraint.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istAirline"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property airline_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_UniId
            End Get
        End Property

        Public ReadOnly Property airline_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_Name
            End Get
        End Property

        Public ReadOnly Property airline_BSPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_BSPCode
            End Get
        End Property

        Public ReadOnly Property airline_QUALARACodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_QUALARACode
            End Get
        End Property

        ''' <summary>
        ''' Row count including Deleted rows not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over airline rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istAirlineRow
            Get
                Return CType(Me.Rows(index),istAirlineRow)
            End Get
        End Property

        Public Event istAirlineRowChanging As istAirlineRowChangeEventHandler
        Public Event istAirlineRowChanged As istAirlineRowChangeEventHandler
        Public Event istAirlineRowDeleting As istAirlineRowChangeEventHandler
        Public Event istAirlineRowDeleted As istAirlineRowChangeEventHandler

        ''' <summary>
        ''' Adds a prebuilt airline row; with no constraints on this table, only a row from another
        ''' table or one added twice is rejected.
        ''' </summary>
        Public Overloads Sub AddistAirlineRow(ByVal row As istAirlineRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and adds an airline row with a caller-supplied id. Nothing checks the id, so
        ''' calling this twice with id 3 leaves two rows with airline_UniId 3.
        ''' </summary>
        Public Overloads Function AddistAirlineRow(ByVal airline_UniId As Integer, ByVal airline_Name As String, ByVal airline_BSPCode As String, ByVal airline_QUALARACode As String) As istAirlineRow
            Dim rowistAirlineRow As istAirlineRow = CType(Me.NewRow,istAirlineRow)
            ' No Nothing placeholder here: with no auto-increment column, all four positions take
            ' the arguments in column order.
            Dim columnValuesArray() As Object = New Object() {airline_UniId, airline_Name, airline_BSPCode, airline_QUALARACode}
            rowistAirlineRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistAirlineRow)
            Return rowistAirlineRow
        End Function

        ''' <summary>
        ''' Enumerates the airline rows, including Deleted ones.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only clone with rebound column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAirlineDataTable = CType(MyBase.Clone,istAirlineDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone and Copy create this derived type.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAirlineDataTable
        End Function

        ''' <summary>
        ''' Re-reads the four column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnairline_UniId = MyBase.Columns("airline_UniId")
            Me.columnairline_Name = MyBase.Columns("airline_Name")
            Me.columnairline_BSPCode = MyBase.Columns("airline_BSPCode")
            Me.columnairline_QUALARACode = MyBase.Columns("airline_QUALARACode")
        End Sub

        ''' <summary>
        ''' Four columns and nothing else: no defaults, key or constraint, so every value of a new
        ''' row is DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnairline_UniId = New Global.System.Data.DataColumn("airline_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_UniId)
            Me.columnairline_Name = New Global.System.Data.DataColumn("airline_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_Name)
            Me.columnairline_BSPCode = New Global.System.Data.DataColumn("airline_BSPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_BSPCode)
            Me.columnairline_QUALARACode = New Global.System.Data.DataColumn("airline_QUALARACode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_QUALARACode)
        End Sub

        ''' <summary>
        ''' Returns a detached airline row whose columns are all DBNull.
        ''' </summary>
        Public Function NewistAirlineRow() As istAirlineRow
            Return CType(Me.NewRow,istAirlineRow)
        End Function

        ''' <summary>
        ''' Ensures every airline row is typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAirlineRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAirlineRow)
        End Function

        ''' <summary>
        ''' The base event runs before the typed one; the Action tells handlers what happened to the
        ''' row.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istAirlineRowChanged(Me, New istAirlineRowChangeEvent(CType(e.Row,istAirlineRow), e.Action))
        End Sub

        ''' <summary>
        ''' A handler exception here cancels the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istAirlineRowChanging(Me, New istAirlineRowChangeEvent(CType(e.Row,istAirlineRow), e.Action))
        End Sub

        ''' <summary>
        ''' Only the Original version of a deleted row is readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istAirlineRowDeleted(Me, New istAirlineRowChangeEvent(CType(e.Row,istAirlineRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istAirlineRowDeleting(Me, New istAirlineRowChangeEvent(CType(e.Row,istAirlineRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright, without leaving a pending delete.
        ''' </summary>
        Public Sub RemoveistAirlineRow(ByVal row As istAirlineRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istAirlineRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning airline table captured at construction.
        ''' </summary>
        Private tableistAirline As istAirlineDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAirline = CType(Me.Table,istAirlineDataTable)
        End Sub

        ''' <summary>
        ''' The id column is nullable here, unlike the generated keys of the ticket-related tables,
        ''' so even the id getter wraps DBNull in StrongTypingException.
        ''' </summary>
        Public Property airline_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistAirline.airline_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistAirline.airline_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Name accessor; DBNull until assigned.
        ''' </summary>
        Public Property airline_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistAirline.airline_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistAirline.airline_NameColumn) = value
            End Set
        End Property

        Public Property airline_BSPCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistAirline.airline_BSPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistAirline.airline_BSPCodeColumn) = value
            End Set
        End Property

        Public Property airline_QUALARACode() As String
            Get
                Try
                    Return CType(Me(Me.tableistAirline.airline_QUALARACodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistAirline.airline_QUALARACodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests the airline id, which can legitimately be DBNull in this table.
        ''' </summary>
        Public Function Isairline_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAirline.airline_UniIdColumn)
        End Function

        Public Sub Setairline_UniIdNull()
            Me(Me.tableistAirline.airline_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isairline_NameNull() As Boolean
            Return Me.IsNull(Me.tableistAirline.airline_NameColumn)
        End Function

        Public Sub Setairline_NameNull()
            Me(Me.tableistAirline.airline_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isairline_BSPCodeNull() As Boolean
            Return Me.IsNull(Me.tableistAirline.airline_BSPCodeColumn)
        End Function

        Public Sub Setairline_BSPCodeNull()
            Me(Me.tableistAirline.airline_BSPCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isairline_QUALARACodeNull() As Boolean
            Return Me.IsNull(Me.tableistAirline.airline_QUALARACodeColumn)
        End Function

        Public Sub Setairline_QUALARACodeNull()
            Me(Me.tableistAirline.airline_QUALARACodeColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Payload for typed airline events.
    ''' </summary>
    Public Class istAirlineRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istAirlineRow
        Private eventAction As Global.System.Data.DataRowAction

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

    ''' <summary>
    ''' Signature of the four typed airport events.
    ''' </summary>
    Public Delegate Sub istAirportRowChangeEventHandler(ByVal sender As Object, ByVal e As istAirportRowChangeEvent)

    Partial Public Class istAirportDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Airport id column; no key, so Rows.Find cannot be used on this table.
        ''' </summary>
        Private columnairport_UniId As Global.System.Data.DataColumn
        Private columnairport_Name As Global.System.Data.DataColumn
        Private columnairport_Code As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name and builds three unconstrained columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istAirport"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property airport_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairport_UniId
            End Get
        End Property

        Public ReadOnly Property airport_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairport_Name
            End Get
        End Property

        Public ReadOnly Property airport_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairport_Code
            End Get
        End Property

        ''' <summary>
        ''' Row count including Deleted rows.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over airport rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istAirportRow
            Get
                Return CType(Me.Rows(index),istAirportRow)
            End Get
        End Property

        Public Event istAirportRowChanging As istAirportRowChangeEventHandler
        Public Event istAirportRowChanged As istAirportRowChangeEventHandler
        Public Event istAirportRowDeleting As istAirportRowChangeEventHandler
        Public Event istAirportRowDeleted As istAirportRowChangeEventHandler

        ''' <summary>
        ''' Adds a prebuilt airport row.
        ''' </summary>
        Public Overloads Sub AddistAirportRow(ByVal row As istAirportRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and adds an airport row with caller-supplied id, name and code; duplicate ids or
        ''' codes are accepted.
        ''' </summary>
        Public Overloads Function AddistAirportRow(ByVal airport_UniId As Integer, ByVal airport_Name As String, ByVal airport_Code As String) As istAirportRow
            Dim rowistAirportRow As istAirportRow = CType(Me.NewRow,istAirportRow)
            ' Three values in column order: id, name, code.
            Dim columnValuesArray() As Object = New Object() {airport_UniId, airport_Name, airport_Code}
            rowistAirportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistAirportRow)
            Return rowistAirportRow
        End Function

        ''' <summary>
        ''' Enumerates airport rows, including Deleted ones.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only clone with rebound column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAirportDataTable = CType(MyBase.Clone,istAirportDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base create this derived type.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAirportDataTable
        End Function

        ''' <summary>
        ''' Re-reads the three column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnairport_UniId = MyBase.Columns("airport_UniId")
            Me.columnairport_Name = MyBase.Columns("airport_Name")
            Me.columnairport_Code = MyBase.Columns("airport_Code")
        End Sub

        ''' <summary>
        ''' Three columns without defaults or constraints.
        ''' </summary>
        Private Sub InitClass()
            Me.columnairport_UniId = New Global.System.Data.DataColumn("airport_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairport_UniId)
            Me.columnairport_Name = New Global.System.Data.DataColumn("airport_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairport_Name)
            Me.columnairport_Code = New Global.System.Data.DataColumn("airport_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairport_Code)
        End Sub

        ''' <summary>
        ''' Returns a detached airport row with all columns DBNull.
        ''' </summary>
        Public Function NewistAirportRow() As istAirportRow
            Return CType(Me.NewRow,istAirportRow)
        End Function

        ''' <summary>
        ''' Ensures every airport row is typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAirportRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAirportRow)
        End Function

        ''' <summary>
        ''' Base handlers run first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istAirportRowChanged(Me, New istAirportRowChangeEvent(CType(e.Row,istAirportRow), e.Action))
        End Sub

        ''' <summary>
        ''' A handler exception here cancels the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istAirportRowChanging(Me, New istAirportRowChangeEvent(CType(e.Row,istAirportRow), e.Action))
        End Sub

        ''' <summary>
        ''' After deletion only the Original version is readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istAirportRowDeleted(Me, New istAirportRowChangeEvent(CType(e.Row,istAirportRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istAirportRowDeleting(Me, New istAirportRowChangeEvent(CType(e.Row,istAirportRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright.
        ''' </summary>
        Public Sub RemoveistAirportRow(ByVal row As istAirportRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istAirportRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning airport table captured at construction.
        ''' </summary>
        Private tableistAirport As istAirportDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAirport = CType(Me.Table,istAirportDataTable)
        End Sub

        ''' <summary>
        ''' Nullable id; reading it while DBNull throws StrongTypingException.
        ''' </summary>
        Public Property airport_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistAirport.airport_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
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
            Set(ByVal value As String)
                Me(Me.tableistAirport.airport_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Code accessor; the segment table's airport code columns are not linked to it.
        ''' </summary>
        Public Property airport_Code() As String
            Get
                Try
                    Return CType(Me(Me.tableistAirport.airport_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistAirport.airport_CodeColumn) = value
            End Set
        End Property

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

        ''' <summary>
        ''' Tests the code column for DBNull; an empty code returns False.
        ''' </summary>
        Public Function Isairport_CodeNull() As Boolean
            Return Me.IsNull(Me.tableistAirport.airport_CodeColumn)
        End Function

        Public Sub Setairport_CodeNull()
            Me(Me.tableistAirport.airport_CodeColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Payload for typed airport events.
    ''' </summary>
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

    ''' <summary>
    ''' Signature of the four typed currency events.
    ''' </summary>
    Public Delegate Sub istCurrencyRowChangeEventHandler(ByVal sender As Object, ByVal e As istCurrencyRowChangeEvent)

    Partial Public Class istCurrencyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Currency id column; nullable, no key.
        ''' </summary>
        Private columncurr_UniId As Global.System.Data.DataColumn
        Private columncurr_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name and builds two unconstrained columns.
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

        ''' <summary>
        ''' Row count including Deleted rows.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over currency rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istCurrencyRow
            Get
                Return CType(Me.Rows(index),istCurrencyRow)
            End Get
        End Property

        Public Event istCurrencyRowChanging As istCurrencyRowChangeEventHandler
        Public Event istCurrencyRowChanged As istCurrencyRowChangeEventHandler
        Public Event istCurrencyRowDeleting As istCurrencyRowChangeEventHandler
        Public Event istCurrencyRowDeleted As istCurrencyRowChangeEventHandler

        ''' <summary>
        ''' Adds a prebuilt currency row.
        ''' </summary>
        Public Overloads Sub AddistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and adds a currency row; two positions, id then name, and nothing prevents a
        ''' repeated id.
        ''' </summary>
        Public Overloads Function AddistCurrencyRow(ByVal curr_UniId As Integer, ByVal curr_Name As String) As istCurrencyRow
            Dim rowistCurrencyRow As istCurrencyRow = CType(Me.NewRow,istCurrencyRow)
            Dim columnValuesArray() As Object = New Object() {curr_UniId, curr_Name}
            rowistCurrencyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistCurrencyRow)
            Return rowistCurrencyRow
        End Function

        ''' <summary>
        ''' Enumerates currency rows, including Deleted ones.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only clone with rebound column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCurrencyDataTable = CType(MyBase.Clone,istCurrencyDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base create this derived type.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCurrencyDataTable
        End Function

        ''' <summary>
        ''' Re-reads the two column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncurr_UniId = MyBase.Columns("curr_UniId")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
        End Sub

        ''' <summary>
        ''' Two columns without defaults or constraints.
        ''' </summary>
        Private Sub InitClass()
            Me.columncurr_UniId = New Global.System.Data.DataColumn("curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_UniId)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
        End Sub

        ''' <summary>
        ''' Returns a detached currency row with both columns DBNull.
        ''' </summary>
        Public Function NewistCurrencyRow() As istCurrencyRow
            Return CType(Me.NewRow,istCurrencyRow)
        End Function

        ''' <summary>
        ''' Ensures every currency row is typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCurrencyRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCurrencyRow)
        End Function

        ''' <summary>
        ''' Base handlers first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCurrencyRowChanged(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
        End Sub

        ''' <summary>
        ''' A handler exception cancels the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCurrencyRowChanging(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCurrencyRowDeleted(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCurrencyRowDeleting(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright.
        ''' </summary>
        Public Sub RemoveistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCurrencyRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning currency table captured at construction.
        ''' </summary>
        Private tableistCurrency As istCurrencyDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCurrency = CType(Me.Table,istCurrencyDataTable)
        End Sub

        ''' <summary>
        ''' Nullable id; the getter throws on DBNull.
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
        ''' Tests the currency id for DBNull.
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

        Public Sub Setcurr_NameNull()
            Me(Me.tableistCurrency.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Payload for typed currency events.
    ''' </summary>
    Public Class istCurrencyRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istCurrencyRow
        Private eventAction As Global.System.Data.DataRowAction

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

    ''' <summary>
    ''' Signature of the four typed payment-mode events.
    ''' </summary>
    Public Delegate Sub istPaymentModeRowChangeEventHandler(ByVal sender As Object, ByVal e As istPaymentModeRowChangeEvent)

    Partial Public Class istPaymentModeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Payment-mode id column; nullable and without a key.
        ''' </summary>
        Private columnpaymode_UniId As Global.System.Data.DataColumn
        Private columnpaymode_NameHun As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name and builds two unconstrained columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istPaymentMode"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_UniId
            End Get
        End Property

        Public ReadOnly Property paymode_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_NameHun
            End Get
        End Property

        ''' <summary>
        ''' Row count including Deleted rows.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over payment-mode rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istPaymentModeRow
            Get
                Return CType(Me.Rows(index),istPaymentModeRow)
            End Get
        End Property

        Public Event istPaymentModeRowChanging As istPaymentModeRowChangeEventHandler
        Public Event istPaymentModeRowChanged As istPaymentModeRowChangeEventHandler
        Public Event istPaymentModeRowDeleting As istPaymentModeRowChangeEventHandler
        Public Event istPaymentModeRowDeleted As istPaymentModeRowChangeEventHandler

        ''' <summary>
        ''' Adds a prebuilt payment-mode row.
        ''' </summary>
        Public Overloads Sub AddistPaymentModeRow(ByVal row As istPaymentModeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and adds a payment-mode row with caller-supplied id and name; duplicates are
        ''' accepted.
        ''' </summary>
        Public Overloads Function AddistPaymentModeRow(ByVal paymode_UniId As Integer, ByVal paymode_NameHun As String) As istPaymentModeRow
            Dim rowistPaymentModeRow As istPaymentModeRow = CType(Me.NewRow,istPaymentModeRow)
            Dim columnValuesArray() As Object = New Object() {paymode_UniId, paymode_NameHun}
            rowistPaymentModeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistPaymentModeRow)
            Return rowistPaymentModeRow
        End Function

        ''' <summary>
        ''' Enumerates payment-mode rows.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only clone with rebound column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istPaymentModeDataTable = CType(MyBase.Clone,istPaymentModeDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base create this derived type.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istPaymentModeDataTable
        End Function

        ''' <summary>
        ''' Re-reads both column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnpaymode_UniId = MyBase.Columns("paymode_UniId")
            Me.columnpaymode_NameHun = MyBase.Columns("paymode_NameHun")
        End Sub

        ''' <summary>
        ''' Two columns, no defaults or constraints.
        ''' </summary>
        Private Sub InitClass()
            Me.columnpaymode_UniId = New Global.System.Data.DataColumn("paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_UniId)
            Me.columnpaymode_NameHun = New Global.System.Data.DataColumn("paymode_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameHun)
        End Sub

        ''' <summary>
        ''' Returns a detached row with both columns DBNull.
        ''' </summary>
        Public Function NewistPaymentModeRow() As istPaymentModeRow
            Return CType(Me.NewRow,istPaymentModeRow)
        End Function

        ''' <summary>
        ''' Ensures every payment-mode row is typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istPaymentModeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istPaymentModeRow)
        End Function

        ''' <summary>
        ''' Base handlers first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istPaymentModeRowChanged(Me, New istPaymentModeRowChangeEvent(CType(e.Row,istPaymentModeRow), e.Action))
        End Sub

        ''' <summary>
        ''' A handler exception cancels the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istPaymentModeRowChanging(Me, New istPaymentModeRowChangeEvent(CType(e.Row,istPaymentModeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istPaymentModeRowDeleted(Me, New istPaymentModeRowChangeEvent(CType(e.Row,istPaymentModeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istPaymentModeRowDeleting(Me, New istPaymentModeRowChangeEvent(CType(e.Row,istPaymentModeRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright.
        ''' </summary>
        Public Sub RemoveistPaymentModeRow(ByVal row As istPaymentModeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istPaymentModeRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning payment-mode table captured at construction.
        ''' </summary>
        Private tableistPaymentMode As istPaymentModeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistPaymentMode = CType(Me.Table,istPaymentModeDataTable)
        End Sub

        ''' <summary>
        ''' Nullable id; the getter throws on DBNull.
        ''' </summary>
        Public Property paymode_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistPaymentMode.paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistPaymentMode.paymode_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Name accessor of this table; editing it does not change the like-named column on payment
        ''' rows.
        ''' </summary>
        Public Property paymode_NameHun() As String
            Get
                Try
                    Return CType(Me(Me.tableistPaymentMode.paymode_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPaymentMode.paymode_NameHunColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests the id for DBNull.
        ''' </summary>
        Public Function Ispaymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistPaymentMode.paymode_UniIdColumn)
        End Function

        Public Sub Setpaymode_UniIdNull()
            Me(Me.tableistPaymentMode.paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispaymode_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableistPaymentMode.paymode_NameHunColumn)
        End Function

        Public Sub Setpaymode_NameHunNull()
            Me(Me.tableistPaymentMode.paymode_NameHunColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Payload for typed payment-mode events.
    ''' </summary>
    Public Class istPaymentModeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istPaymentModeRow
        Private eventAction As Global.System.Data.DataRowAction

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

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Signature of the four typed country events.
    ''' </summary>
    Public Delegate Sub istCountryRowChangeEventHandler(ByVal sender As Object, ByVal e As istCountryRowChangeEvent)

    Partial Public Class istCountryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Country id column; nullable and without a key.
        ''' </summary>
        Private columncountry_UniId As Global.System.Data.DataColumn
        Private columncountry_NameHun As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name and builds two unconstrained columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istCountry"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_UniId
            End Get
        End Property

        Public ReadOnly Property country_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_NameHun
            End Get
        End Property

        ''' <summary>
        ''' Row count including Deleted rows.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over country rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istCountryRow
            Get
                Return CType(Me.Rows(index),istCountryRow)
            End Get
        End Property

        Public Event istCountryRowChanging As istCountryRowChangeEventHandler
        Public Event istCountryRowChanged As istCountryRowChangeEventHandler
        Public Event istCountryRowDeleting As istCountryRowChangeEventHandler
        Public Event istCountryRowDeleted As istCountryRowChangeEventHandler

        ''' <summary>
        ''' Adds a prebuilt country row.
        ''' </summary>
        Public Overloads Sub AddistCountryRow(ByVal row As istCountryRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and adds a country row; id then name, with no duplicate check.
        ''' </summary>
        Public Overloads Function AddistCountryRow(ByVal country_UniId As Integer, ByVal country_NameHun As String) As istCountryRow
            Dim rowistCountryRow As istCountryRow = CType(Me.NewRow,istCountryRow)
            Dim columnValuesArray() As Object = New Object() {country_UniId, country_NameHun}
            rowistCountryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistCountryRow)
            Return rowistCountryRow
        End Function

        ''' <summary>
        ''' Enumerates country rows.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only clone with rebound column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCountryDataTable = CType(MyBase.Clone,istCountryDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base create this derived type.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCountryDataTable
        End Function

        ''' <summary>
        ''' Re-reads both column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncountry_UniId = MyBase.Columns("country_UniId")
            Me.columncountry_NameHun = MyBase.Columns("country_NameHun")
        End Sub

        ''' <summary>
        ''' Two columns without defaults or constraints.
        ''' </summary>
        Private Sub InitClass()
            Me.columncountry_UniId = New Global.System.Data.DataColumn("country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_UniId)
            Me.columncountry_NameHun = New Global.System.Data.DataColumn("country_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_NameHun)
        End Sub

        ''' <summary>
        ''' Returns a detached row with both columns DBNull.
        ''' </summary>
        Public Function NewistCountryRow() As istCountryRow
            Return CType(Me.NewRow,istCountryRow)
        End Function

        ''' <summary>
        ''' Ensures every country row is typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCountryRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCountryRow)
        End Function

        ''' <summary>
        ''' Base handlers first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCountryRowChanged(Me, New istCountryRowChangeEvent(CType(e.Row,istCountryRow), e.Action))
        End Sub

        ''' <summary>
        ''' A handler exception cancels the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCountryRowChanging(Me, New istCountryRowChangeEvent(CType(e.Row,istCountryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCountryRowDeleted(Me, New istCountryRowChangeEvent(CType(e.Row,istCountryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCountryRowDeleting(Me, New istCountryRowChangeEvent(CType(e.Row,istCountryRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright.
        ''' </summary>
        Public Sub RemoveistCountryRow(ByVal row As istCountryRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCountryRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning country table captured at construction.
        ''' </summary>
        Private tableistCountry As istCountryDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCountry = CType(Me.Table,istCountryDataTable)
        End Sub

        ''' <summary>
        ''' Nullable id; the getter throws on DBNull.
        ''' </summary>
        Public Property country_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCountry.country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCountry.country_UniIdColumn) = value
            End Set
        End Property

        Public Property country_NameHun() As String
            Get
                Try
                    Return CType(Me(Me.tableistCountry.country_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCountry.country_NameHunColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests the id for DBNull.
        ''' </summary>
        Public Function Iscountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCountry.country_UniIdColumn)
        End Function

        Public Sub Setcountry_UniIdNull()
            Me(Me.tableistCountry.country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscountry_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableistCountry.country_NameHunColumn)
        End Function

        Public Sub Setcountry_NameHunNull()
            Me(Me.tableistCountry.country_NameHunColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Payload for typed country events.
    ''' </summary>
    Public Class istCountryRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istCountryRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istCountryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istCountryRow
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
    ''' Signature of the four typed class events.
    ''' </summary>
    Public Delegate Sub istClassRowChangeEventHandler(ByVal sender As Object, ByVal e As istClassRowChangeEvent)

    Partial Public Class istClassDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Class id column; nullable and without a key.
        ''' </summary>
        Private columnclass_UniId As Global.System.Data.DataColumn
        Private columnclass_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name and builds two unconstrained columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istClass"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property class_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclass_UniId
            End Get
        End Property

        Public ReadOnly Property class_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclass_Name
            End Get
        End Property

        ''' <summary>
        ''' Row count including Deleted rows.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over class rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istClassRow
            Get
                Return CType(Me.Rows(index),istClassRow)
            End Get
        End Property

        Public Event istClassRowChanging As istClassRowChangeEventHandler
        Public Event istClassRowChanged As istClassRowChangeEventHandler
        Public Event istClassRowDeleting As istClassRowChangeEventHandler
        Public Event istClassRowDeleted As istClassRowChangeEventHandler

        ''' <summary>
        ''' Adds a prebuilt class row.
        ''' </summary>
        Public Overloads Sub AddistClassRow(ByVal row As istClassRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and adds a class row; id then name, with no duplicate check.
        ''' </summary>
        Public Overloads Function AddistClassRow(ByVal class_UniId As Integer, ByVal class_Name As String) As istClassRow
            Dim rowistClassRow As istClassRow = CType(Me.NewRow,istClassRow)
            Dim columnValuesArray() As Object = New Object() {class_UniId, class_Name}
            rowistClassRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistClassRow)
            Return rowistClassRow
        End Function

        ''' <summary>
        ''' Enumerates class rows.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only clone with rebound column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istClassDataTable = CType(MyBase.Clone,istClassDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base create this derived type.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istClassDataTable
        End Function

        ''' <summary>
        ''' Re-reads both column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnclass_UniId = MyBase.Columns("class_UniId")
            Me.columnclass_Name = MyBase.Columns("class_Name")
        End Sub

        ''' <summary>
        ''' Two columns without defaults or constraints.
        ''' </summary>
        Private Sub InitClass()
            Me.columnclass_UniId = New Global.System.Data.DataColumn("class_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclass_UniId)
            Me.columnclass_Name = New Global.System.Data.DataColumn("class_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclass_Name)
        End Sub

        ''' <summary>
        ''' Returns a detached row with both columns DBNull.
        ''' </summary>
        Public Function NewistClassRow() As istClassRow
            Return CType(Me.NewRow,istClassRow)
        End Function

        ''' <summary>
        ''' Ensures every class row is typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istClassRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istClassRow)
        End Function

        ''' <summary>
        ''' Base handlers first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istClassRowChanged(Me, New istClassRowChangeEvent(CType(e.Row,istClassRow), e.Action))
        End Sub

        ''' <summary>
        ''' A handler exception cancels the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istClassRowChanging(Me, New istClassRowChangeEvent(CType(e.Row,istClassRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istClassRowDeleted(Me, New istClassRowChangeEvent(CType(e.Row,istClassRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istClassRowDeleting(Me, New istClassRowChangeEvent(CType(e.Row,istClassRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright.
        ''' </summary>
        Public Sub RemoveistClassRow(ByVal row As istClassRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istClassRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning class table captured at construction.
        ''' </summary>
        Private tableistClass As istClassDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistClass = CType(Me.Table,istClassDataTable)
        End Sub

        ''' <summary>
        ''' Nullable id; the getter throws on DBNull.
        ''' </summary>
        Public Property class_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistClass.class_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistClass.class_UniIdColumn) = value
            End Set
        End Property

        Public Property class_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistClass.class_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClass.class_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests the id for DBNull.
        ''' </summary>
        Public Function Isclass_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistClass.class_UniIdColumn)
        End Function

        Public Sub Setclass_UniIdNull()
            Me(Me.tableistClass.class_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclass_NameNull() As Boolean
            Return Me.IsNull(Me.tableistClass.class_NameColumn)
        End Function

        Public Sub Setclass_NameNull()
            Me(Me.tableistClass.class_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Payload for typed class events.
    ''' </summary>
    Public Class istClassRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istClassRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istClassRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istClassRow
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
    ''' Signature of the four typed user events.
    ''' </summary>
    Public Delegate Sub istUserRowChangeEventHandler(ByVal sender As Object, ByVal e As istUserRowChangeEvent)

    Partial Public Class istUserDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' User id column, named TechId; nullable and without a key.
        ''' </summary>
        Private columnuser_TechId As Global.System.Data.DataColumn
        Private columnuser_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name and builds two unconstrained columns.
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

        ''' <summary>
        ''' Row count including Deleted rows.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over user rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istUserRow
            Get
                Return CType(Me.Rows(index),istUserRow)
            End Get
        End Property

        Public Event istUserRowChanging As istUserRowChangeEventHandler
        Public Event istUserRowChanged As istUserRowChangeEventHandler
        Public Event istUserRowDeleting As istUserRowChangeEventHandler
        Public Event istUserRowDeleted As istUserRowChangeEventHandler

        ''' <summary>
        ''' Adds a prebuilt user row.
        ''' </summary>
        Public Overloads Sub AddistUserRow(ByVal row As istUserRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and adds a user row; id then name, with no duplicate check.
        ''' </summary>
        Public Overloads Function AddistUserRow(ByVal user_TechId As Integer, ByVal user_Name As String) As istUserRow
            Dim rowistUserRow As istUserRow = CType(Me.NewRow,istUserRow)
            Dim columnValuesArray() As Object = New Object() {user_TechId, user_Name}
            rowistUserRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistUserRow)
            Return rowistUserRow
        End Function

        ''' <summary>
        ''' Enumerates user rows.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only clone with rebound column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istUserDataTable = CType(MyBase.Clone,istUserDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base create this derived type.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istUserDataTable
        End Function

        ''' <summary>
        ''' Re-reads both column fields by name; the names end in TechId and Name, not UniId.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnuser_TechId = MyBase.Columns("user_TechId")
            Me.columnuser_Name = MyBase.Columns("user_Name")
        End Sub

        ''' <summary>
        ''' Two columns without defaults or constraints.
        ''' </summary>
        Private Sub InitClass()
            Me.columnuser_TechId = New Global.System.Data.DataColumn("user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_TechId)
            Me.columnuser_Name = New Global.System.Data.DataColumn("user_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Name)
        End Sub

        ''' <summary>
        ''' Returns a detached row with both columns DBNull.
        ''' </summary>
        Public Function NewistUserRow() As istUserRow
            Return CType(Me.NewRow,istUserRow)
        End Function

        ''' <summary>
        ''' Ensures every user row is typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istUserRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istUserRow)
        End Function

        ''' <summary>
        ''' Base handlers first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istUserRowChanged(Me, New istUserRowChangeEvent(CType(e.Row,istUserRow), e.Action))
        End Sub

        ''' <summary>
        ''' A handler exception cancels the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istUserRowChanging(Me, New istUserRowChangeEvent(CType(e.Row,istUserRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istUserRowDeleted(Me, New istUserRowChangeEvent(CType(e.Row,istUserRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istUserRowDeleting(Me, New istUserRowChangeEvent(CType(e.Row,istUserRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright.
        ''' </summary>
        Public Sub RemoveistUserRow(ByVal row As istUserRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istUserRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning user table captured at construction.
        ''' </summary>
        Private tableistUser As istUserDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistUser = CType(Me.Table,istUserDataTable)
        End Sub

        ''' <summary>
        ''' Nullable id; the getter throws on DBNull.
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
        ''' Tests the id for DBNull.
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

        Public Sub Setuser_NameNull()
            Me(Me.tableistUser.user_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Payload for typed user events.
    ''' </summary>
    Public Class istUserRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istUserRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istUserRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istUserRow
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
    ''' Signature of the four typed office events.
    ''' </summary>
    Public Delegate Sub istOfficeRowChangeEventHandler(ByVal sender As Object, ByVal e As istOfficeRowChangeEvent)

    Partial Public Class istOfficeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Office id column, named TechId; nullable and without a key.
        ''' </summary>
        Private columnoffice_TechId As Global.System.Data.DataColumn
        Private columnoffice_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name and builds two unconstrained columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istOffice"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_TechId
            End Get
        End Property

        Public ReadOnly Property office_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Name
            End Get
        End Property

        ''' <summary>
        ''' Row count including Deleted rows.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over office rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istOfficeRow
            Get
                Return CType(Me.Rows(index),istOfficeRow)
            End Get
        End Property

        Public Event istOfficeRowChanging As istOfficeRowChangeEventHandler
        Public Event istOfficeRowChanged As istOfficeRowChangeEventHandler
        Public Event istOfficeRowDeleting As istOfficeRowChangeEventHandler
        Public Event istOfficeRowDeleted As istOfficeRowChangeEventHandler

        ''' <summary>
        ''' Adds a prebuilt office row.
        ''' </summary>
        Public Overloads Sub AddistOfficeRow(ByVal row As istOfficeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and adds an office row; id then name, with no duplicate check.
        ''' </summary>
        Public Overloads Function AddistOfficeRow(ByVal office_TechId As Integer, ByVal office_Name As String) As istOfficeRow
            Dim rowistOfficeRow As istOfficeRow = CType(Me.NewRow,istOfficeRow)
            Dim columnValuesArray() As Object = New Object() {office_TechId, office_Name}
            rowistOfficeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistOfficeRow)
            Return rowistOfficeRow
        End Function

        ''' <summary>
        ''' Enumerates office rows.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only clone with rebound column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istOfficeDataTable = CType(MyBase.Clone,istOfficeDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base create this derived type.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istOfficeDataTable
        End Function

        ''' <summary>
        ''' Re-reads both column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnoffice_TechId = MyBase.Columns("office_TechId")
            Me.columnoffice_Name = MyBase.Columns("office_Name")
        End Sub

        ''' <summary>
        ''' Two columns without defaults or constraints.
        ''' </summary>
        Private Sub InitClass()
            Me.columnoffice_TechId = New Global.System.Data.DataColumn("office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_TechId)
            Me.columnoffice_Name = New Global.System.Data.DataColumn("office_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Name)
        End Sub

        ''' <summary>
        ''' Returns a detached row with both columns DBNull.
        ''' </summary>
        Public Function NewistOfficeRow() As istOfficeRow
            Return CType(Me.NewRow,istOfficeRow)
        End Function

        ''' <summary>
        ''' Ensures every office row is typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istOfficeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istOfficeRow)
        End Function

        ''' <summary>
        ''' Base handlers first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istOfficeRowChanged(Me, New istOfficeRowChangeEvent(CType(e.Row,istOfficeRow), e.Action))
        End Sub

        ''' <summary>
        ''' A handler exception cancels the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istOfficeRowChanging(Me, New istOfficeRowChangeEvent(CType(e.Row,istOfficeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istOfficeRowDeleted(Me, New istOfficeRowChangeEvent(CType(e.Row,istOfficeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istOfficeRowDeleting(Me, New istOfficeRowChangeEvent(CType(e.Row,istOfficeRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright.
        ''' </summary>
        Public Sub RemoveistOfficeRow(ByVal row As istOfficeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istOfficeRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning office table captured at construction.
        ''' </summary>
        Private tableistOffice As istOfficeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistOffice = CType(Me.Table,istOfficeDataTable)
        End Sub

        ''' <summary>
        ''' Nullable id; the getter throws on DBNull.
        ''' </summary>
        Public Property office_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistOffice.office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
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
            Set(ByVal value As String)
                Me(Me.tableistOffice.office_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests the id for DBNull.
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

    ''' <summary>
    ''' Payload for typed office events.
    ''' </summary>
    Public Class istOfficeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istOfficeRow
        Private eventAction As Global.System.Data.DataRowAction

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

    ''' <summary>
    ''' Signature of the four typed client events.
    ''' </summary>
    Public Delegate Sub istClientRowChangeEventHandler(ByVal sender As Object, ByVal e As istClientRowChangeEvent)

    Partial Public Class istClientDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Client id column, named TechId; nullable and without a key.
        ''' </summary>
        Private columnclient_TechId As Global.System.Data.DataColumn
        Private columnclient_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name and builds two unconstrained columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istClient"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_TechId
            End Get
        End Property

        Public ReadOnly Property client_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Name
            End Get
        End Property

        ''' <summary>
        ''' Row count including Deleted rows.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over client rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istClientRow
            Get
                Return CType(Me.Rows(index),istClientRow)
            End Get
        End Property

        Public Event istClientRowChanging As istClientRowChangeEventHandler
        Public Event istClientRowChanged As istClientRowChangeEventHandler
        Public Event istClientRowDeleting As istClientRowChangeEventHandler
        Public Event istClientRowDeleted As istClientRowChangeEventHandler

        ''' <summary>
        ''' Adds a prebuilt client row.
        ''' </summary>
        Public Overloads Sub AddistClientRow(ByVal row As istClientRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and adds a client row; id then name, with no duplicate check.
        ''' </summary>
        Public Overloads Function AddistClientRow(ByVal client_TechId As Integer, ByVal client_Name As String) As istClientRow
            Dim rowistClientRow As istClientRow = CType(Me.NewRow,istClientRow)
            Dim columnValuesArray() As Object = New Object() {client_TechId, client_Name}
            rowistClientRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistClientRow)
            Return rowistClientRow
        End Function

        ''' <summary>
        ''' Enumerates client rows.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only clone with rebound column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istClientDataTable = CType(MyBase.Clone,istClientDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base create this derived type.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istClientDataTable
        End Function

        ''' <summary>
        ''' Re-reads both column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnclient_TechId = MyBase.Columns("client_TechId")
            Me.columnclient_Name = MyBase.Columns("client_Name")
        End Sub

        ''' <summary>
        ''' Two columns without defaults or constraints.
        ''' </summary>
        Private Sub InitClass()
            Me.columnclient_TechId = New Global.System.Data.DataColumn("client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_TechId)
            Me.columnclient_Name = New Global.System.Data.DataColumn("client_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Name)
        End Sub

        ''' <summary>
        ''' Returns a detached row with both columns DBNull.
        ''' </summary>
        Public Function NewistClientRow() As istClientRow
            Return CType(Me.NewRow,istClientRow)
        End Function

        ''' <summary>
        ''' Ensures every client row is typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istClientRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istClientRow)
        End Function

        ''' <summary>
        ''' Base handlers first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istClientRowChanged(Me, New istClientRowChangeEvent(CType(e.Row,istClientRow), e.Action))
        End Sub

        ''' <summary>
        ''' A handler exception cancels the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istClientRowChanging(Me, New istClientRowChangeEvent(CType(e.Row,istClientRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istClientRowDeleted(Me, New istClientRowChangeEvent(CType(e.Row,istClientRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istClientRowDeleting(Me, New istClientRowChangeEvent(CType(e.Row,istClientRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright.
        ''' </summary>
        Public Sub RemoveistClientRow(ByVal row As istClientRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istClientRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning client table captured at construction.
        ''' </summary>
        Private tableistClient As istClientDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistClient = CType(Me.Table,istClientDataTable)
        End Sub

        ''' <summary>
        ''' Nullable id; the getter throws on DBNull.
        ''' </summary>
        Public Property client_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistClient.client_TechIdColumn) = value
            End Set
        End Property

        Public Property client_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClient.client_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests the id for DBNull.
        ''' </summary>
        Public Function Isclient_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_TechIdColumn)
        End Function

        Public Sub Setclient_TechIdNull()
            Me(Me.tableistClient.client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_NameNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_NameColumn)
        End Function

        Public Sub Setclient_NameNull()
            Me(Me.tableistClient.client_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Payload for typed client events.
    ''' </summary>
    Public Class istClientRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istClientRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istClientRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istClientRow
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
    ''' Signature of the four typed QUALARA events.
    ''' </summary>
    Public Delegate Sub istQUALARARowChangeEventHandler(ByVal sender As Object, ByVal e As istQUALARARowChangeEvent)

    Partial Public Class istQUALARADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Id column of the QUALARA table; nullable and without a key.
        ''' </summary>
        Private columnqualara_UniId As Global.System.Data.DataColumn
        Private columnqualara_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name, which the set's InitVars looks up as its last entry, and builds two
        ''' unconstrained columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istQUALARA"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property qualara_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqualara_UniId
            End Get
        End Property

        Public ReadOnly Property qualara_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqualara_Name
            End Get
        End Property

        ''' <summary>
        ''' Row count including Deleted rows.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over QUALARA rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istQUALARARow
            Get
                Return CType(Me.Rows(index),istQUALARARow)
            End Get
        End Property

        Public Event istQUALARARowChanging As istQUALARARowChangeEventHandler
        Public Event istQUALARARowChanged As istQUALARARowChangeEventHandler
        Public Event istQUALARARowDeleting As istQUALARARowChangeEventHandler
        Public Event istQUALARARowDeleted As istQUALARARowChangeEventHandler

        ''' <summary>
        ''' Adds a prebuilt QUALARA row.
        ''' </summary>
        Public Overloads Sub AddistQUALARARow(ByVal row As istQUALARARow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and adds a QUALARA row; id then name, with no duplicate check.
        ''' </summary>
        Public Overloads Function AddistQUALARARow(ByVal qualara_UniId As Integer, ByVal qualara_Name As String) As istQUALARARow
            Dim rowistQUALARARow As istQUALARARow = CType(Me.NewRow,istQUALARARow)
            Dim columnValuesArray() As Object = New Object() {qualara_UniId, qualara_Name}
            rowistQUALARARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistQUALARARow)
            Return rowistQUALARARow
        End Function

        ''' <summary>
        ''' Enumerates QUALARA rows.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only clone with rebound column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istQUALARADataTable = CType(MyBase.Clone,istQUALARADataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base create this derived type.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istQUALARADataTable
        End Function

        ''' <summary>
        ''' Re-reads both column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnqualara_UniId = MyBase.Columns("qualara_UniId")
            Me.columnqualara_Name = MyBase.Columns("qualara_Name")
        End Sub

        ''' <summary>
        ''' Two columns without defaults or constraints.
        ''' </summary>
        Private Sub InitClass()
            Me.columnqualara_UniId = New Global.System.Data.DataColumn("qualara_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqualara_UniId)
            Me.columnqualara_Name = New Global.System.Data.DataColumn("qualara_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqualara_Name)
        End Sub

        ''' <summary>
        ''' Returns a detached row with both columns DBNull.
        ''' </summary>
        Public Function NewistQUALARARow() As istQUALARARow
            Return CType(Me.NewRow,istQUALARARow)
        End Function

        ''' <summary>
        ''' Ensures every QUALARA row is typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istQUALARARow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istQUALARARow)
        End Function

        ''' <summary>
        ''' Base handlers first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istQUALARARowChanged(Me, New istQUALARARowChangeEvent(CType(e.Row,istQUALARARow), e.Action))
        End Sub

        ''' <summary>
        ''' A handler exception cancels the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istQUALARARowChanging(Me, New istQUALARARowChangeEvent(CType(e.Row,istQUALARARow), e.Action))
        End Sub

        ''' <summary>
        ''' After deletion only the Original version is readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istQUALARARowDeleted(Me, New istQUALARARowChangeEvent(CType(e.Row,istQUALARARow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion, while values are still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istQUALARARowDeleting(Me, New istQUALARARowChangeEvent(CType(e.Row,istQUALARARow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright, without a pending delete.
        ''' </summary>
        Public Sub RemoveistQUALARARow(ByVal row As istQUALARARow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istQUALARARow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning QUALARA table captured at construction.
        ''' </summary>
        Private tableistQUALARA As istQUALARADataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistQUALARA = CType(Me.Table,istQUALARADataTable)
        End Sub

        ''' <summary>
        ''' Nullable id; the getter throws StrongTypingException on DBNull.
        ''' </summary>
        Public Property qualara_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistQUALARA.qualara_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistQUALARA.qualara_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Name accessor; DBNull until assigned.
        ''' </summary>
        Public Property qualara_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistQUALARA.qualara_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistQUALARA.qualara_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests the id for DBNull.
        ''' </summary>
        Public Function Isqualara_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistQUALARA.qualara_UniIdColumn)
        End Function

        Public Sub Setqualara_UniIdNull()
            Me(Me.tableistQUALARA.qualara_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests the name for DBNull; an empty name returns False.
        ''' </summary>
        Public Function Isqualara_NameNull() As Boolean
            Return Me.IsNull(Me.tableistQUALARA.qualara_NameColumn)
        End Function

        Public Sub Setqualara_NameNull()
            Me(Me.tableistQUALARA.qualara_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Payload for typed QUALARA events, the last of the fourteen event payload classes in this
    ''' set.
    ''' </summary>
    Public Class istQUALARARowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istQUALARARow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action once; both properties only return them.
        ''' </summary>
        Public Sub New(ByVal row As istQUALARARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istQUALARARow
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

End Class
