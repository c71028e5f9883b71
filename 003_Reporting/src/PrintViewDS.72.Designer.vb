Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvReservationPassengerDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnres_BookingDate As Global.System.Data.DataColumn
        
        Private columnres_ConditionalDate As Global.System.Data.DataColumn
        
        Private columnres_DeadlineDate As Global.System.Data.DataColumn
        
        Private columnres_Adult As Global.System.Data.DataColumn
        
        Private columnres_Child As Global.System.Data.DataColumn
        
        Private columnres_Infant As Global.System.Data.DataColumn
        
        Private columnres_Comment As Global.System.Data.DataColumn
        
        Private columnres_Price As Global.System.Data.DataColumn
        
        Private columnres_Margin As Global.System.Data.DataColumn
        
        Private columnres_Brokerage As Global.System.Data.DataColumn
        
        Private columnres_Discount As Global.System.Data.DataColumn
        
        Private columnres_ContractPrinted As Global.System.Data.DataColumn
        
        Private columnres_VoucherPrinted As Global.System.Data.DataColumn
        
        Private columnres_OrderFormPrinted As Global.System.Data.DataColumn
        
        Private columnres_TravCondPrinted As Global.System.Data.DataColumn
        
        Private columnres_TravelTicketPrinted As Global.System.Data.DataColumn
        
        Private columnres_ClientName As Global.System.Data.DataColumn
        
        Private columnres_ClientPostCode As Global.System.Data.DataColumn
        
        Private columnres_ClientCity As Global.System.Data.DataColumn
        
        Private columnres_ClientAddress As Global.System.Data.DataColumn
        
        Private columnres_ClientCountry_UniId As Global.System.Data.DataColumn
        
        Private columnres_ClientPhone As Global.System.Data.DataColumn
        
        Private columnres_ClientMobile As Global.System.Data.DataColumn
        
        Private columnres_ClientFax As Global.System.Data.DataColumn
        
        Private columnres_ClientMail As Global.System.Data.DataColumn
        
        Private columnres_Program As Global.System.Data.DataColumn
        
        Private columnres_ConfirmationPrinted As Global.System.Data.DataColumn
        
        Private columnres_SubNumber As Global.System.Data.DataColumn
        
        Private columnres_admin_TechId As Global.System.Data.DataColumn
        
        Private columnres_orgstatus_UniId As Global.System.Data.DataColumn
        
        Private columnres_Several As Global.System.Data.DataColumn
        
        Private columnres_Accomodation As Global.System.Data.DataColumn
        
        Private columnres_ResellerAgent As Global.System.Data.DataColumn
        
        Private columnres_ResellerConsignee As Global.System.Data.DataColumn
        
        Private columnres_media_UniId As Global.System.Data.DataColumn
        
        Private columnres_StornoInsurance As Global.System.Data.DataColumn
        
        Private columnres_OnlyTransport As Global.System.Data.DataColumn
        
        Private columnres_StornoDate As Global.System.Data.DataColumn
        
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
        
        Private columnmedia_UniId As Global.System.Data.DataColumn
        
        Private columnmedia_SysActive As Global.System.Data.DataColumn
        
        Private columnmedia_Name As Global.System.Data.DataColumn
        
        Private columnIroda As Global.System.Data.DataColumn
        
        Private columnValuta As Global.System.Data.DataColumn
        
        Private columnPartner As Global.System.Data.DataColumn
        
        Private columnProgram As Global.System.Data.DataColumn
        
        Private columnIndulasIdeje As Global.System.Data.DataColumn
        
        Private columnKatalogus As Global.System.Data.DataColumn
        
        Private columncatalog_Name As Global.System.Data.DataColumn
        
        Private columnTrag_UID As Global.System.Data.DataColumn
        
        Private columnFoglalas As Global.System.Data.DataColumn
        
        Private columnresdet_DateFrom As Global.System.Data.DataColumn
        
        Private columnresdet_DateTo As Global.System.Data.DataColumn
        
        Private columnmist_Name As Global.System.Data.DataColumn
        
        Friend ReadOnly Property res_BookingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_BookingDate
            End Get
        End Property
        
        Friend ReadOnly Property res_ConditionalDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ConditionalDate
            End Get
        End Property
        
        Friend ReadOnly Property res_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DeadlineDate
            End Get
        End Property
        
        Friend ReadOnly Property res_AdultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Adult
            End Get
        End Property
        
        Friend ReadOnly Property res_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Child
            End Get
        End Property
        
        Friend ReadOnly Property res_InfantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Infant
            End Get
        End Property
        
        Friend ReadOnly Property res_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Comment
            End Get
        End Property
        
        Friend ReadOnly Property res_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Price
            End Get
        End Property
        
        Friend ReadOnly Property res_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Margin
            End Get
        End Property
        
        Friend ReadOnly Property res_BrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Brokerage
            End Get
        End Property
        
        Friend ReadOnly Property res_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Discount
            End Get
        End Property
        
        Friend ReadOnly Property res_ContractPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ContractPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_VoucherPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_VoucherPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_OrderFormPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_OrderFormPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_TravCondPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TravCondPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_TravelTicketPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TravelTicketPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientName
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientPostCode
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientCity
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientAddress
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientCountry_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientCountry_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientPhone
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientMobile
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientFax
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientMail
            End Get
        End Property
        
        Friend ReadOnly Property res_ProgramColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Program
            End Get
        End Property
        
        Friend ReadOnly Property res_ConfirmationPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ConfirmationPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_SubNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_SubNumber
            End Get
        End Property
        
        Friend ReadOnly Property res_admin_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_admin_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_orgstatus_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_orgstatus_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_SeveralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Several
            End Get
        End Property
        
        Friend ReadOnly Property res_AccomodationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Accomodation
            End Get
        End Property
        
        Friend ReadOnly Property res_ResellerAgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ResellerAgent
            End Get
        End Property
        
        Friend ReadOnly Property res_ResellerConsigneeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ResellerConsignee
            End Get
        End Property
        
        Friend ReadOnly Property res_media_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_media_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_StornoInsuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_StornoInsurance
            End Get
        End Property
        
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
        
        Friend ReadOnly Property IndulasIdejeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndulasIdeje
            End Get
        End Property
        
        Friend ReadOnly Property KatalogusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKatalogus
            End Get
        End Property
        
        Friend ReadOnly Property catalog_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncatalog_Name
            End Get
        End Property
        
        Friend ReadOnly Property Trag_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrag_UID
            End Get
        End Property
        
        Friend ReadOnly Property FoglalasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoglalas
            End Get
        End Property
        
        Friend ReadOnly Property resdet_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property resdet_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property mist_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmist_Name
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As isvReservationPassengerRow
            Get
                Return CType(Me.Rows(index),isvReservationPassengerRow)
            End Get
        End Property
        
        Public Overloads Sub AddisvReservationPassengerRow(ByVal row As isvReservationPassengerRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddisvReservationPassengerRow( _
                    ByVal respass_UniId As Integer,  _
                    ByVal respass_SysActive As Boolean,  _
                    ByVal respass_pass_TechId As Integer,  _
                    ByVal respass_res_TechId As Integer,  _
                    ByVal respass_Name As String,  _
                    ByVal respass_DateOfBirth As Date,  _
                    ByVal respass_Child As Boolean,  _
                    ByVal respass_Main As Boolean,  _
                    ByVal respass_seat_UniId_There As Integer,  _
                    ByVal respass_seat_UniId_Back As Integer,  _
                    ByVal respass_busstation_UniIdThere As Integer,  _
                    ByVal respass_busstation_UniIdBack As Integer,  _
                    ByVal respass_mister_UniId As Integer,  _
                    ByVal respass_accom_UniId As Integer,  _
                    ByVal respass_insdet_UniId As Integer,  _
                    ByVal office_UniId As Integer,  _
                    ByVal office_TechId As Integer,  _
                    ByVal office_SysActive As Boolean,  _
                    ByVal office_center_TechId As Integer,  _
                    ByVal office_Name As String,  _
                    ByVal office_PostCode As String,  _
                    ByVal office_City As String,  _
                    ByVal office_Address As String,  _
                    ByVal office_Telephone As String,  _
                    ByVal office_Fax As String,  _
                    ByVal office_Email As String,  _
                    ByVal office_Contact As String,  _
                    ByVal office_NUCode As String,  _
                    ByVal office_IATA As String,  _
                    ByVal office_Active As Boolean,  _
                    ByVal office_QUALARA_UniId As Integer,  _
                    ByVal office_trag_UniId As Integer,  _
                    ByVal office_PCC As String,  _
                    ByVal office_FilterFlightTickets As Boolean,  _
                    ByVal office_DefaultDiscountPercent As Integer,  _
                    ByVal office_DiscountModifiable As Boolean,  _
                    ByVal office_SmtpHost As String,  _
                    ByVal office_SmtpPort As Integer,  _
                    ByVal office_SmtpLogin As String,  _
                    ByVal office_SmtpPassword As String,  _
                    ByVal office_SmtpSubject As String,  _
                    ByVal office_SmtpTo As String,  _
                    ByVal office_DefaultPrinterName As String,  _
                    ByVal office_DefaultPrinterTray As String,  _
                    ByVal office_BookkeepingCode As String,  _
                    ByVal office_CanInsuranceFromReservation As Boolean,  _
                    ByVal office_CanCancellationInsurance As Boolean,  _
                    ByVal office_AtlasCode As String,  _
                    ByVal office_NorrivikCode As String,  _
                    ByVal user_UniId As Integer,  _
                    ByVal user_TechId As Integer,  _
                    ByVal user_SysActive As Boolean,  _
                    ByVal user_office_TechId As Integer,  _
                    ByVal user_changeoffice_TechId As Integer,  _
                    ByVal user_ChangeDateTo As Date,  _
                    ByVal user_ChangeDateFrom As Date,  _
                    ByVal user_Login() As Byte,  _
                    ByVal user_Password() As Byte,  _
                    ByVal user_Name As String,  _
                    ByVal user_Nick As String,  _
                    ByVal user_Active As Boolean,  _
                    ByVal user_Code As String,  _
                    ByVal user_Activity As String,  _
                    ByVal user_DateOfBirth As Date,  _
                    ByVal user_BirthPlace As String,  _
                    ByVal user_MotherName As String,  _
                    ByVal user_MaidenName As String,  _
                    ByVal user_IDCardNumber As String,  _
                    ByVal user_TAJNumber As String,  _
                    ByVal user_TaxNumber As String,  _
                    ByVal user_PensionOrg As String,  _
                    ByVal user_PensionNumber As String,  _
                    ByVal user_DateOfJoin As Date,  _
                    ByVal user_DateOfLeave As Date,  _
                    ByVal user_Holidays As Byte,  _
                    ByVal user_Locale As String,  _
                    ByVal user_Organizer As Boolean,  _
                    ByVal user_Division As String,  _
                    ByVal user_RelnotesTimestamp As Date,  _
                    ByVal user_AllOffice As Boolean,  _
                    ByVal user_WorkTimeOnly As Boolean,  _
                    ByVal curr_UniId As Integer,  _
                    ByVal curr_SysActive As Boolean,  _
                    ByVal curr_Name As String,  _
                    ByVal curr_LongName As String,  _
                    ByVal curr_Cent As String,  _
                    ByVal prog_UniId As Integer,  _
                    ByVal prog_SysActive As Boolean,  _
                    ByVal prog_Name As String,  _
                    ByVal prog_progtype_UniId As Integer,  _
                    ByVal prog_catalog_UniId As Integer,  _
                    ByVal prog_B2B As Boolean,  _
                    ByVal prog_B2C As Boolean,  _
                    ByVal prog_Code As String,  _
                    ByVal prog_WebHomePage As String,  _
                    ByVal prog_ts As Date,  _
                    ByVal prog_organizer_UniId As Integer,  _
                    ByVal prog_Service As String,  _
                    ByVal prog_TurnHandler As Boolean,  _
                    ByVal prog_Active As Boolean,  _
                    ByVal prog_Comment As String,  _
                    ByVal prog_AllowMoreTurn As Boolean,  _
                    ByVal prog_Roundtour As Boolean,  _
                    ByVal prog_IsB2B As Boolean,  _
                    ByVal prog_trag_UniId As Integer,  _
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
                    ByVal media_UniId As Integer,  _
                    ByVal media_SysActive As Boolean,  _
                    ByVal media_Name As String,  _
                    ByVal Iroda As Integer,  _
                    ByVal Valuta As Integer,  _
                    ByVal Partner As Integer,  _
                    ByVal Program As Integer,  _
                    ByVal IndulasIdeje As Date,  _
                    ByVal Katalogus As Integer,  _
                    ByVal catalog_Name As String,  _
                    ByVal Trag_UID As String,  _
                    ByVal Foglalas As String,  _
                    ByVal resdet_DateFrom As Date,  _
                    ByVal resdet_DateTo As Date,  _
                    ByVal mist_Name As String) As isvReservationPassengerRow
            Dim rowisvReservationPassengerRow As isvReservationPassengerRow = CType(Me.NewRow,isvReservationPassengerRow)
            Dim columnValuesArray() As Object = New Object() {respass_UniId, respass_SysActive, respass_pass_TechId, respass_res_TechId, respass_Name, respass_DateOfBirth, respass_Child, respass_Main, respass_seat_UniId_There, respass_seat_UniId_Back, respass_busstation_UniIdThere, respass_busstation_UniIdBack, respass_mister_UniId, respass_accom_UniId, respass_insdet_UniId, office_UniId, office_TechId, office_SysActive, office_center_TechId, office_Name, office_PostCode, office_City, office_Address, office_Telephone, office_Fax, office_Email, office_Contact, office_NUCode, office_IATA, office_Active, office_QUALARA_UniId, office_trag_UniId, office_PCC, office_FilterFlightTickets, office_DefaultDiscountPercent, office_DiscountModifiable, office_SmtpHost, office_SmtpPort, office_SmtpLogin, office_SmtpPassword, office_SmtpSubject, office_SmtpTo, office_DefaultPrinterName, office_DefaultPrinterTray, office_BookkeepingCode, office_CanInsuranceFromReservation, office_CanCancellationInsurance, office_AtlasCode, office_NorrivikCode, user_UniId, user_TechId, user_SysActive, user_office_TechId, user_changeoffice_TechId, user_ChangeDateTo, user_ChangeDateFrom, user_Login, user_Password, user_Name, user_Nick, user_Active, user_Code, user_Activity, user_DateOfBirth, user_BirthPlace, user_MotherName, user_MaidenName, user_IDCardNumber, user_TAJNumber, user_TaxNumber, user_PensionOrg, user_PensionNumber, user_DateOfJoin, user_DateOfLeave, user_Holidays, user_Locale, user_Organizer, user_Division, user_RelnotesTimestamp, user_AllOffice, user_WorkTimeOnly, curr_UniId, curr_SysActive, curr_Name, curr_LongName, curr_Cent, prog_UniId, prog_SysActive, prog_Name, prog_progtype_UniId, prog_catalog_UniId, prog_B2B, prog_B2C, prog_Code, prog_WebHomePage, prog_ts, prog_organizer_UniId, prog_Service, prog_TurnHandler, prog_Active, prog_Comment, prog_AllowMoreTurn, prog_Roundtour, prog_IsB2B, prog_trag_UniId, res_UniId, res_TechId, res_SysActive, res_client_TechId_TourOperator, res_client_TechId_Sales, res_user_TechId, res_office_TechId, res_curr_UniId, res_client_TechId, res_resstat_UniId, res_restype_UniId, res_program_UniId, res_catalog_UniId, res_transtype_UniId, res_Number, res_NumberSales, res_PositionNumber, res_DateFrom, res_DateTo, res_BookingDate, res_ConditionalDate, res_DeadlineDate, res_Adult, res_Child, res_Infant, res_Comment, res_Price, res_Margin, res_Brokerage, res_Discount, res_ContractPrinted, res_VoucherPrinted, res_OrderFormPrinted, res_TravCondPrinted, res_TravelTicketPrinted, res_ClientName, res_ClientPostCode, res_ClientCity, res_ClientAddress, res_ClientCountry_UniId, res_ClientPhone, res_ClientMobile, res_ClientFax, res_ClientMail, res_Program, res_ConfirmationPrinted, res_SubNumber, res_admin_TechId, res_orgstatus_UniId, res_Several, res_Accomodation, res_ResellerAgent, res_ResellerConsignee, res_media_UniId, res_StornoInsurance, res_OnlyTransport, res_StornoDate, client_UniId, client_TechId, client_SysActive, client_office_TechId, client_user_TechId, client_clienttype_UniId, client_country_UniId, client_trag_UniId, client_Name, client_CompressedName, client_Code, client_Date, client_KeepBookingClientCode, client_Active, client_TAXNumber, client_BankName, client_Client, client_Supplier, client_ClientBookingCode, client_SupplierBookingCode, client_Organizer, client_Reseller, client_OrganizerAgent, client_OrganizerConsignee, client_OrganizerMixed, client_ResellerAgent, client_ResellerConsignee, client_ResellerMixed, client_Representation, client_client_TechId, client_Comment, client_B2C, client_B2B, client_ContactName, client_ContactPhone, client_Delivered, client_airline_BSPCode, client_PCC, media_UniId, media_SysActive, media_Name, Iroda, Valuta, Partner, Program, IndulasIdeje, Katalogus, catalog_Name, Trag_UID, Foglalas, resdet_DateFrom, resdet_DateTo, mist_Name}
            rowisvReservationPassengerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowisvReservationPassengerRow)
            Return rowisvReservationPassengerRow
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvReservationPassengerDataTable = CType(MyBase.Clone,isvReservationPassengerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvReservationPassengerDataTable()
        End Function
        
    End Class
    
End Class
