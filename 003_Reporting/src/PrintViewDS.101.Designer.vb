Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet

    Partial Public Class isvReservationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnres_OnlyTransport As Global.System.Data.DataColumn

        Private columnres_StornoDate As Global.System.Data.DataColumn

        Private columnresstat_Name As Global.System.Data.DataColumn

        Private columncatalog_Name As Global.System.Data.DataColumn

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

        Private columnclient_CustomDeadline As Global.System.Data.DataColumn

        Private columnclient_CustomDeadlineDays As Global.System.Data.DataColumn

        Private columnclient_Guide As Global.System.Data.DataColumn

        Private columnclient_airline_UniId As Global.System.Data.DataColumn

        Private columnszervezo_TechId As Global.System.Data.DataColumn

        Private columnszervezo_Name As Global.System.Data.DataColumn

        Private columnprog_UniId As Global.System.Data.DataColumn

        Private columnprog_SysActive As Global.System.Data.DataColumn

        Private columnprog_Name As Global.System.Data.DataColumn

        Private columnprog_progtype_UniId As Global.System.Data.DataColumn

        Private columnprog_catalog_UniId As Global.System.Data.DataColumn

        Private columnprog_B2B As Global.System.Data.DataColumn

        Private columnprog_B2C As Global.System.Data.DataColumn

        Private columnprog_Code As Global.System.Data.DataColumn

        Private columnprog_WebHomePage As Global.System.Data.DataColumn

        Private columnprog_ts As Global.System.Data.DataColumn

        Private columnprog_organizer_UniId As Global.System.Data.DataColumn

        Private columnprog_Service As Global.System.Data.DataColumn

        Private columnprog_TurnHandler As Global.System.Data.DataColumn

        Private columnprog_Active As Global.System.Data.DataColumn

        Private columnprog_Comment As Global.System.Data.DataColumn

        Private columnprog_AllowMoreTurn As Global.System.Data.DataColumn

        Private columnprog_Roundtour As Global.System.Data.DataColumn

        Private columnprog_UniId_TO As Global.System.Data.DataColumn

        Private columnprog_trag_UniId_TO As Global.System.Data.DataColumn

        Private columnSupplyPriceA As Global.System.Data.DataColumn

        Private columnPriceA As Global.System.Data.DataColumn

        Private columnSupplyPrice As Global.System.Data.DataColumn

        Private columnPrice As Global.System.Data.DataColumn

        Private columnmedia_UniId As Global.System.Data.DataColumn

        Private columnmedia_SysActive As Global.System.Data.DataColumn

        Private columnmedia_Name As Global.System.Data.DataColumn

        Private columnPayIn As Global.System.Data.DataColumn

        Private columnPayOut As Global.System.Data.DataColumn

        Private columnUgyintezo As Global.System.Data.DataColumn

        Private columnIroda As Global.System.Data.DataColumn

        Private columnValuta As Global.System.Data.DataColumn

        Private columnPartner As Global.System.Data.DataColumn

        Private columnProgram As Global.System.Data.DataColumn

        Private columnProgName As Global.System.Data.DataColumn

        Private columnIndulasIdeje As Global.System.Data.DataColumn

        Private columnErtekesito As Global.System.Data.DataColumn

        Private columnMedia As Global.System.Data.DataColumn

        Private columnFoglalasszam As Global.System.Data.DataColumn

        Private columnFoglalasTipus As Global.System.Data.DataColumn

        Private columnFizetendo As Global.System.Data.DataColumn

        Private columnRogzito As Global.System.Data.DataColumn

        Private columnErtekesitoIroda As Global.System.Data.DataColumn

        Private columnSzamlazando As Global.System.Data.DataColumn

        Private columncountry_UniId As Global.System.Data.DataColumn

        Private columnUtasletszam As Global.System.Data.DataColumn

        Private columnVendegEjszakak As Global.System.Data.DataColumn

        Friend ReadOnly Property res_OnlyTransportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_OnlyTransport
            End Get
        End Property

        Friend ReadOnly Property res_StornoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_StornoDate
            End Get
        End Property

        Friend ReadOnly Property resstat_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresstat_Name
            End Get
        End Property

        Friend ReadOnly Property catalog_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncatalog_Name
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

        Friend ReadOnly Property client_CustomDeadlineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_CustomDeadline
            End Get
        End Property

        Friend ReadOnly Property client_CustomDeadlineDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_CustomDeadlineDays
            End Get
        End Property

        Friend ReadOnly Property client_GuideColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Guide
            End Get
        End Property

        Friend ReadOnly Property client_airline_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_airline_UniId
            End Get
        End Property

        Friend ReadOnly Property szervezo_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnszervezo_TechId
            End Get
        End Property

        Friend ReadOnly Property szervezo_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnszervezo_Name
            End Get
        End Property

        Friend ReadOnly Property prog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_UniId
            End Get
        End Property

        Friend ReadOnly Property prog_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_SysActive
            End Get
        End Property

        Friend ReadOnly Property prog_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Name
            End Get
        End Property

        Friend ReadOnly Property prog_progtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_progtype_UniId
            End Get
        End Property

        Friend ReadOnly Property prog_catalog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_catalog_UniId
            End Get
        End Property

        Friend ReadOnly Property prog_B2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_B2B
            End Get
        End Property

        Friend ReadOnly Property prog_B2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_B2C
            End Get
        End Property

        Friend ReadOnly Property prog_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Code
            End Get
        End Property

        Friend ReadOnly Property prog_WebHomePageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_WebHomePage
            End Get
        End Property

        Friend ReadOnly Property prog_tsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_ts
            End Get
        End Property

        Friend ReadOnly Property prog_organizer_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_organizer_UniId
            End Get
        End Property

        Friend ReadOnly Property prog_ServiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Service
            End Get
        End Property

        Friend ReadOnly Property prog_TurnHandlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_TurnHandler
            End Get
        End Property

        Friend ReadOnly Property prog_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Active
            End Get
        End Property

        Friend ReadOnly Property prog_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Comment
            End Get
        End Property

        Friend ReadOnly Property prog_AllowMoreTurnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_AllowMoreTurn
            End Get
        End Property

        Friend ReadOnly Property prog_RoundtourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Roundtour
            End Get
        End Property

        Friend ReadOnly Property prog_UniId_TOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_UniId_TO
            End Get
        End Property

        Friend ReadOnly Property prog_trag_UniId_TOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_trag_UniId_TO
            End Get
        End Property

        Friend ReadOnly Property SupplyPriceAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupplyPriceA
            End Get
        End Property

        Friend ReadOnly Property PriceAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceA
            End Get
        End Property

        Friend ReadOnly Property SupplyPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupplyPrice
            End Get
        End Property

        Friend ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property

        Friend ReadOnly Property media_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmedia_UniId
            End Get
        End Property

        Friend ReadOnly Property media_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmedia_SysActive
            End Get
        End Property

        Friend ReadOnly Property media_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmedia_Name
            End Get
        End Property

        Friend ReadOnly Property PayInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayIn
            End Get
        End Property

        Friend ReadOnly Property PayOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayOut
            End Get
        End Property

        Friend ReadOnly Property UgyintezoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUgyintezo
            End Get
        End Property

        Friend ReadOnly Property IrodaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIroda
            End Get
        End Property

        Friend ReadOnly Property ValutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValuta
            End Get
        End Property

        Friend ReadOnly Property PartnerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartner
            End Get
        End Property

        Friend ReadOnly Property ProgramColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgram
            End Get
        End Property

        Friend ReadOnly Property ProgNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgName
            End Get
        End Property

        Friend ReadOnly Property IndulasIdejeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndulasIdeje
            End Get
        End Property

        Friend ReadOnly Property ErtekesitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErtekesito
            End Get
        End Property

        Friend ReadOnly Property MediaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedia
            End Get
        End Property

        Friend ReadOnly Property FoglalasszamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoglalasszam
            End Get
        End Property

        Friend ReadOnly Property FoglalasTipusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoglalasTipus
            End Get
        End Property

        Friend ReadOnly Property FizetendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFizetendo
            End Get
        End Property

        Friend ReadOnly Property RogzitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRogzito
            End Get
        End Property

        Friend ReadOnly Property ErtekesitoIrodaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErtekesitoIroda
            End Get
        End Property

        Friend ReadOnly Property SzamlazandoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSzamlazando
            End Get
        End Property

        Friend ReadOnly Property country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_UniId
            End Get
        End Property

        Friend ReadOnly Property UtasletszamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtasletszam
            End Get
        End Property

        Friend ReadOnly Property VendegEjszakakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendegEjszakak
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As isvReservationRow
            Get
                Return CType(Me.Rows(index), isvReservationRow)
            End Get
        End Property

        Public Overloads Sub AddisvReservationRow(ByVal row As isvReservationRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddisvReservationRow(ByVal office_UniId As Integer, ByVal office_TechId As Integer, ByVal office_SysActive As Boolean, ByVal office_center_TechId As Integer, ByVal office_Name As String, ByVal office_PostCode As String, ByVal office_City As String, ByVal office_Address As String, ByVal office_Telephone As String, ByVal office_Fax As String, ByVal office_Email As String, ByVal office_Contact As String, ByVal office_NUCode As String, ByVal office_IATA As String, ByVal office_Active As Boolean, ByVal office_QUALARA_UniId As Integer, ByVal office_trag_UniId As Integer, ByVal office_PCC As String, ByVal office_FilterFlightTickets As Boolean, ByVal office_DefaultDiscountPercent As Integer, ByVal office_DiscountModifiable As Boolean, ByVal office_SmtpHost As String, ByVal office_SmtpPort As Integer, ByVal office_SmtpLogin As String, ByVal office_SmtpPassword As String, ByVal office_SmtpSubject As String, ByVal office_SmtpTo As String, ByVal office_DefaultPrinterName As String, ByVal office_DefaultPrinterTray As String, ByVal office_BookkeepingCode As String, ByVal office_CanInsuranceFromReservation As Boolean, ByVal office_CanCancellationInsurance As Boolean, ByVal office_AtlasCode As String, ByVal office_NorrivikCode As String, ByVal user_UniId As Integer, ByVal user_TechId As Integer, ByVal user_SysActive As Boolean, ByVal user_office_TechId As Integer, ByVal user_changeoffice_TechId As Integer, ByVal user_ChangeDateTo As Date, ByVal user_ChangeDateFrom As Date, ByVal user_Login() As Byte, ByVal user_Password() As Byte, ByVal user_Name As String, ByVal user_Nick As String, ByVal user_Active As Boolean, ByVal user_Code As String, ByVal user_Activity As String, ByVal user_DateOfBirth As Date, ByVal user_BirthPlace As String, ByVal user_MotherName As String, ByVal user_MaidenName As String, ByVal user_IDCardNumber As String, ByVal user_TAJNumber As String, ByVal user_TaxNumber As String, ByVal user_PensionOrg As String, ByVal user_PensionNumber As String, ByVal user_DateOfJoin As Date, ByVal user_DateOfLeave As Date, ByVal user_Holidays As Byte, ByVal user_Locale As String, ByVal user_Organizer As Boolean, ByVal user_Division As String, ByVal user_RelnotesTimestamp As Date, ByVal user_AllOffice As Boolean, ByVal user_WorkTimeOnly As Boolean, ByVal curr_UniId As Integer, ByVal curr_SysActive As Boolean, ByVal curr_Name As String, ByVal curr_LongName As String, ByVal curr_Cent As String, ByVal res_UniId As Integer, ByVal res_TechId As Integer, ByVal res_SysActive As Boolean, ByVal res_client_TechId_TourOperator As Integer, ByVal res_client_TechId_Sales As Integer, ByVal res_user_TechId As Integer, ByVal res_office_TechId As Integer, ByVal res_curr_UniId As Integer, ByVal res_client_TechId As Integer, ByVal res_resstat_UniId As Integer, ByVal res_restype_UniId As Integer, ByVal res_program_UniId As Integer, ByVal res_catalog_UniId As Integer, ByVal res_transtype_UniId As Integer, ByVal res_Number As String, ByVal res_NumberSales As String, ByVal res_PositionNumber As String, ByVal res_DateFrom As Date, ByVal res_DateTo As Date, ByVal res_BookingDate As Date, ByVal res_ConditionalDate As Date, ByVal res_DeadlineDate As Date, ByVal res_Adult As Byte, ByVal res_Child As Byte, ByVal res_Infant As Byte, ByVal res_Comment As String, ByVal res_Price As Decimal, ByVal res_Margin As Decimal, ByVal res_Brokerage As Decimal, ByVal res_Discount As Decimal, ByVal res_ContractPrinted As Boolean, ByVal res_VoucherPrinted As Boolean, ByVal res_OrderFormPrinted As Boolean, ByVal res_TravCondPrinted As Boolean, ByVal res_TravelTicketPrinted As Boolean, ByVal res_ClientName As String, ByVal res_ClientPostCode As String, ByVal res_ClientCity As String, ByVal res_ClientAddress As String, ByVal res_ClientCountry_UniId As Integer, ByVal res_ClientPhone As String, ByVal res_ClientMobile As String, ByVal res_ClientFax As String, ByVal res_ClientMail As String, ByVal res_Program As String, ByVal res_ConfirmationPrinted As Boolean, ByVal res_SubNumber As String, ByVal res_admin_TechId As Integer, ByVal res_orgstatus_UniId As Integer, ByVal res_Several As Boolean, ByVal res_Accomodation As String, ByVal res_ResellerAgent As Boolean, ByVal res_ResellerConsignee As Boolean, ByVal res_media_UniId As Integer, ByVal res_StornoInsurance As Boolean, ByVal res_OnlyTransport As Boolean, ByVal res_StornoDate As Date, ByVal resstat_Name As String, ByVal catalog_Name As String, ByVal client_UniId As Integer, ByVal client_TechId As Integer, ByVal client_SysActive As Boolean, ByVal client_office_TechId As Integer, ByVal client_user_TechId As Integer, ByVal client_clienttype_UniId As Integer, ByVal client_country_UniId As Integer, ByVal client_trag_UniId As Integer, ByVal client_Name As String, ByVal client_CompressedName As String, ByVal client_Code As String, ByVal client_Date As Date, ByVal client_KeepBookingClientCode As String, ByVal client_Active As Boolean, ByVal client_TAXNumber As String, ByVal client_BankName As String, ByVal client_Client As Boolean, ByVal client_Supplier As Boolean, ByVal client_ClientBookingCode As String, ByVal client_SupplierBookingCode As String, ByVal client_Organizer As Boolean, ByVal client_Reseller As Boolean, ByVal client_OrganizerAgent As Boolean, ByVal client_OrganizerConsignee As Boolean, ByVal client_OrganizerMixed As Boolean, ByVal client_ResellerAgent As Boolean, ByVal client_ResellerConsignee As Boolean, ByVal client_ResellerMixed As Boolean, ByVal client_Representation As Boolean, ByVal client_client_TechId As Integer, ByVal client_Comment As String, ByVal client_B2C As Boolean, ByVal client_B2B As Boolean, ByVal client_ContactName As String, ByVal client_ContactPhone As String, ByVal client_Delivered As Boolean, ByVal client_airline_BSPCode As String, ByVal client_PCC As String, ByVal client_CustomDeadline As Boolean, ByVal client_CustomDeadlineDays As Integer, ByVal client_Guide As String, ByVal client_airline_UniId As Integer, ByVal szervezo_TechId As Integer, ByVal szervezo_Name As String, ByVal prog_UniId As Integer, ByVal prog_SysActive As Boolean, ByVal prog_Name As String, ByVal prog_progtype_UniId As Integer, ByVal prog_catalog_UniId As Integer, ByVal prog_B2B As Boolean, ByVal prog_B2C As Boolean, ByVal prog_Code As String, ByVal prog_WebHomePage As String, ByVal prog_ts As Date, ByVal prog_organizer_UniId As Integer, ByVal prog_Service As String, ByVal prog_TurnHandler As Boolean, ByVal prog_Active As Boolean, ByVal prog_Comment As String, ByVal prog_AllowMoreTurn As Boolean, ByVal prog_Roundtour As Boolean, ByVal prog_UniId_TO As Integer, ByVal prog_trag_UniId_TO As Integer, ByVal SupplyPriceA As Decimal, ByVal PriceA As Decimal, ByVal SupplyPrice As Decimal, ByVal Price As Decimal, ByVal media_UniId As Integer, ByVal media_SysActive As Boolean, ByVal media_Name As String, ByVal PayIn As Decimal, ByVal PayOut As Decimal, ByVal Ugyintezo As Integer, ByVal Iroda As Integer, ByVal Valuta As Integer, ByVal Partner As Integer, ByVal Program As Integer, ByVal ProgName As String, ByVal IndulasIdeje As Date, ByVal Ertekesito As Integer, ByVal Media As String, ByVal Foglalasszam As String, ByVal FoglalasTipus As Byte, ByVal Fizetendo As Decimal, ByVal Rogzito As String, ByVal ErtekesitoIroda As String, ByVal Szamlazando As Decimal, ByVal country_UniId As Integer, ByVal Utasletszam As Integer, ByVal VendegEjszakak As Integer) As isvReservationRow
            Dim rowisvReservationRow As isvReservationRow = CType(Me.NewRow, isvReservationRow)
            Dim columnValuesArray() As Object = New Object() {office_UniId, office_TechId, office_SysActive, office_center_TechId, office_Name, office_PostCode, office_City, office_Address, office_Telephone, office_Fax, office_Email, office_Contact, office_NUCode, office_IATA, office_Active, office_QUALARA_UniId, office_trag_UniId, office_PCC, office_FilterFlightTickets, office_DefaultDiscountPercent, office_DiscountModifiable, office_SmtpHost, office_SmtpPort, office_SmtpLogin, office_SmtpPassword, office_SmtpSubject, office_SmtpTo, office_DefaultPrinterName, office_DefaultPrinterTray, office_BookkeepingCode, office_CanInsuranceFromReservation, office_CanCancellationInsurance, office_AtlasCode, office_NorrivikCode, user_UniId, user_TechId, user_SysActive, user_office_TechId, user_changeoffice_TechId, user_ChangeDateTo, user_ChangeDateFrom, user_Login, user_Password, user_Name, user_Nick, user_Active, user_Code, user_Activity, user_DateOfBirth, user_BirthPlace, user_MotherName, user_MaidenName, user_IDCardNumber, user_TAJNumber, user_TaxNumber, user_PensionOrg, user_PensionNumber, user_DateOfJoin, user_DateOfLeave, user_Holidays, user_Locale, user_Organizer, user_Division, user_RelnotesTimestamp, user_AllOffice, user_WorkTimeOnly, curr_UniId, curr_SysActive, curr_Name, curr_LongName, curr_Cent, res_UniId, res_TechId, res_SysActive, res_client_TechId_TourOperator, res_client_TechId_Sales, res_user_TechId, res_office_TechId, res_curr_UniId, res_client_TechId, res_resstat_UniId, res_restype_UniId, res_program_UniId, res_catalog_UniId, res_transtype_UniId, res_Number, res_NumberSales, res_PositionNumber, res_DateFrom, res_DateTo, res_BookingDate, res_ConditionalDate, res_DeadlineDate, res_Adult, res_Child, res_Infant, res_Comment, res_Price, res_Margin, res_Brokerage, res_Discount, res_ContractPrinted, res_VoucherPrinted, res_OrderFormPrinted, res_TravCondPrinted, res_TravelTicketPrinted, res_ClientName, res_ClientPostCode, res_ClientCity, res_ClientAddress, res_ClientCountry_UniId, res_ClientPhone, res_ClientMobile, res_ClientFax, res_ClientMail, res_Program, res_ConfirmationPrinted, res_SubNumber, res_admin_TechId, res_orgstatus_UniId, res_Several, res_Accomodation, res_ResellerAgent, res_ResellerConsignee, res_media_UniId, res_StornoInsurance, res_OnlyTransport, res_StornoDate, resstat_Name, catalog_Name, client_UniId, client_TechId, client_SysActive, client_office_TechId, client_user_TechId, client_clienttype_UniId, client_country_UniId, client_trag_UniId, client_Name, client_CompressedName, client_Code, client_Date, client_KeepBookingClientCode, client_Active, client_TAXNumber, client_BankName, client_Client, client_Supplier, client_ClientBookingCode, client_SupplierBookingCode, client_Organizer, client_Reseller, client_OrganizerAgent, client_OrganizerConsignee, client_OrganizerMixed, client_ResellerAgent, client_ResellerConsignee, client_ResellerMixed, client_Representation, client_client_TechId, client_Comment, client_B2C, client_B2B, client_ContactName, client_ContactPhone, client_Delivered, client_airline_BSPCode, client_PCC, client_CustomDeadline, client_CustomDeadlineDays, client_Guide, client_airline_UniId, szervezo_TechId, szervezo_Name, prog_UniId, prog_SysActive, prog_Name, prog_progtype_UniId, prog_catalog_UniId, prog_B2B, prog_B2C, prog_Code, prog_WebHomePage, prog_ts, prog_organizer_UniId, prog_Service, prog_TurnHandler, prog_Active, prog_Comment, prog_AllowMoreTurn, prog_Roundtour, prog_UniId_TO, prog_trag_UniId_TO, SupplyPriceA, PriceA, SupplyPrice, Price, media_UniId, media_SysActive, media_Name, PayIn, PayOut, Ugyintezo, Iroda, Valuta, Partner, Program, ProgName, IndulasIdeje, Ertekesito, Media, Foglalasszam, FoglalasTipus, Fizetendo, Rogzito, ErtekesitoIroda, Szamlazando, country_UniId, Utasletszam, VendegEjszakak}
            rowisvReservationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowisvReservationRow)
            Return rowisvReservationRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvReservationDataTable = CType(MyBase.Clone, isvReservationDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvReservationDataTable()
        End Function

    End Class

End Class
