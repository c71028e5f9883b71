Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_SupplierDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnrealserv_Active As Global.System.Data.DataColumn
        
        Private columnrealserv_CenterView As Global.System.Data.DataColumn
        
        Private columnrealserv_Margin As Global.System.Data.DataColumn
        
        Private columnrealserv_Protected As Global.System.Data.DataColumn
        
        Private columnrealserv_Service As Global.System.Data.DataColumn
        
        Private columnrealserv_Interior As Global.System.Data.DataColumn
        
        Private columnrealserv_EU As Global.System.Data.DataColumn
        
        Private columnrealserv_NonEU As Global.System.Data.DataColumn
        
        Private columnrealserv_FlightTicket As Global.System.Data.DataColumn
        
        Private columnrealserv_Tax As Global.System.Data.DataColumn
        
        Private columnrealserv_InvoiceString As Global.System.Data.DataColumn
        
        Private columnrealserv_Comment As Global.System.Data.DataColumn
        
        Private columncurrrate_UniId As Global.System.Data.DataColumn
        
        Private columncurrrate_SysActive As Global.System.Data.DataColumn
        
        Private columncurrrate_curr_UniId As Global.System.Data.DataColumn
        
        Private columncurrrate_Date As Global.System.Data.DataColumn
        
        Private columncurrrate_Rate As Global.System.Data.DataColumn
        
        Private columncurrrate_Amount As Global.System.Data.DataColumn
        
        Private columnvat_UniId As Global.System.Data.DataColumn
        
        Private columnvat_TechId As Global.System.Data.DataColumn
        
        Private columnvat_SysActive As Global.System.Data.DataColumn
        
        Private columnvat_Name As Global.System.Data.DataColumn
        
        Private columnvat_Multiply As Global.System.Data.DataColumn
        
        Private columnclient_UniId As Global.System.Data.DataColumn
        
        Private columnclient_TechId As Global.System.Data.DataColumn
        
        Private columnclient_SysActive As Global.System.Data.DataColumn
        
        Private columnclient_office_TechId As Global.System.Data.DataColumn
        
        Private columnclient_user_TechId As Global.System.Data.DataColumn
        
        Private columnclient_clienttype_UniId As Global.System.Data.DataColumn
        
        Private columnclient_country_UniId As Global.System.Data.DataColumn
        
        Private columnclient_trag_UniId As Global.System.Data.DataColumn
        
        Private columnclient_Name As Global.System.Data.DataColumn
        
        Private columnclient_CompressedName As Global.System.Data.DataColumn
        
        Private columnclient_Code As Global.System.Data.DataColumn
        
        Private columnclient_Date As Global.System.Data.DataColumn
        
        Private columnclient_KeepBookingClientCode As Global.System.Data.DataColumn
        
        Private columnclient_Active As Global.System.Data.DataColumn
        
        Private columnclient_TAXNumber As Global.System.Data.DataColumn
        
        Private columnclient_BankName As Global.System.Data.DataColumn
        
        Private columnclient_Client As Global.System.Data.DataColumn
        
        Private columnclient_Supplier As Global.System.Data.DataColumn
        
        Private columnclient_ClientBookingCode As Global.System.Data.DataColumn
        
        Private columnclient_SupplierBookingCode As Global.System.Data.DataColumn
        
        Private columnclient_Organizer As Global.System.Data.DataColumn
        
        Private columnclient_Reseller As Global.System.Data.DataColumn
        
        Private columnclient_OrganizerAgent As Global.System.Data.DataColumn
        
        Private columnclient_OrganizerConsignee As Global.System.Data.DataColumn
        
        Private columnclient_OrganizerMixed As Global.System.Data.DataColumn
        
        Private columnclient_ResellerAgent As Global.System.Data.DataColumn
        
        Private columnclient_ResellerConsignee As Global.System.Data.DataColumn
        
        Private columnclient_ResellerMixed As Global.System.Data.DataColumn
        
        Private columnclient_Representation As Global.System.Data.DataColumn
        
        Private columnclient_client_TechId As Global.System.Data.DataColumn
        
        Private columnclient_Comment As Global.System.Data.DataColumn
        
        Private columnclient_B2C As Global.System.Data.DataColumn
        
        Private columnclient_B2B As Global.System.Data.DataColumn
        
        Private columnclient_ContactName As Global.System.Data.DataColumn
        
        Private columnclient_ContactPhone As Global.System.Data.DataColumn
        
        Private columnclient_Delivered As Global.System.Data.DataColumn
        
        Private columnclient_airline_BSPCode As Global.System.Data.DataColumn
        
        Private columnclient_PCC As Global.System.Data.DataColumn
        
        Private columncountry_UniId As Global.System.Data.DataColumn
        
        Private columncountry_SysActive As Global.System.Data.DataColumn
        
        Private columncountry_NameHun As Global.System.Data.DataColumn
        
        Private columncountry_cont_UniId As Global.System.Data.DataColumn
        
        Private columncountry_EU As Global.System.Data.DataColumn
        
        Private columncountry_TelPrefix As Global.System.Data.DataColumn
        
        Private columncountry_IsHungary As Global.System.Data.DataColumn
        
        Private columncountry_Code As Global.System.Data.DataColumn
        
        Private columncountry_curr_UniId As Global.System.Data.DataColumn
        
        Private columnpaymode_UniId As Global.System.Data.DataColumn
        
        Private columnsuppdet_UniId As Global.System.Data.DataColumn
        
        Private columnsuppdet_supp_UniId As Global.System.Data.DataColumn
        
        Private columnsuppdet_PositionNumber As Global.System.Data.DataColumn
        
        Private columnsuppdet_VAT_UniId As Global.System.Data.DataColumn
        
        Private columnsuppdet_NetPrice As Global.System.Data.DataColumn
        
        Private columnsuppdet_VATPrice As Global.System.Data.DataColumn
        
        Private columnsuppdet_Comment As Global.System.Data.DataColumn
        
        Private columnsuppdet_ReservationNumber As Global.System.Data.DataColumn
        
        Private columnAFAKulcs As Global.System.Data.DataColumn
        
        Private columnAfaAzon As Global.System.Data.DataColumn
        
        Private columnoffice_TechId As Global.System.Data.DataColumn
        
        Private columncashreg_cashregtype_UniId As Global.System.Data.DataColumn
        
        Friend ReadOnly Property realserv_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Active
            End Get
        End Property
        
        Friend ReadOnly Property realserv_CenterViewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_CenterView
            End Get
        End Property
        
        Friend ReadOnly Property realserv_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Margin
            End Get
        End Property
        
        Friend ReadOnly Property realserv_ProtectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Protected
            End Get
        End Property
        
        Friend ReadOnly Property realserv_ServiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Service
            End Get
        End Property
        
        Friend ReadOnly Property realserv_InteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Interior
            End Get
        End Property
        
        Friend ReadOnly Property realserv_EUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_EU
            End Get
        End Property
        
        Friend ReadOnly Property realserv_NonEUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_NonEU
            End Get
        End Property
        
        Friend ReadOnly Property realserv_FlightTicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_FlightTicket
            End Get
        End Property
        
        Friend ReadOnly Property realserv_TaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Tax
            End Get
        End Property
        
        Friend ReadOnly Property realserv_InvoiceStringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_InvoiceString
            End Get
        End Property
        
        Friend ReadOnly Property realserv_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Comment
            End Get
        End Property
        
        Friend ReadOnly Property currrate_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrrate_UniId
            End Get
        End Property
        
        Friend ReadOnly Property currrate_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrrate_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property currrate_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrrate_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property currrate_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrrate_Date
            End Get
        End Property
        
        Friend ReadOnly Property currrate_RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrrate_Rate
            End Get
        End Property
        
        Friend ReadOnly Property currrate_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrrate_Amount
            End Get
        End Property
        
        Friend ReadOnly Property vat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_UniId
            End Get
        End Property
        
        Friend ReadOnly Property vat_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_TechId
            End Get
        End Property
        
        Friend ReadOnly Property vat_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property vat_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_Name
            End Get
        End Property
        
        Friend ReadOnly Property vat_MultiplyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_Multiply
            End Get
        End Property
        
        Friend ReadOnly Property client_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_UniId
            End Get
        End Property
        
        Friend ReadOnly Property client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_TechId
            End Get
        End Property
        
        Friend ReadOnly Property client_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property client_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property client_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property client_clienttype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_clienttype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property client_country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_country_UniId
            End Get
        End Property
        
        Friend ReadOnly Property client_trag_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_trag_UniId
            End Get
        End Property
        
        Friend ReadOnly Property client_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Name
            End Get
        End Property
        
        Friend ReadOnly Property client_CompressedNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_CompressedName
            End Get
        End Property
        
        Friend ReadOnly Property client_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Code
            End Get
        End Property
        
        Friend ReadOnly Property client_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Date
            End Get
        End Property
        
        Friend ReadOnly Property client_KeepBookingClientCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_KeepBookingClientCode
            End Get
        End Property
        
        Friend ReadOnly Property client_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Active
            End Get
        End Property
        
        Friend ReadOnly Property client_TAXNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_TAXNumber
            End Get
        End Property
        
        Friend ReadOnly Property client_BankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_BankName
            End Get
        End Property
        
        Friend ReadOnly Property client_ClientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Client
            End Get
        End Property
        
        Friend ReadOnly Property client_SupplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Supplier
            End Get
        End Property
        
        Friend ReadOnly Property client_ClientBookingCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_ClientBookingCode
            End Get
        End Property
        
        Friend ReadOnly Property client_SupplierBookingCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_SupplierBookingCode
            End Get
        End Property
        
        Friend ReadOnly Property client_OrganizerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Organizer
            End Get
        End Property
        
        Friend ReadOnly Property client_ResellerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Reseller
            End Get
        End Property
        
        Friend ReadOnly Property client_OrganizerAgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_OrganizerAgent
            End Get
        End Property
        
        Friend ReadOnly Property client_OrganizerConsigneeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_OrganizerConsignee
            End Get
        End Property
        
        Friend ReadOnly Property client_OrganizerMixedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_OrganizerMixed
            End Get
        End Property
        
        Friend ReadOnly Property client_ResellerAgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_ResellerAgent
            End Get
        End Property
        
        Friend ReadOnly Property client_ResellerConsigneeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_ResellerConsignee
            End Get
        End Property
        
        Friend ReadOnly Property client_ResellerMixedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_ResellerMixed
            End Get
        End Property
        
        Friend ReadOnly Property client_RepresentationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Representation
            End Get
        End Property
        
        Friend ReadOnly Property client_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_client_TechId
            End Get
        End Property
        
        Friend ReadOnly Property client_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Comment
            End Get
        End Property
        
        Friend ReadOnly Property client_B2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_B2C
            End Get
        End Property
        
        Friend ReadOnly Property client_B2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_B2B
            End Get
        End Property
        
        Friend ReadOnly Property client_ContactNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_ContactName
            End Get
        End Property
        
        Friend ReadOnly Property client_ContactPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_ContactPhone
            End Get
        End Property
        
        Friend ReadOnly Property client_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Delivered
            End Get
        End Property
        
        Friend ReadOnly Property client_airline_BSPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_airline_BSPCode
            End Get
        End Property
        
        Friend ReadOnly Property client_PCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_PCC
            End Get
        End Property
        
        Friend ReadOnly Property country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_UniId
            End Get
        End Property
        
        Friend ReadOnly Property country_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property country_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_NameHun
            End Get
        End Property
        
        Friend ReadOnly Property country_cont_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_cont_UniId
            End Get
        End Property
        
        Friend ReadOnly Property country_EUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_EU
            End Get
        End Property
        
        Friend ReadOnly Property country_TelPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_TelPrefix
            End Get
        End Property
        
        Friend ReadOnly Property country_IsHungaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_IsHungary
            End Get
        End Property
        
        Friend ReadOnly Property country_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_Code
            End Get
        End Property
        
        Friend ReadOnly Property country_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_UniId
            End Get
        End Property
        
        Friend ReadOnly Property suppdet_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppdet_UniId
            End Get
        End Property
        
        Friend ReadOnly Property suppdet_supp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppdet_supp_UniId
            End Get
        End Property
        
        Friend ReadOnly Property suppdet_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppdet_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property suppdet_VAT_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppdet_VAT_UniId
            End Get
        End Property
        
        Friend ReadOnly Property suppdet_NetPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppdet_NetPrice
            End Get
        End Property
        
        Friend ReadOnly Property suppdet_VATPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppdet_VATPrice
            End Get
        End Property
        
        Friend ReadOnly Property suppdet_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppdet_Comment
            End Get
        End Property
        
        Friend ReadOnly Property suppdet_ReservationNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppdet_ReservationNumber
            End Get
        End Property
        
        Friend ReadOnly Property AFAKulcsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAFAKulcs
            End Get
        End Property
        
        Friend ReadOnly Property AfaAzonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfaAzon
            End Get
        End Property
        
        Friend ReadOnly Property office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property cashreg_cashregtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_cashregtype_UniId
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As isvBookkeeping_SupplierRow
            Get
                Return CType(Me.Rows(index),isvBookkeeping_SupplierRow)
            End Get
        End Property
        
        Public Overloads Sub AddisvBookkeeping_SupplierRow(ByVal row As isvBookkeeping_SupplierRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddisvBookkeeping_SupplierRow( _
                    ByVal supp_UniId As Integer,  _
                    ByVal supp_Number As String,  _
                    ByVal supp_Name As String,  _
                    ByVal supp_OriginalNumber As String,  _
                    ByVal supp_supptype_UniId As Integer,  _
                    ByVal supp_paymode_UniId As Integer,  _
                    ByVal supp_curr_UniId As Integer,  _
                    ByVal supp_office_UniId As Integer,  _
                    ByVal supp_client_UniId As Integer,  _
                    ByVal supp_res_TechId As Integer,  _
                    ByVal supp_supp_UniId_Storno As Integer,  _
                    ByVal supp_PostCode As String,  _
                    ByVal supp_City As String,  _
                    ByVal supp_Address As String,  _
                    ByVal supp_country_UniId As Integer,  _
                    ByVal supp_FulFilmentDate As Date,  _
                    ByVal supp_PaymentDate As Date,  _
                    ByVal supp_Price As Decimal,  _
                    ByVal supp_PriceHUF As Decimal,  _
                    ByVal supp_CurrRateFulFill As Decimal,  _
                    ByVal supp_CurrRatePayment As Decimal,  _
                    ByVal supp_CommentHeader As String,  _
                    ByVal supp_Package As Boolean,  _
                    ByVal supp_StornoDate As Date,  _
                    ByVal supp_Delivered As Boolean,  _
                    ByVal supp_DeliveredDate As Date,  _
                    ByVal supp_PositionNumber As String,  _
                    ByVal supp_VATClosed As Boolean,  _
                    ByVal supp_VATDate As Date,  _
                    ByVal supp_pretence_UniId As Integer,  _
                    ByVal supp_Detailed As Boolean,  _
                    ByVal supp_VAT_UniId As Integer,  _
                    ByVal supp_VATPrice As Decimal,  _
                    ByVal supp_NetPrice As Decimal,  _
                    ByVal supp_confirmed_user_TechId As Integer,  _
                    ByVal supp_ConfirmedDate As Date,  _
                    ByVal supp_ContractPrice As Decimal,  _
                    ByVal supp_OriginalMakeOutDate As Date,  _
                    ByVal supp_office_TechId_Cost As Integer,  _
                    ByVal supp_DeadlineDate As Date,  _
                    ByVal supp_MakeOutDate As Date,  _
                    ByVal curr_UniId As Integer,  _
                    ByVal curr_SysActive As Boolean,  _
                    ByVal curr_Name As String,  _
                    ByVal curr_LongName As String,  _
                    ByVal curr_Cent As String,  _
                    ByVal res_UniId As Integer,  _
                    ByVal res_TechId As Integer,  _
                    ByVal res_SysActive As Boolean,  _
                    ByVal res_client_TechId_TourOperator As Integer,  _
                    ByVal res_client_TechId_Sales As Integer,  _
                    ByVal res_user_TechId As Integer,  _
                    ByVal res_office_TechId As Integer,  _
                    ByVal res_curr_UniId As Integer,  _
                    ByVal res_client_TechId As Integer,  _
                    ByVal res_resstat_UniId As Integer,  _
                    ByVal res_restype_UniId As Integer,  _
                    ByVal res_program_UniId As Integer,  _
                    ByVal res_catalog_UniId As Integer,  _
                    ByVal res_transtype_UniId As Integer,  _
                    ByVal res_Number As String,  _
                    ByVal res_NumberSales As String,  _
                    ByVal res_PositionNumber As String,  _
                    ByVal res_DateFrom As Date,  _
                    ByVal res_DateTo As Date,  _
                    ByVal res_BookingDate As Date,  _
                    ByVal res_ConditionalDate As Date,  _
                    ByVal res_DeadlineDate As Date,  _
                    ByVal res_Adult As Byte,  _
                    ByVal res_Child As Byte,  _
                    ByVal res_Infant As Byte,  _
                    ByVal res_Comment As String,  _
                    ByVal res_Price As Decimal,  _
                    ByVal res_Margin As Decimal,  _
                    ByVal res_Brokerage As Decimal,  _
                    ByVal res_Discount As Decimal,  _
                    ByVal res_ContractPrinted As Boolean,  _
                    ByVal res_VoucherPrinted As Boolean,  _
                    ByVal res_OrderFormPrinted As Boolean,  _
                    ByVal res_TravCondPrinted As Boolean,  _
                    ByVal res_TravelTicketPrinted As Boolean,  _
                    ByVal res_ClientName As String,  _
                    ByVal res_ClientPostCode As String,  _
                    ByVal res_ClientCity As String,  _
                    ByVal res_ClientAddress As String,  _
                    ByVal res_ClientCountry_UniId As Integer,  _
                    ByVal res_ClientPhone As String,  _
                    ByVal res_ClientMobile As String,  _
                    ByVal res_ClientFax As String,  _
                    ByVal res_ClientMail As String,  _
                    ByVal res_Program As String,  _
                    ByVal res_ConfirmationPrinted As Boolean,  _
                    ByVal res_SubNumber As String,  _
                    ByVal res_admin_TechId As Integer,  _
                    ByVal res_orgstatus_UniId As Integer,  _
                    ByVal res_Several As Boolean,  _
                    ByVal res_Accomodation As String,  _
                    ByVal res_ResellerAgent As Boolean,  _
                    ByVal res_ResellerConsignee As Boolean,  _
                    ByVal res_media_UniId As Integer,  _
                    ByVal res_StornoInsurance As Boolean,  _
                    ByVal res_OnlyTransport As Boolean,  _
                    ByVal res_StornoDate As Date,  _
                    ByVal pretence_UniId As Integer,  _
                    ByVal pretence_TechId As Integer,  _
                    ByVal pretence_SysActive As Boolean,  _
                    ByVal pretence_pretencetype_UniId As Integer,  _
                    ByVal pretence_Name As String,  _
                    ByVal pretence_LedgerNumInterior As String,  _
                    ByVal pretence_LedgerNumEU As String,  _
                    ByVal pretence_LedgerNumNonEU As String,  _
                    ByVal pretence_LedgerNumVAT As String,  _
                    ByVal pretence_CenterView As Boolean,  _
                    ByVal pretence_PlantCode As String,  _
                    ByVal pretence_Package As Boolean,  _
                    ByVal realserv_UniId As Integer,  _
                    ByVal realserv_TechId As Integer,  _
                    ByVal realserv_SysActive As Boolean,  _
                    ByVal realserv_pretence_TechId As Integer,  _
                    ByVal realserv_vat_TechId As Integer,  _
                    ByVal realserv_Name As String,  _
                    ByVal realserv_Code As String,  _
                    ByVal realserv_Sign As String,  _
                    ByVal realserv_Active As Boolean,  _
                    ByVal realserv_CenterView As Boolean,  _
                    ByVal realserv_Margin As Boolean,  _
                    ByVal realserv_Protected As Boolean,  _
                    ByVal realserv_Service As Boolean,  _
                    ByVal realserv_Interior As Boolean,  _
                    ByVal realserv_EU As Boolean,  _
                    ByVal realserv_NonEU As Boolean,  _
                    ByVal realserv_FlightTicket As Boolean,  _
                    ByVal realserv_Tax As Boolean,  _
                    ByVal realserv_InvoiceString As Boolean,  _
                    ByVal realserv_Comment As String,  _
                    ByVal currrate_UniId As Integer,  _
                    ByVal currrate_SysActive As Boolean,  _
                    ByVal currrate_curr_UniId As Integer,  _
                    ByVal currrate_Date As Date,  _
                    ByVal currrate_Rate As Decimal,  _
                    ByVal currrate_Amount As Byte,  _
                    ByVal vat_UniId As Integer,  _
                    ByVal vat_TechId As Integer,  _
                    ByVal vat_SysActive As Boolean,  _
                    ByVal vat_Name As String,  _
                    ByVal vat_Multiply As Decimal,  _
                    ByVal client_UniId As Integer,  _
                    ByVal client_TechId As Integer,  _
                    ByVal client_SysActive As Boolean,  _
                    ByVal client_office_TechId As Integer,  _
                    ByVal client_user_TechId As Integer,  _
                    ByVal client_clienttype_UniId As Integer,  _
                    ByVal client_country_UniId As Integer,  _
                    ByVal client_trag_UniId As Integer,  _
                    ByVal client_Name As String,  _
                    ByVal client_CompressedName As String,  _
                    ByVal client_Code As String,  _
                    ByVal client_Date As Date,  _
                    ByVal client_KeepBookingClientCode As String,  _
                    ByVal client_Active As Boolean,  _
                    ByVal client_TAXNumber As String,  _
                    ByVal client_BankName As String,  _
                    ByVal client_Client As Boolean,  _
                    ByVal client_Supplier As Boolean,  _
                    ByVal client_ClientBookingCode As String,  _
                    ByVal client_SupplierBookingCode As String,  _
                    ByVal client_Organizer As Boolean,  _
                    ByVal client_Reseller As Boolean,  _
                    ByVal client_OrganizerAgent As Boolean,  _
                    ByVal client_OrganizerConsignee As Boolean,  _
                    ByVal client_OrganizerMixed As Boolean,  _
                    ByVal client_ResellerAgent As Boolean,  _
                    ByVal client_ResellerConsignee As Boolean,  _
                    ByVal client_ResellerMixed As Boolean,  _
                    ByVal client_Representation As Boolean,  _
                    ByVal client_client_TechId As Integer,  _
                    ByVal client_Comment As String,  _
                    ByVal client_B2C As Boolean,  _
                    ByVal client_B2B As Boolean,  _
                    ByVal client_ContactName As String,  _
                    ByVal client_ContactPhone As String,  _
                    ByVal client_Delivered As Boolean,  _
                    ByVal client_airline_BSPCode As String,  _
                    ByVal client_PCC As String,  _
                    ByVal country_UniId As Integer,  _
                    ByVal country_SysActive As Boolean,  _
                    ByVal country_NameHun As String,  _
                    ByVal country_cont_UniId As Integer,  _
                    ByVal country_EU As Boolean,  _
                    ByVal country_TelPrefix As String,  _
                    ByVal country_IsHungary As Boolean,  _
                    ByVal country_Code As String,  _
                    ByVal country_curr_UniId As Integer,  _
                    ByVal paymode_UniId As Integer,  _
                    ByVal suppdet_UniId As Integer,  _
                    ByVal suppdet_supp_UniId As Integer,  _
                    ByVal suppdet_PositionNumber As String,  _
                    ByVal suppdet_VAT_UniId As Integer,  _
                    ByVal suppdet_NetPrice As Decimal,  _
                    ByVal suppdet_VATPrice As Decimal,  _
                    ByVal suppdet_Comment As String,  _
                    ByVal suppdet_ReservationNumber As String,  _
                    ByVal AFAKulcs As Decimal,  _
                    ByVal AfaAzon As String,  _
                    ByVal office_TechId As Integer,  _
                    ByVal cashreg_cashregtype_UniId As Integer) As isvBookkeeping_SupplierRow
            Dim rowisvBookkeeping_SupplierRow As isvBookkeeping_SupplierRow = CType(Me.NewRow,isvBookkeeping_SupplierRow)
            Dim columnValuesArray() As Object = New Object() {supp_UniId, supp_Number, supp_Name, supp_OriginalNumber, supp_supptype_UniId, supp_paymode_UniId, supp_curr_UniId, supp_office_UniId, supp_client_UniId, supp_res_TechId, supp_supp_UniId_Storno, supp_PostCode, supp_City, supp_Address, supp_country_UniId, supp_FulFilmentDate, supp_PaymentDate, supp_Price, supp_PriceHUF, supp_CurrRateFulFill, supp_CurrRatePayment, supp_CommentHeader, supp_Package, supp_StornoDate, supp_Delivered, supp_DeliveredDate, supp_PositionNumber, supp_VATClosed, supp_VATDate, supp_pretence_UniId, supp_Detailed, supp_VAT_UniId, supp_VATPrice, supp_NetPrice, supp_confirmed_user_TechId, supp_ConfirmedDate, supp_ContractPrice, supp_OriginalMakeOutDate, supp_office_TechId_Cost, supp_DeadlineDate, supp_MakeOutDate, curr_UniId, curr_SysActive, curr_Name, curr_LongName, curr_Cent, res_UniId, res_TechId, res_SysActive, res_client_TechId_TourOperator, res_client_TechId_Sales, res_user_TechId, res_office_TechId, res_curr_UniId, res_client_TechId, res_resstat_UniId, res_restype_UniId, res_program_UniId, res_catalog_UniId, res_transtype_UniId, res_Number, res_NumberSales, res_PositionNumber, res_DateFrom, res_DateTo, res_BookingDate, res_ConditionalDate, res_DeadlineDate, res_Adult, res_Child, res_Infant, res_Comment, res_Price, res_Margin, res_Brokerage, res_Discount, res_ContractPrinted, res_VoucherPrinted, res_OrderFormPrinted, res_TravCondPrinted, res_TravelTicketPrinted, res_ClientName, res_ClientPostCode, res_ClientCity, res_ClientAddress, res_ClientCountry_UniId, res_ClientPhone, res_ClientMobile, res_ClientFax, res_ClientMail, res_Program, res_ConfirmationPrinted, res_SubNumber, res_admin_TechId, res_orgstatus_UniId, res_Several, res_Accomodation, res_ResellerAgent, res_ResellerConsignee, res_media_UniId, res_StornoInsurance, res_OnlyTransport, res_StornoDate, pretence_UniId, pretence_TechId, pretence_SysActive, pretence_pretencetype_UniId, pretence_Name, pretence_LedgerNumInterior, pretence_LedgerNumEU, pretence_LedgerNumNonEU, pretence_LedgerNumVAT, pretence_CenterView, pretence_PlantCode, pretence_Package, realserv_UniId, realserv_TechId, realserv_SysActive, realserv_pretence_TechId, realserv_vat_TechId, realserv_Name, realserv_Code, realserv_Sign, realserv_Active, realserv_CenterView, realserv_Margin, realserv_Protected, realserv_Service, realserv_Interior, realserv_EU, realserv_NonEU, realserv_FlightTicket, realserv_Tax, realserv_InvoiceString, realserv_Comment, currrate_UniId, currrate_SysActive, currrate_curr_UniId, currrate_Date, currrate_Rate, currrate_Amount, vat_UniId, vat_TechId, vat_SysActive, vat_Name, vat_Multiply, client_UniId, client_TechId, client_SysActive, client_office_TechId, client_user_TechId, client_clienttype_UniId, client_country_UniId, client_trag_UniId, client_Name, client_CompressedName, client_Code, client_Date, client_KeepBookingClientCode, client_Active, client_TAXNumber, client_BankName, client_Client, client_Supplier, client_ClientBookingCode, client_SupplierBookingCode, client_Organizer, client_Reseller, client_OrganizerAgent, client_OrganizerConsignee, client_OrganizerMixed, client_ResellerAgent, client_ResellerConsignee, client_ResellerMixed, client_Representation, client_client_TechId, client_Comment, client_B2C, client_B2B, client_ContactName, client_ContactPhone, client_Delivered, client_airline_BSPCode, client_PCC, country_UniId, country_SysActive, country_NameHun, country_cont_UniId, country_EU, country_TelPrefix, country_IsHungary, country_Code, country_curr_UniId, paymode_UniId, suppdet_UniId, suppdet_supp_UniId, suppdet_PositionNumber, suppdet_VAT_UniId, suppdet_NetPrice, suppdet_VATPrice, suppdet_Comment, suppdet_ReservationNumber, AFAKulcs, AfaAzon, office_TechId, cashreg_cashregtype_UniId}
            rowisvBookkeeping_SupplierRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowisvBookkeeping_SupplierRow)
            Return rowisvBookkeeping_SupplierRow
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvBookkeeping_SupplierDataTable = CType(MyBase.Clone,isvBookkeeping_SupplierDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvBookkeeping_SupplierDataTable
        End Function
        
    End Class
    
End Class
