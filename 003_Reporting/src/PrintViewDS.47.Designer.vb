Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvReservationWithoutInvoiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnuser_ChangeDateFrom As Global.System.Data.DataColumn
        
        Private columnuser_Login As Global.System.Data.DataColumn
        
        Private columnuser_Password As Global.System.Data.DataColumn
        
        Private columnuser_Name As Global.System.Data.DataColumn
        
        Private columnuser_Nick As Global.System.Data.DataColumn
        
        Private columnuser_Active As Global.System.Data.DataColumn
        
        Private columnuser_Code As Global.System.Data.DataColumn
        
        Private columnuser_Activity As Global.System.Data.DataColumn
        
        Private columnuser_DateOfBirth As Global.System.Data.DataColumn
        
        Private columnuser_BirthPlace As Global.System.Data.DataColumn
        
        Private columnuser_MotherName As Global.System.Data.DataColumn
        
        Private columnuser_MaidenName As Global.System.Data.DataColumn
        
        Private columnuser_IDCardNumber As Global.System.Data.DataColumn
        
        Private columnuser_TAJNumber As Global.System.Data.DataColumn
        
        Private columnuser_TaxNumber As Global.System.Data.DataColumn
        
        Private columnuser_PensionOrg As Global.System.Data.DataColumn
        
        Private columnuser_PensionNumber As Global.System.Data.DataColumn
        
        Private columnuser_DateOfJoin As Global.System.Data.DataColumn
        
        Private columnuser_DateOfLeave As Global.System.Data.DataColumn
        
        Private columnuser_Holidays As Global.System.Data.DataColumn
        
        Private columnuser_Locale As Global.System.Data.DataColumn
        
        Private columnuser_Organizer As Global.System.Data.DataColumn
        
        Private columnuser_Division As Global.System.Data.DataColumn
        
        Private columnuser_RelnotesTimestamp As Global.System.Data.DataColumn
        
        Private columnuser_AllOffice As Global.System.Data.DataColumn
        
        Private columncurr_UniId As Global.System.Data.DataColumn
        
        Private columncurr_SysActive As Global.System.Data.DataColumn
        
        Private columncurr_Name As Global.System.Data.DataColumn
        
        Private columncurr_LongName As Global.System.Data.DataColumn
        
        Private columncurr_Cent As Global.System.Data.DataColumn
        
        Private columnres_UniId As Global.System.Data.DataColumn
        
        Private columnres_TechId As Global.System.Data.DataColumn
        
        Private columnres_SysActive As Global.System.Data.DataColumn
        
        Private columnres_client_TechId_TourOperator As Global.System.Data.DataColumn
        
        Private columnres_client_TechId_Sales As Global.System.Data.DataColumn
        
        Private columnres_user_TechId As Global.System.Data.DataColumn
        
        Private columnres_office_TechId As Global.System.Data.DataColumn
        
        Private columnres_curr_UniId As Global.System.Data.DataColumn
        
        Private columnres_client_TechId As Global.System.Data.DataColumn
        
        Private columnres_resstat_UniId As Global.System.Data.DataColumn
        
        Private columnres_restype_UniId As Global.System.Data.DataColumn
        
        Private columnres_program_UniId As Global.System.Data.DataColumn
        
        Private columnres_catalog_UniId As Global.System.Data.DataColumn
        
        Private columnres_transtype_UniId As Global.System.Data.DataColumn
        
        Private columnres_Number As Global.System.Data.DataColumn
        
        Private columnres_NumberSales As Global.System.Data.DataColumn
        
        Private columnres_PositionNumber As Global.System.Data.DataColumn
        
        Private columnres_DateFrom As Global.System.Data.DataColumn
        
        Private columnres_DateTo As Global.System.Data.DataColumn
        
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
        
        Private columnrespass_UniId As Global.System.Data.DataColumn
        
        Private columnrespass_SysActive As Global.System.Data.DataColumn
        
        Private columnrespass_pass_TechId As Global.System.Data.DataColumn
        
        Private columnrespass_res_TechId As Global.System.Data.DataColumn
        
        Private columnrespass_Name As Global.System.Data.DataColumn
        
        Private columnrespass_DateOfBirth As Global.System.Data.DataColumn
        
        Private columnrespass_Child As Global.System.Data.DataColumn
        
        Private columnrespass_Main As Global.System.Data.DataColumn
        
        Private columnrespass_seat_UniId_There As Global.System.Data.DataColumn
        
        Private columnrespass_seat_UniId_Back As Global.System.Data.DataColumn
        
        Private columnrespass_busstation_UniIdThere As Global.System.Data.DataColumn
        
        Private columnrespass_busstation_UniIdBack As Global.System.Data.DataColumn
        
        Private columnrespass_mister_UniId As Global.System.Data.DataColumn
        
        Private columnrespass_accom_UniId As Global.System.Data.DataColumn
        
        Private columnrespass_ins_UniId As Global.System.Data.DataColumn
        
        Friend ReadOnly Property user_ChangeDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_ChangeDateFrom
            End Get
        End Property
        
        Friend ReadOnly Property user_LoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Login
            End Get
        End Property
        
        Friend ReadOnly Property user_PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Password
            End Get
        End Property
        
        Friend ReadOnly Property user_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Name
            End Get
        End Property
        
        Friend ReadOnly Property user_NickColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Nick
            End Get
        End Property
        
        Friend ReadOnly Property user_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Active
            End Get
        End Property
        
        Friend ReadOnly Property user_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Code
            End Get
        End Property
        
        Friend ReadOnly Property user_ActivityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Activity
            End Get
        End Property
        
        Friend ReadOnly Property user_DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfBirth
            End Get
        End Property
        
        Friend ReadOnly Property user_BirthPlaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_BirthPlace
            End Get
        End Property
        
        Friend ReadOnly Property user_MotherNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_MotherName
            End Get
        End Property
        
        Friend ReadOnly Property user_MaidenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_MaidenName
            End Get
        End Property
        
        Friend ReadOnly Property user_IDCardNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_IDCardNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_TAJNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TAJNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_TaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TaxNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_PensionOrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_PensionOrg
            End Get
        End Property
        
        Friend ReadOnly Property user_PensionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_PensionNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_DateOfJoinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfJoin
            End Get
        End Property
        
        Friend ReadOnly Property user_DateOfLeaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfLeave
            End Get
        End Property
        
        Friend ReadOnly Property user_HolidaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Holidays
            End Get
        End Property
        
        Friend ReadOnly Property user_LocaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Locale
            End Get
        End Property
        
        Friend ReadOnly Property user_OrganizerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Organizer
            End Get
        End Property
        
        Friend ReadOnly Property user_DivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Division
            End Get
        End Property
        
        Friend ReadOnly Property user_RelnotesTimestampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_RelnotesTimestamp
            End Get
        End Property
        
        Friend ReadOnly Property user_AllOfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_AllOffice
            End Get
        End Property
        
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
        
        Friend ReadOnly Property res_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechId_TourOperatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_TourOperator
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechId_SalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_Sales
            End Get
        End Property
        
        Friend ReadOnly Property res_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_resstat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_resstat_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_restype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_restype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_program_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_program_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_catalog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_catalog_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_transtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_transtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property
        
        Friend ReadOnly Property res_NumberSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_NumberSales
            End Get
        End Property
        
        Friend ReadOnly Property res_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property res_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property res_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateTo
            End Get
        End Property
        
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
        
        Friend ReadOnly Property respass_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respass_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property respass_pass_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_pass_TechId
            End Get
        End Property
        
        Friend ReadOnly Property respass_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property respass_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_Name
            End Get
        End Property
        
        Friend ReadOnly Property respass_DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_DateOfBirth
            End Get
        End Property
        
        Friend ReadOnly Property respass_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_Child
            End Get
        End Property
        
        Friend ReadOnly Property respass_MainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_Main
            End Get
        End Property
        
        Friend ReadOnly Property respass_seat_UniId_ThereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_seat_UniId_There
            End Get
        End Property
        
        Friend ReadOnly Property respass_seat_UniId_BackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_seat_UniId_Back
            End Get
        End Property
        
        Friend ReadOnly Property respass_busstation_UniIdThereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_busstation_UniIdThere
            End Get
        End Property
        
        Friend ReadOnly Property respass_busstation_UniIdBackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_busstation_UniIdBack
            End Get
        End Property
        
        Friend ReadOnly Property respass_mister_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_mister_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respass_accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_accom_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respass_ins_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_ins_UniId
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As isvReservationWithoutInvoiceRow
            Get
                Return CType(Me.Rows(index),isvReservationWithoutInvoiceRow)
            End Get
        End Property
        
        Public Overloads Sub AddisvReservationWithoutInvoiceRow(ByVal row As isvReservationWithoutInvoiceRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
