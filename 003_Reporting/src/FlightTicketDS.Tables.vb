Option Strict Off
Option Explicit On

' Typed tables, rows and events of FlightTicketDS that its designer fragments refer to but do not hold,
' written in the same generated style as those fragments.
Partial Public Class FlightTicketDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Holds the isvFlightTicket table built during setup. The isvFlightTicket property hands out
    ''' this same instance, so every caller works on the one table that sits in Tables.
    ''' </summary>
    Private tableisvFlightTicket As isvFlightTicketDataTable
    
    ''' <summary>
    ''' Holds the second table. It shares many column names with the first but is a separate
    ''' DataTable with its own DataColumn objects. A column taken from one table cannot index rows
    ''' of the other: DataRow throws ArgumentException for a column that does not belong to its
    ''' table.
    ''' </summary>
    Private tableisvFlightTicketBSPlike As isvFlightTicketBSPlikeDataTable
    
    ''' <summary>
    ''' The base DataSet constructor runs first, then InitClass sets the DataSet's settings and adds
    ''' both tables. Once New returns, neither table property is Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    ''' <summary>
    ''' Browsable(false) keeps the property out of property grids.
    ''' DesignerSerializationVisibility.Content tells a designer to serialize the table's contents
    ''' rather than assign a table object, which suits a property with no setter.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property isvFlightTicket() As isvFlightTicketDataTable
        Get
            ' Returns the instance registered in Tables as "isvFlightTicket", so this property and
            ' ds.Tables("isvFlightTicket") reach the same object. The typed property skips the
            ' name lookup, which returns Nothing for a name that matches no table.
            Return Me.tableisvFlightTicket
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property isvFlightTicketBSPlike() As isvFlightTicketBSPlikeDataTable
        Get
            ' Returns the table registered as "isvFlightTicketBSPlike". Code that fills it by
            ' name, such as DataAdapter.Fill with a source table name, must use a name that
            ' resolves to this table. Otherwise Fill adds a separate table and this one stays
            ' empty.
            Return Me.tableisvFlightTicketBSPlike
        End Get
    End Property
    
    ''' <summary>
    ''' Sets the DataSet's name and XML settings, then its comparison rules, then creates and
    ''' registers the two tables. Adding a table whose name is already in Tables throws
    ''' DuplicateNameException, so calling this a second time on one instance would fail at the
    ''' first Tables.Add.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "FlightTicketDS"
        Me.Prefix = ""
        ' With this Namespace and an empty Prefix, WriteXml writes the elements in this namespace
        ' as the default namespace, with no prefix. XML whose elements use another namespace does
        ' not map onto these tables when read back.
        Me.Namespace = "http://www.tempuri.org/FlightTicketDS.xsd"
        ' Hungarian culture rules govern string comparison in every table that keeps the DataSet's
        ' locale. DataView sorting, Select filters and unique-key checks all order and match text
        ' by Hungarian rules.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With CaseSensitive false, string comparisons in Select, DataView filters and unique
        ' constraints ignore case. A filter "ft_Number = 'ab12'" also matches a row holding
        ' "AB12", and two key values that differ only in case count as duplicates.
        Me.CaseSensitive = false
        ' Each unique or foreign-key constraint on these tables is checked as rows change or load.
        ' A violating value raises ConstraintException instead of being stored. Switching this
        ' back to true after a period at false rechecks every row and throws if any fails.
        Me.EnforceConstraints = true
        ' The table's constructor is Friend, so only code inside this assembly can build one. Here
        ' it is built only to be registered in this DataSet.
        Me.tableisvFlightTicket = New isvFlightTicketDataTable()
        ' Registering the table makes its DataSet property point here. While the table has not set
        ' its own Locale or CaseSensitive, it follows the values set above.
        MyBase.Tables.Add(Me.tableisvFlightTicket)
        ' Tables keeps insertion order. Code that reaches the tables by position finds
        ' isvFlightTicket at index 0 and isvFlightTicketBSPlike at index 1.
        Me.tableisvFlightTicketBSPlike = New isvFlightTicketBSPlikeDataTable()
        MyBase.Tables.Add(Me.tableisvFlightTicketBSPlike)
    End Sub
    
    Partial Public Class isvFlightTicketDataTable
        
        ''' <summary>
        ''' Valuta, FizetesiMod, Kiallitva, RepjegyAr and RepjegyTax open the column fields without
        ''' an underscore prefix, and RefundDate closes them. RepjegyAr and RepjegyTax also occur in
        ''' isvFlightTicketBSPlike, as different DataColumn objects.
        ''' </summary>
        Private columnValuta As Global.System.Data.DataColumn
        
        Private columnFizetesiMod As Global.System.Data.DataColumn
        
        Private columnKiallitva As Global.System.Data.DataColumn
        
        Private columnRepjegyAr As Global.System.Data.DataColumn
        
        Private columnRepjegyTax As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The five curr_ fields sit next to ft_curr_UniId and inv_curr_UniId, and each is its own
        ''' DataColumn. Nothing here copies a value from one to another, so code that edits
        ''' ft_curr_UniId cannot expect curr_Name to follow.
        ''' </summary>
        Private columncurr_UniId As Global.System.Data.DataColumn
        
        Private columncurr_SysActive As Global.System.Data.DataColumn
        
        Private columncurr_Name As Global.System.Data.DataColumn
        
        Private columncurr_LongName As Global.System.Data.DataColumn
        
        Private columncurr_Cent As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The six paymode_ fields stand beside ft_paymode_UniId and inv_paymode_UniId in the same
        ''' way the curr_ fields stand beside ft_curr_UniId. The four Name columns, suffixed Hun,
        ''' Eng, Ger and Fr, are separate columns that are read one at a time.
        ''' </summary>
        Private columnpaymode_UniId As Global.System.Data.DataColumn
        
        Private columnpaymode_SysActive As Global.System.Data.DataColumn
        
        Private columnpaymode_NameHun As Global.System.Data.DataColumn
        
        Private columnpaymode_NameEng As Global.System.Data.DataColumn
        
        Private columnpaymode_NameGer As Global.System.Data.DataColumn
        
        Private columnpaymode_NameFr As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' These six airline_ fields have the same names and order as the first six column fields
        ''' of isvFlightTicketBSPlike. ft_airlines_UniId is a different column, and its name adds an
        ''' s.
        ''' </summary>
        Private columnairline_UniId As Global.System.Data.DataColumn
        
        Private columnairline_SysActive As Global.System.Data.DataColumn
        
        Private columnairline_Name As Global.System.Data.DataColumn
        
        Private columnairline_BSPCode As Global.System.Data.DataColumn
        
        Private columnairline_QUALARACode As Global.System.Data.DataColumn
        
        Private columnairline_Important As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The fifty-two ft_ fields, from ft_UniId to ft_MISRC, appear with the same names and in
        ''' the same order in isvFlightTicketBSPlike. Keeping the two lists aligned keeps code that
        ''' uses these column names working against either table.
        ''' </summary>
        Private columnft_UniId As Global.System.Data.DataColumn
        
        Private columnft_SysActive As Global.System.Data.DataColumn
        
        Private columnft_Type As Global.System.Data.DataColumn
        
        Private columnft_paymode_UniId As Global.System.Data.DataColumn
        
        Private columnft_airlines_UniId As Global.System.Data.DataColumn
        
        Private columnft_inv_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Some references end in TechId and others in UniId. The suffix is part of the column name
        ''' and must be written as it stands in Select expressions and in lookups by name.
        ''' </summary>
        Private columnft_user_TechId As Global.System.Data.DataColumn
        
        Private columnft_office_TechId As Global.System.Data.DataColumn
        
        Private columnft_bookinguser_TechId As Global.System.Data.DataColumn
        
        Private columnft_bookingoffice_TechId As Global.System.Data.DataColumn
        
        Private columnft_class_UniId As Global.System.Data.DataColumn
        
        Private columnft_curr_UniId As Global.System.Data.DataColumn
        
        Private columnft_qualara_UniId As Global.System.Data.DataColumn
        
        Private columnft_cashrecdet_TechId As Global.System.Data.DataColumn
        
        Private columnft_destcountry_UniId As Global.System.Data.DataColumn
        
        Private columnft_MakeOutDate As Global.System.Data.DataColumn
        
        Private columnft_Number As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The price-like ft_ columns are ft_Price, ft_Discount, ft_DiscountPercent, ft_TAX,
        ''' ft_TAXExtra, ft_RegistrationFee, ft_Discount2, ft_PriceExtra, ft_HandlingFee and
        ''' ft_PriceHUF. Each is a separate column; nothing in this class combines them.
        ''' </summary>
        Private columnft_Price As Global.System.Data.DataColumn
        
        Private columnft_Discount As Global.System.Data.DataColumn
        
        Private columnft_DiscountPercent As Global.System.Data.DataColumn
        
        Private columnft_TAX As Global.System.Data.DataColumn
        
        Private columnft_TAXExtra As Global.System.Data.DataColumn
        
        Private columnft_PassangerName As Global.System.Data.DataColumn
        
        Private columnft_PassangerType As Global.System.Data.DataColumn
        
        Private columnft_Route As Global.System.Data.DataColumn
        
        Private columnft_Distance As Global.System.Data.DataColumn
        
        Private columnft_Comment As Global.System.Data.DataColumn
        
        Private columnft_Segments As Global.System.Data.DataColumn
        
        Private columnft_ImportFile As Global.System.Data.DataColumn
        
        Private columnft_ImportDate As Global.System.Data.DataColumn
        
        Private columnft_NotInvoice As Global.System.Data.DataColumn
        
        Private columnft_ExchangeType As Global.System.Data.DataColumn
        
        Private columnft_RegistrationFee As Global.System.Data.DataColumn
        
        Private columnft_DepartureDate As Global.System.Data.DataColumn
        
        Private columnft_RecordLocator As Global.System.Data.DataColumn
        
        Private columnft_TransactionNumber As Global.System.Data.DataColumn
        
        Private columnft_TourCode As Global.System.Data.DataColumn
        
        Private columnft_ElectronicTicket As Global.System.Data.DataColumn
        
        Private columnft_ConnectingNumber As Global.System.Data.DataColumn
        
        Private columnft_Discount2 As Global.System.Data.DataColumn
        
        Private columnft_ManualPricing As Global.System.Data.DataColumn
        
        Private columnft_GlobalFares As Global.System.Data.DataColumn
        
        Private columnft_STP As Global.System.Data.DataColumn
        
        Private columnft_ExchangeNumber As Global.System.Data.DataColumn
        
        Private columnft_PriceExtra As Global.System.Data.DataColumn
        
        Private columnft_HandlingFee As Global.System.Data.DataColumn
        
        Private columnft_FreeText As Global.System.Data.DataColumn
        
        Private columnft_GroupName As Global.System.Data.DataColumn
        
        Private columnft_PriceHUF As Global.System.Data.DataColumn
        
        Private columnft_client_TechId As Global.System.Data.DataColumn
        
        Private columnft_PositionNumber As Global.System.Data.DataColumn
        
        Private columnft_MISRC As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The fifty-five inv_ fields run from inv_UniId to inv_CreditedDate. inv_UniId and
        ''' ft_inv_UniId are separate columns in the same row, so equal values in them are not
        ''' enforced here.
        ''' </summary>
        Private columninv_UniId As Global.System.Data.DataColumn
        
        Private columninv_invtype_UniId As Global.System.Data.DataColumn
        
        Private columninv_paymode_UniId As Global.System.Data.DataColumn
        
        Private columninv_curr_UniId As Global.System.Data.DataColumn
        
        Private columninv_office_UniId As Global.System.Data.DataColumn
        
        Private columninv_center_UniId As Global.System.Data.DataColumn
        
        Private columninv_user_UniId As Global.System.Data.DataColumn
        
        Private columninv_client_UniId As Global.System.Data.DataColumn
        
        Private columninv_res_TechId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' inv_inv_UniId_Storno, inv_inv_UniId_Correction and inv_inv_UniId_Advance are three
        ''' distinct columns, so one row can hold a value in each at once.
        ''' </summary>
        Private columninv_inv_UniId_Storno As Global.System.Data.DataColumn
        
        Private columninv_inv_UniId_Correction As Global.System.Data.DataColumn
        
        Private columninv_inv_UniId_Advance As Global.System.Data.DataColumn
        
        Private columninv_country_UniId As Global.System.Data.DataColumn
        
        Private columninv_Number As Global.System.Data.DataColumn
        
        Private columninv_Name As Global.System.Data.DataColumn
        
        Private columninv_PostCode As Global.System.Data.DataColumn
        
        Private columninv_City As Global.System.Data.DataColumn
        
        Private columninv_Address As Global.System.Data.DataColumn
        
        Private columninv_MakeOutDate As Global.System.Data.DataColumn
        
        Private columninv_FulFilmentDate As Global.System.Data.DataColumn
        
        Private columninv_DeadlineDate As Global.System.Data.DataColumn
        
        Private columninv_PaymentDate As Global.System.Data.DataColumn
        
        Private columninv_TripDateFrom As Global.System.Data.DataColumn
        
        Private columninv_TripDateTo As Global.System.Data.DataColumn
        
        Private columninv_Price As Global.System.Data.DataColumn
        
        Private columninv_PriceHUF As Global.System.Data.DataColumn
        
        Private columninv_CurrRateFulFill As Global.System.Data.DataColumn
        
        Private columninv_CurrRatePayment As Global.System.Data.DataColumn
        
        Private columninv_CommentHeader As Global.System.Data.DataColumn
        
        Private columninv_CommentFooter As Global.System.Data.DataColumn
        
        Private columninv_Printed As Global.System.Data.DataColumn
        
        Private columninv_PrintCount As Global.System.Data.DataColumn
        
        Private columninv_Package As Global.System.Data.DataColumn
        
        Private columninv_StornoDate As Global.System.Data.DataColumn
        
        Private columninv_Delivered As Global.System.Data.DataColumn
        
        Private columninv_DeliveredDate As Global.System.Data.DataColumn
        
        Private columninv_ContractPrice As Global.System.Data.DataColumn
        
        Private columninv_PositionNumber As Global.System.Data.DataColumn
        
        Private columninv_Generated As Global.System.Data.DataColumn
        
        Private columninv_ReportFile As Global.System.Data.DataColumn
        
        Private columninv_Premium As Global.System.Data.DataColumn
        
        Private columninv_lang_UniId As Global.System.Data.DataColumn
        
        Private columninv_client_UniId_Agent As Global.System.Data.DataColumn
        
        Private columninv_VATClosed As Global.System.Data.DataColumn
        
        Private columninv_VATDate As Global.System.Data.DataColumn
        
        Private columninv_ReservationNumber As Global.System.Data.DataColumn
        
        Private columninv_PremiumInvoiceReceived As Global.System.Data.DataColumn
        
        Private columninv_Report As Global.System.Data.DataColumn
        
        Private columninv_ts As Global.System.Data.DataColumn
        
        Private columninv_AdvanceSum As Global.System.Data.DataColumn
        
        Private columninv_Discount As Global.System.Data.DataColumn
        
        Private columninv_Exported As Global.System.Data.DataColumn
        
        Private columninv_bankacc_UniId As Global.System.Data.DataColumn
        
        Private columninv_Penalty As Global.System.Data.DataColumn
        
        Private columninv_CreditedDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The six office and user name fields carry names only. The matching ids in this row are
        ''' the ft_ and inv_ TechId and UniId columns, which nothing here links to these names.
        ''' </summary>
        Private columnticketing_office_Name As Global.System.Data.DataColumn
        
        Private columnticketing_user_Name As Global.System.Data.DataColumn
        
        Private columnbooking_office_Name As Global.System.Data.DataColumn
        
        Private columnbooking_user_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' class_UniId stands next to ft_class_UniId as another separate column. The crs_ pair has
        ''' no ft_ counterpart among these fields.
        ''' </summary>
        Private columnclass_UniId As Global.System.Data.DataColumn
        
        Private columnclass_Name As Global.System.Data.DataColumn
        
        Private columncrs_UniId As Global.System.Data.DataColumn
        
        Private columncrs_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The nine country_ fields sit in a row that holds both ft_destcountry_UniId and
        ''' inv_country_UniId, and nothing here says which of the two they follow. Code that relies
        ''' on one must check the data itself.
        ''' </summary>
        Private columncountry_UniId As Global.System.Data.DataColumn
        
        Private columncountry_SysActive As Global.System.Data.DataColumn
        
        Private columncountry_NameHun As Global.System.Data.DataColumn
        
        Private columncountry_cont_UniId As Global.System.Data.DataColumn
        
        Private columncountry_EU As Global.System.Data.DataColumn
        
        Private columncountry_TelPrefix As Global.System.Data.DataColumn
        
        Private columncountry_IsHungary As Global.System.Data.DataColumn
        
        Private columncountry_Code As Global.System.Data.DataColumn
        
        Private columncountry_curr_UniId As Global.System.Data.DataColumn
        
        Private columninvoicing_office_Name As Global.System.Data.DataColumn
        
        Private columninvoicing_user_Name As Global.System.Data.DataColumn
        
        Private columnRefundDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The name given to the base constructor is the key this table is registered under in
        ''' Tables. It must differ from "isvFlightTicketBSPlike" so that both tables fit in one
        ''' collection. InitClass runs only after the base is constructed.
        ''' </summary>
        Friend Sub New()
            MyBase.New("isvFlightTicket")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Only code inside isvFlightTicketDataTable can RaiseEvent these four events. Listeners
        ''' attach with AddHandler or a WithEvents field and receive an
        ''' isvFlightTicketRowChangeEvent that carries the row and its DataRowAction.
        ''' </summary>
        Public Event isvFlightTicketRowChanged As isvFlightTicketRowChangeEventHandler
        
        Public Event isvFlightTicketRowChanging As isvFlightTicketRowChangeEventHandler
        
        ''' <summary>
        ''' The deleting and deleted pair uses the same handler type as the changing and changed
        ''' pair, so one method can serve all four events.
        ''' </summary>
        Public Event isvFlightTicketRowDeleted As isvFlightTicketRowChangeEventHandler
        
        Public Event isvFlightTicketRowDeleting As isvFlightTicketRowChangeEventHandler
        
        ''' <summary>
        ''' Being Friend, this is reachable only inside the assembly. row(table.ValutaColumn) reads
        ''' a value through the column object without a name lookup, and it throws ArgumentException
        ''' when the row belongs to the other table.
        ''' </summary>
        Friend ReadOnly Property ValutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValuta
            End Get
        End Property
        
        Friend ReadOnly Property FizetesiModColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFizetesiMod
            End Get
        End Property
        
        Friend ReadOnly Property KiallitvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiallitva
            End Get
        End Property
        
        Friend ReadOnly Property RepjegyArColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepjegyAr
            End Get
        End Property
        
        Friend ReadOnly Property RepjegyTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepjegyTax
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the field as it stands. If read while the field is still Nothing, passing the
        ''' result to the DataRow indexer throws ArgumentNullException.
        ''' </summary>
        Friend ReadOnly Property curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property curr_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property
        
        Friend ReadOnly Property curr_LongNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_LongName
            End Get
        End Property
        
        Friend ReadOnly Property curr_CentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Cent
            End Get
        End Property
        
        Friend ReadOnly Property paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_UniId
            End Get
        End Property
        
        Friend ReadOnly Property paymode_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property paymode_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_NameHun
            End Get
        End Property
        
        Friend ReadOnly Property paymode_NameEngColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_NameEng
            End Get
        End Property
        
        Friend ReadOnly Property paymode_NameGerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_NameGer
            End Get
        End Property
        
        Friend ReadOnly Property paymode_NameFrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_NameFr
            End Get
        End Property
        
        Friend ReadOnly Property airline_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_UniId
            End Get
        End Property
        
        Friend ReadOnly Property airline_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property airline_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_Name
            End Get
        End Property
        
        Friend ReadOnly Property airline_BSPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_BSPCode
            End Get
        End Property
        
        Friend ReadOnly Property airline_QUALARACodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_QUALARACode
            End Get
        End Property
        
        Friend ReadOnly Property airline_ImportantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_Important
            End Get
        End Property
        
        ''' <summary>
        ''' Select filters and DataView.Sort take strings rather than column objects. For them,
        ''' ft_UniIdColumn.ColumnName supplies the exact name.
        ''' </summary>
        Friend ReadOnly Property ft_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property ft_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Type
            End Get
        End Property
        
        Friend ReadOnly Property ft_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_paymode_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_airlines_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_airlines_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_inv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_bookinguser_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_bookinguser_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_bookingoffice_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_bookingoffice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_class_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_class_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_qualara_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_qualara_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_cashrecdet_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_cashrecdet_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_destcountry_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_destcountry_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_MakeOutDate
            End Get
        End Property
        
        Friend ReadOnly Property ft_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Number
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRow indexer returns Object. With Option Strict Off, assigning
        ''' row(ft_PriceColumn) to a Decimal converts at run time and throws InvalidCastException
        ''' when the cell holds DBNull.
        ''' </summary>
        Friend ReadOnly Property ft_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Price
            End Get
        End Property
        
        Friend ReadOnly Property ft_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Discount
            End Get
        End Property
        
        Friend ReadOnly Property ft_DiscountPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_DiscountPercent
            End Get
        End Property
        
        Friend ReadOnly Property ft_TAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TAX
            End Get
        End Property
        
        Friend ReadOnly Property ft_TAXExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TAXExtra
            End Get
        End Property
        
        Friend ReadOnly Property ft_PassangerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PassangerName
            End Get
        End Property
        
        Friend ReadOnly Property ft_PassangerTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PassangerType
            End Get
        End Property
        
        Friend ReadOnly Property ft_RouteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Route
            End Get
        End Property
        
        Friend ReadOnly Property ft_DistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Distance
            End Get
        End Property
        
        Friend ReadOnly Property ft_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Comment
            End Get
        End Property
        
        Friend ReadOnly Property ft_SegmentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Segments
            End Get
        End Property
        
        Friend ReadOnly Property ft_ImportFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ImportFile
            End Get
        End Property
        
        Friend ReadOnly Property ft_ImportDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ImportDate
            End Get
        End Property
        
        Friend ReadOnly Property ft_NotInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_NotInvoice
            End Get
        End Property
        
        Friend ReadOnly Property ft_ExchangeTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ExchangeType
            End Get
        End Property
        
        Friend ReadOnly Property ft_RegistrationFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_RegistrationFee
            End Get
        End Property
        
        Friend ReadOnly Property ft_DepartureDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_DepartureDate
            End Get
        End Property
        
        Friend ReadOnly Property ft_RecordLocatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_RecordLocator
            End Get
        End Property
        
        Friend ReadOnly Property ft_TransactionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TransactionNumber
            End Get
        End Property
        
        Friend ReadOnly Property ft_TourCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TourCode
            End Get
        End Property
        
        Friend ReadOnly Property ft_ElectronicTicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ElectronicTicket
            End Get
        End Property
        
        Friend ReadOnly Property ft_ConnectingNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ConnectingNumber
            End Get
        End Property
        
        Friend ReadOnly Property ft_Discount2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Discount2
            End Get
        End Property
        
        Friend ReadOnly Property ft_ManualPricingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ManualPricing
            End Get
        End Property
        
        Friend ReadOnly Property ft_GlobalFaresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_GlobalFares
            End Get
        End Property
        
        Friend ReadOnly Property ft_STPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_STP
            End Get
        End Property
        
        Friend ReadOnly Property ft_ExchangeNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ExchangeNumber
            End Get
        End Property
        
        Friend ReadOnly Property ft_PriceExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PriceExtra
            End Get
        End Property
        
        Friend ReadOnly Property ft_HandlingFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_HandlingFee
            End Get
        End Property
        
        Friend ReadOnly Property ft_FreeTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_FreeText
            End Get
        End Property
        
        Friend ReadOnly Property ft_GroupNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_GroupName
            End Get
        End Property
        
        ''' <summary>
        ''' ft_PriceHUFColumn and inv_PriceHUFColumn name two different cells of the same row, so a
        ''' value read from one says nothing about the other.
        ''' </summary>
        Friend ReadOnly Property ft_PriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PriceHUF
            End Get
        End Property
        
        Friend ReadOnly Property ft_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_client_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property ft_MISRCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_MISRC
            End Get
        End Property
        
        ''' <summary>
        ''' inv_UniIdColumn and ft_inv_UniIdColumn return different columns. Comparing their values
        ''' row by row is the only way to see whether they agree.
        ''' </summary>
        Friend ReadOnly Property inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_invtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_invtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_paymode_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_office_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_center_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_center_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_user_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_user_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_client_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_client_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property inv_inv_UniId_StornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Storno
            End Get
        End Property
        
        Friend ReadOnly Property inv_inv_UniId_CorrectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Correction
            End Get
        End Property
        
        Friend ReadOnly Property inv_inv_UniId_AdvanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Advance
            End Get
        End Property
        
        Friend ReadOnly Property inv_country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_country_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Number
            End Get
        End Property
        
        Friend ReadOnly Property inv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Name
            End Get
        End Property
        
        Friend ReadOnly Property inv_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property inv_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_City
            End Get
        End Property
        
        Friend ReadOnly Property inv_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Address
            End Get
        End Property
        
        Friend ReadOnly Property inv_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_MakeOutDate
            End Get
        End Property
        
        ''' <summary>
        ''' The property name keeps the column's spelling FulFilment, so a search for that spelling
        ''' finds both the field and its accessor.
        ''' </summary>
        Friend ReadOnly Property inv_FulFilmentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_FulFilmentDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_DeadlineDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_PaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PaymentDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_TripDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_TripDateFrom
            End Get
        End Property
        
        Friend ReadOnly Property inv_TripDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_TripDateTo
            End Get
        End Property
        
        ''' <summary>
        ''' Amounts in inv_Price and inv_PriceHUF come straight from their cells. Any rate in
        ''' inv_CurrRateFulFill or inv_CurrRatePayment is not applied to them anywhere here.
        ''' </summary>
        Friend ReadOnly Property inv_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Price
            End Get
        End Property
        
        Friend ReadOnly Property inv_PriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PriceHUF
            End Get
        End Property
        
        Friend ReadOnly Property inv_CurrRateFulFillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CurrRateFulFill
            End Get
        End Property
        
        Friend ReadOnly Property inv_CurrRatePaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CurrRatePayment
            End Get
        End Property
        
        Friend ReadOnly Property inv_CommentHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CommentHeader
            End Get
        End Property
        
        Friend ReadOnly Property inv_CommentFooterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CommentFooter
            End Get
        End Property
        
        Friend ReadOnly Property inv_PrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Printed
            End Get
        End Property
        
        Friend ReadOnly Property inv_PrintCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PrintCount
            End Get
        End Property
        
        Friend ReadOnly Property inv_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Package
            End Get
        End Property
        
        Friend ReadOnly Property inv_StornoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_StornoDate
            End Get
        End Property
        
        ''' <summary>
        ''' To check a cell for DBNull before converting it, row.IsNull(table.inv_DeliveredColumn)
        ''' tests the cell without a cast.
        ''' </summary>
        Friend ReadOnly Property inv_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Delivered
            End Get
        End Property
        
    End Class
    
    Partial Public Class isvFlightTicketRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns, set only by the constructor below.
        ''' </summary>
        Private eventRow As isvFlightTicketRow
        
        ''' <summary>
        ''' A DataRowAction value such as Add, Change, Delete, Commit or Rollback. It tells a
        ''' handler what happened to the row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments without checking them, so a Nothing row is accepted. MyBase.New is
        ''' the parameterless EventArgs constructor.
        ''' </summary>
        Public Sub New(ByVal row As isvFlightTicketRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    ''' <summary>
    ''' Declared inside FlightTicketDS, so code outside refers to it as
    ''' FlightTicketDS.isvFlightTicketRowChangeEventHandler. Any Sub taking (Object,
    ''' isvFlightTicketRowChangeEvent) matches it.
    ''' </summary>
    Public Delegate Sub isvFlightTicketRowChangeEventHandler(ByVal sender As Object, ByVal e As isvFlightTicketRowChangeEvent)
    
    Partial Public Class isvFlightTicketBSPlikeDataTable
        
        ''' <summary>
        ''' The six airline_ fields here have the same names as in isvFlightTicketDataTable, but
        ''' they hold this table's own columns, since a DataColumn belongs to one table only.
        ''' </summary>
        Private columnairline_UniId As Global.System.Data.DataColumn
        
        Private columnairline_SysActive As Global.System.Data.DataColumn
        
        Private columnairline_Name As Global.System.Data.DataColumn
        
        Private columnairline_BSPCode As Global.System.Data.DataColumn
        
        Private columnairline_QUALARACode As Global.System.Data.DataColumn
        
        Private columnairline_Important As Global.System.Data.DataColumn
        
        Private columnft_UniId As Global.System.Data.DataColumn
        
        Private columnft_SysActive As Global.System.Data.DataColumn
        
        Private columnft_Type As Global.System.Data.DataColumn
        
        Private columnft_paymode_UniId As Global.System.Data.DataColumn
        
        Private columnft_airlines_UniId As Global.System.Data.DataColumn
        
        Private columnft_inv_UniId As Global.System.Data.DataColumn
        
        Private columnft_user_TechId As Global.System.Data.DataColumn
        
        Private columnft_office_TechId As Global.System.Data.DataColumn
        
        Private columnft_bookinguser_TechId As Global.System.Data.DataColumn
        
        Private columnft_bookingoffice_TechId As Global.System.Data.DataColumn
        
        Private columnft_class_UniId As Global.System.Data.DataColumn
        
        Private columnft_curr_UniId As Global.System.Data.DataColumn
        
        Private columnft_qualara_UniId As Global.System.Data.DataColumn
        
        Private columnft_cashrecdet_TechId As Global.System.Data.DataColumn
        
        Private columnft_destcountry_UniId As Global.System.Data.DataColumn
        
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
        
        Private columnft_Distance As Global.System.Data.DataColumn
        
        Private columnft_Comment As Global.System.Data.DataColumn
        
        Private columnft_Segments As Global.System.Data.DataColumn
        
        Private columnft_ImportFile As Global.System.Data.DataColumn
        
        Private columnft_ImportDate As Global.System.Data.DataColumn
        
        Private columnft_NotInvoice As Global.System.Data.DataColumn
        
        Private columnft_ExchangeType As Global.System.Data.DataColumn
        
        Private columnft_RegistrationFee As Global.System.Data.DataColumn
        
        Private columnft_DepartureDate As Global.System.Data.DataColumn
        
        Private columnft_RecordLocator As Global.System.Data.DataColumn
        
        Private columnft_TransactionNumber As Global.System.Data.DataColumn
        
        Private columnft_TourCode As Global.System.Data.DataColumn
        
        Private columnft_ElectronicTicket As Global.System.Data.DataColumn
        
        Private columnft_ConnectingNumber As Global.System.Data.DataColumn
        
        Private columnft_Discount2 As Global.System.Data.DataColumn
        
        Private columnft_ManualPricing As Global.System.Data.DataColumn
        
        Private columnft_GlobalFares As Global.System.Data.DataColumn
        
        Private columnft_STP As Global.System.Data.DataColumn
        
        Private columnft_ExchangeNumber As Global.System.Data.DataColumn
        
        Private columnft_PriceExtra As Global.System.Data.DataColumn
        
        Private columnft_HandlingFee As Global.System.Data.DataColumn
        
        Private columnft_FreeText As Global.System.Data.DataColumn
        
        Private columnft_GroupName As Global.System.Data.DataColumn
        
        Private columnft_PriceHUF As Global.System.Data.DataColumn
        
        Private columnft_client_TechId As Global.System.Data.DataColumn
        
        Private columnft_PositionNumber As Global.System.Data.DataColumn
        
        Private columnft_MISRC As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' UtolsoKiallitas, Csoport and RepjegyArres occur only in this table. Code written for
        ''' isvFlightTicket cannot read them from a row of that table.
        ''' </summary>
        Private columnUtolsoKiallitas As Global.System.Data.DataColumn
        
        Private columnCsoport As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' RepjegyAr and RepjegyTax share their names with columns of isvFlightTicketDataTable. A
        ''' name-based lookup resolves to whichever table the row belongs to.
        ''' </summary>
        Private columnRepjegyAr As Global.System.Data.DataColumn
        
        Private columnRepjegyTax As Global.System.Data.DataColumn
        
        Private columnRepjegyArres As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Registers under "isvFlightTicketBSPlike", the key FlightTicketDS adds it with. InitClass
        ''' runs after the base constructor, as in the other table.
        ''' </summary>
        Friend Sub New()
            MyBase.New("isvFlightTicketBSPlike")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' These events use their own handler type. A method written for
        ''' isvFlightTicketRowChangeEvent does not attach here, but a Sub taking (Object, EventArgs)
        ''' can attach to both tables' events through VB's relaxed delegate conversion.
        ''' </summary>
        Public Event isvFlightTicketBSPlikeRowChanged As isvFlightTicketBSPlikeRowChangeEventHandler
        
        Public Event isvFlightTicketBSPlikeRowChanging As isvFlightTicketBSPlikeRowChangeEventHandler
        
        Public Event isvFlightTicketBSPlikeRowDeleted As isvFlightTicketBSPlikeRowChangeEventHandler
        
        Public Event isvFlightTicketBSPlikeRowDeleting As isvFlightTicketBSPlikeRowChangeEventHandler
        
        ''' <summary>
        ''' Returns this table's airline_UniId column, not the one of isvFlightTicketDataTable that
        ''' has the same property name.
        ''' </summary>
        Friend ReadOnly Property airline_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_UniId
            End Get
        End Property
        
        Friend ReadOnly Property airline_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property airline_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_Name
            End Get
        End Property
        
        Friend ReadOnly Property airline_BSPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_BSPCode
            End Get
        End Property
        
        Friend ReadOnly Property airline_QUALARACodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_QUALARACode
            End Get
        End Property
        
        Friend ReadOnly Property airline_ImportantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_Important
            End Get
        End Property
        
        ''' <summary>
        ''' The property name matches isvFlightTicketDataTable.ft_UniIdColumn, so code that takes
        ''' the table through its exact type compiles against either. Each returns its own table's
        ''' column.
        ''' </summary>
        Friend ReadOnly Property ft_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property ft_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Type
            End Get
        End Property
        
        Friend ReadOnly Property ft_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_paymode_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_airlines_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_airlines_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_inv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_bookinguser_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_bookinguser_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_bookingoffice_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_bookingoffice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_class_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_class_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_qualara_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_qualara_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_cashrecdet_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_cashrecdet_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_destcountry_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_destcountry_UniId
            End Get
        End Property
        
        ''' <summary>
        ''' ft_MakeOutDate here and in the other table are filled independently, so a value in one
        ''' is not copied into the other by anything here.
        ''' </summary>
        Friend ReadOnly Property ft_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_MakeOutDate
            End Get
        End Property
        
        Friend ReadOnly Property ft_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Number
            End Get
        End Property
        
        Friend ReadOnly Property ft_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Price
            End Get
        End Property
        
        Friend ReadOnly Property ft_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Discount
            End Get
        End Property
        
        ''' <summary>
        ''' This is the last column accessor of this table. Columns without one are reached by name
        ''' through Columns, for example Columns("ft_TAX").
        ''' </summary>
        Friend ReadOnly Property ft_DiscountPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_DiscountPercent
            End Get
        End Property
        
    End Class
    
    Partial Public Class isvFlightTicketBSPlikeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The BSPlike row the event concerns, set only by the constructor below.
        ''' </summary>
        Private eventRow As isvFlightTicketBSPlikeRow
        
        ''' <summary>
        ''' The DataRowAction for that row, as in isvFlightTicketRowChangeEvent.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action as given, with no check for Nothing.
        ''' </summary>
        Public Sub New(ByVal row As isvFlightTicketBSPlikeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    ''' <summary>
    ''' This handler type is separate from isvFlightTicketRowChangeEventHandler. Events of the two
    ''' tables therefore need handlers with matching argument types, unless the relaxed (Object,
    ''' EventArgs) form is used.
    ''' </summary>
    Public Delegate Sub isvFlightTicketBSPlikeRowChangeEventHandler(ByVal sender As Object, ByVal e As isvFlightTicketBSPlikeRowChangeEvent)
    
End Class
