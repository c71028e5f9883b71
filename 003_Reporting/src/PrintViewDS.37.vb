' Binds a reporting table's column fields to the columns already present in its base DataTable, so
' that other code in the class can reach each column through a typed field rather than a name
' string. The nested isvReservationDataTable, held inside the PrintViewDS DataSet, keeps one
' Private DataColumn field for each column it uses. InitVars fills the fields in name-prefix
' groups (office_, user_, curr_, res_, client_, prog_, media_) and then the unprefixed columns. It
' only reads MyBase.Columns and never adds a column. It must therefore run after the columns have
' been added, and again whenever the column set is replaced, or the fields keep pointing at stale
' or missing columns.
Partial Public Class PrintViewDS
    Inherits DataSet
    
    Partial Public Class isvReservationDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Every column field starts as Nothing and stays Nothing until InitVars runs. Using it
        ''' before then, for instance as a DataRow index, fails instead of reaching the office_UniId
        ''' column.
        ''' </summary>
        Private columnoffice_UniId As DataColumn
        
        ''' <summary>
        ''' Kept apart from office_UniId because the two names are separate strings in InitVars.
        ''' Each field therefore refers to its own DataColumn, and a value written through one never
        ''' shows up in the other.
        ''' </summary>
        Private columnoffice_TechId As DataColumn
        
        Private columnoffice_SysActive As DataColumn
        
        Private columnoffice_center_TechId As DataColumn
        
        Private columnoffice_Name As DataColumn
        
        Private columnoffice_PostCode As DataColumn
        
        Private columnoffice_City As DataColumn
        
        Private columnoffice_Address As DataColumn
        
        Private columnoffice_Telephone As DataColumn
        
        Private columnoffice_Fax As DataColumn
        
        Private columnoffice_Email As DataColumn
        
        Private columnoffice_Contact As DataColumn
        
        Private columnoffice_NUCode As DataColumn
        
        Private columnoffice_IATA As DataColumn
        
        ''' <summary>
        ''' office_Active, user_Active, client_Active and prog_Active are four distinct columns. The
        ''' prefix is the only thing that keeps their names apart, so a rename that drops it would
        ''' make two InitVars lookups return the same column.
        ''' </summary>
        Private columnoffice_Active As DataColumn
        
        Private columnoffice_QUALARA_UniId As DataColumn
        
        Private columnoffice_trag_UniId As DataColumn
        
        Private columnoffice_PCC As DataColumn
        
        Private columnoffice_FilterFlightTickets As DataColumn
        
        Private columnoffice_DefaultDiscountPercent As DataColumn
        
        Private columnoffice_DiscountModifiable As DataColumn
        
        Private columnoffice_SmtpHost As DataColumn
        
        Private columnoffice_SmtpPort As DataColumn
        
        Private columnoffice_SmtpLogin As DataColumn
        
        Private columnoffice_SmtpPassword As DataColumn
        
        Private columnoffice_SmtpSubject As DataColumn
        
        Private columnoffice_SmtpTo As DataColumn
        
        Private columnoffice_DefaultPrinterName As DataColumn
        
        Private columnoffice_DefaultPrinterTray As DataColumn
        
        Private columnoffice_BookkeepingCode As DataColumn
        
        Private columnoffice_CanInsuranceFromReservation As DataColumn
        
        Private columnoffice_CanCancellationInsurance As DataColumn
        
        Private columnoffice_AtlasCode As DataColumn
        
        Private columnoffice_NorrivikCode As DataColumn
        
        ''' <summary>
        ''' The user_ group starts here and follows the same rule as the office_ group: each field
        ''' is bound only when InitVars finds a column with the matching "user_" name.
        ''' </summary>
        Private columnuser_UniId As DataColumn
        
        Private columnuser_TechId As DataColumn
        
        Private columnuser_SysActive As DataColumn
        
        ''' <summary>
        ''' This column holds its own value in each row. Nothing in InitVars ties it to
        ''' office_TechId, res_office_TechId or client_office_TechId, so a row can carry different
        ''' values in these columns unless the code that fills the table keeps them equal.
        ''' </summary>
        Private columnuser_office_TechId As DataColumn
        
        Private columnuser_changeoffice_TechId As DataColumn
        
        Private columnuser_ChangeDateTo As DataColumn
        
        Private columnuser_ChangeDateFrom As DataColumn
        
        Private columnuser_Login As DataColumn
        
        Private columnuser_Password As DataColumn
        
        Private columnuser_Name As DataColumn
        
        Private columnuser_Nick As DataColumn
        
        Private columnuser_Active As DataColumn
        
        Private columnuser_Code As DataColumn
        
        Private columnuser_Activity As DataColumn
        
        Private columnuser_DateOfBirth As DataColumn
        
        Private columnuser_BirthPlace As DataColumn
        
        Private columnuser_MotherName As DataColumn
        
        Private columnuser_MaidenName As DataColumn
        
        Private columnuser_IDCardNumber As DataColumn
        
        Private columnuser_TAJNumber As DataColumn
        
        Private columnuser_TaxNumber As DataColumn
        
        Private columnuser_PensionOrg As DataColumn
        
        Private columnuser_PensionNumber As DataColumn
        
        Private columnuser_DateOfJoin As DataColumn
        
        Private columnuser_DateOfLeave As DataColumn
        
        Private columnuser_Holidays As DataColumn
        
        Private columnuser_Locale As DataColumn
        
        Private columnuser_Organizer As DataColumn
        
        Private columnuser_Division As DataColumn
        
        Private columnuser_RelnotesTimestamp As DataColumn
        
        Private columnuser_AllOffice As DataColumn
        
        Private columnuser_WorkTimeOnly As DataColumn
        
        ''' <summary>
        ''' The curr_ group holds five columns. Like every field here, each one only caches the
        ''' column reference; the table stores the values row by row.
        ''' </summary>
        Private columncurr_UniId As DataColumn
        
        Private columncurr_SysActive As DataColumn
        
        Private columncurr_Name As DataColumn
        
        Private columncurr_LongName As DataColumn
        
        Private columncurr_Cent As DataColumn
        
        ''' <summary>
        ''' The res_ group starts here and is the largest prefix group. Its fields are bound in the
        ''' same order as they are declared, although InitVars does not depend on that order.
        ''' </summary>
        Private columnres_UniId As DataColumn
        
        Private columnres_TechId As DataColumn
        
        Private columnres_SysActive As DataColumn
        
        ''' <summary>
        ''' res_client_TechId_TourOperator, res_client_TechId_Sales and res_client_TechId are three
        ''' separate columns. A change to one of their names in the table must be matched by the
        ''' string in InitVars, or only that field becomes Nothing.
        ''' </summary>
        Private columnres_client_TechId_TourOperator As DataColumn
        
        Private columnres_client_TechId_Sales As DataColumn
        
        Private columnres_user_TechId As DataColumn
        
        Private columnres_office_TechId As DataColumn
        
        ''' <summary>
        ''' A separate column from curr_UniId. Both are bound independently, and nothing here
        ''' requires a row's res_curr_UniId to equal its curr_UniId.
        ''' </summary>
        Private columnres_curr_UniId As DataColumn
        
        Private columnres_client_TechId As DataColumn
        
        Private columnres_resstat_UniId As DataColumn
        
        Private columnres_restype_UniId As DataColumn
        
        Private columnres_program_UniId As DataColumn
        
        Private columnres_catalog_UniId As DataColumn
        
        Private columnres_transtype_UniId As DataColumn
        
        Private columnres_Number As DataColumn
        
        Private columnres_NumberSales As DataColumn
        
        Private columnres_PositionNumber As DataColumn
        
        Private columnres_DateFrom As DataColumn
        
        Private columnres_DateTo As DataColumn
        
        Private columnres_BookingDate As DataColumn
        
        Private columnres_ConditionalDate As DataColumn
        
        Private columnres_DeadlineDate As DataColumn
        
        Private columnres_Adult As DataColumn
        
        Private columnres_Child As DataColumn
        
        Private columnres_Infant As DataColumn
        
        Private columnres_Comment As DataColumn
        
        ''' <summary>
        ''' Not the same column as the unprefixed Price. The names "res_Price" and "Price" differ,
        ''' so the two fields refer to two DataColumns whose values are unrelated as far as this
        ''' class is concerned.
        ''' </summary>
        Private columnres_Price As DataColumn
        
        Private columnres_Margin As DataColumn
        
        Private columnres_Brokerage As DataColumn
        
        Private columnres_Discount As DataColumn
        
        Private columnres_ContractPrinted As DataColumn
        
        Private columnres_VoucherPrinted As DataColumn
        
        Private columnres_OrderFormPrinted As DataColumn
        
        Private columnres_TravCondPrinted As DataColumn
        
        Private columnres_TravelTicketPrinted As DataColumn
        
        Private columnres_ClientName As DataColumn
        
        Private columnres_ClientPostCode As DataColumn
        
        Private columnres_ClientCity As DataColumn
        
        Private columnres_ClientAddress As DataColumn
        
        ''' <summary>
        ''' One of three country-key columns in the table, alongside client_country_UniId and the
        ''' unprefixed country_UniId. Each is looked up under its own name, so changing one leaves
        ''' the other two untouched.
        ''' </summary>
        Private columnres_ClientCountry_UniId As DataColumn
        
        Private columnres_ClientPhone As DataColumn
        
        Private columnres_ClientMobile As DataColumn
        
        Private columnres_ClientFax As DataColumn
        
        Private columnres_ClientMail As DataColumn
        
        Private columnres_Program As DataColumn
        
        Private columnres_ConfirmationPrinted As DataColumn
        
        Private columnres_SubNumber As DataColumn
        
        Private columnres_admin_TechId As DataColumn
        
        Private columnres_orgstatus_UniId As DataColumn
        
        Private columnres_Several As DataColumn
        
        Private columnres_Accomodation As DataColumn
        
        Private columnres_ResellerAgent As DataColumn
        
        Private columnres_ResellerConsignee As DataColumn
        
        Private columnres_media_UniId As DataColumn
        
        ''' <summary>
        ''' Last field declared in this block. InitVars goes on past it, and those later lookups
        ''' follow the same pattern: one name, one field, one assignment.
        ''' </summary>
        Private columnres_StornoInsurance As DataColumn
        
        ''' <summary>
        ''' Binds every column field by indexing MyBase.Columns with the column's name. The
        ''' DataColumnCollection string indexer returns Nothing for an absent name instead of
        ''' throwing, so a misspelt or renamed column only shows up later, when the Nothing field is
        ''' used. The lookup also falls back to a case-insensitive match, so "Office_UniId" would
        ''' still be found unless two columns differ only in letter case. The statements are
        ''' independent of each other, so their order does not matter. Running the method twice on
        ''' an unchanged column set gives the same result. Being Friend, it can be called only from
        ''' within the same assembly.
        ''' </summary>
        Friend Sub InitVars()
            ' With a column named "office_UniId" in the table, this sets the field to that very
            ' DataColumn object, so row(columnoffice_UniId) and row("office_UniId") read the same
            ' cell. Without such a column the field becomes Nothing.
            Me.columnoffice_UniId = MyBase.Columns("office_UniId")
            Me.columnoffice_TechId = MyBase.Columns("office_TechId")
            Me.columnoffice_SysActive = MyBase.Columns("office_SysActive")
            Me.columnoffice_center_TechId = MyBase.Columns("office_center_TechId")
            Me.columnoffice_Name = MyBase.Columns("office_Name")
            Me.columnoffice_PostCode = MyBase.Columns("office_PostCode")
            Me.columnoffice_City = MyBase.Columns("office_City")
            Me.columnoffice_Address = MyBase.Columns("office_Address")
            Me.columnoffice_Telephone = MyBase.Columns("office_Telephone")
            Me.columnoffice_Fax = MyBase.Columns("office_Fax")
            Me.columnoffice_Email = MyBase.Columns("office_Email")
            Me.columnoffice_Contact = MyBase.Columns("office_Contact")
            Me.columnoffice_NUCode = MyBase.Columns("office_NUCode")
            Me.columnoffice_IATA = MyBase.Columns("office_IATA")
            Me.columnoffice_Active = MyBase.Columns("office_Active")
            Me.columnoffice_QUALARA_UniId = MyBase.Columns("office_QUALARA_UniId")
            Me.columnoffice_trag_UniId = MyBase.Columns("office_trag_UniId")
            Me.columnoffice_PCC = MyBase.Columns("office_PCC")
            Me.columnoffice_FilterFlightTickets = MyBase.Columns("office_FilterFlightTickets")
            Me.columnoffice_DefaultDiscountPercent = MyBase.Columns("office_DefaultDiscountPercent")
            Me.columnoffice_DiscountModifiable = MyBase.Columns("office_DiscountModifiable")
            Me.columnoffice_SmtpHost = MyBase.Columns("office_SmtpHost")
            Me.columnoffice_SmtpPort = MyBase.Columns("office_SmtpPort")
            Me.columnoffice_SmtpLogin = MyBase.Columns("office_SmtpLogin")
            Me.columnoffice_SmtpPassword = MyBase.Columns("office_SmtpPassword")
            Me.columnoffice_SmtpSubject = MyBase.Columns("office_SmtpSubject")
            Me.columnoffice_SmtpTo = MyBase.Columns("office_SmtpTo")
            Me.columnoffice_DefaultPrinterName = MyBase.Columns("office_DefaultPrinterName")
            Me.columnoffice_DefaultPrinterTray = MyBase.Columns("office_DefaultPrinterTray")
            Me.columnoffice_BookkeepingCode = MyBase.Columns("office_BookkeepingCode")
            Me.columnoffice_CanInsuranceFromReservation = MyBase.Columns("office_CanInsuranceFromReservation")
            Me.columnoffice_CanCancellationInsurance = MyBase.Columns("office_CanCancellationInsurance")
            Me.columnoffice_AtlasCode = MyBase.Columns("office_AtlasCode")
            Me.columnoffice_NorrivikCode = MyBase.Columns("office_NorrivikCode")
            ' From here the lookups use user_ names. Each string must match its column's name
            ' apart from letter case, or the field is set to Nothing with no error at this point.
            Me.columnuser_UniId = MyBase.Columns("user_UniId")
            Me.columnuser_TechId = MyBase.Columns("user_TechId")
            Me.columnuser_SysActive = MyBase.Columns("user_SysActive")
            Me.columnuser_office_TechId = MyBase.Columns("user_office_TechId")
            Me.columnuser_changeoffice_TechId = MyBase.Columns("user_changeoffice_TechId")
            Me.columnuser_ChangeDateTo = MyBase.Columns("user_ChangeDateTo")
            Me.columnuser_ChangeDateFrom = MyBase.Columns("user_ChangeDateFrom")
            Me.columnuser_Login = MyBase.Columns("user_Login")
            Me.columnuser_Password = MyBase.Columns("user_Password")
            Me.columnuser_Name = MyBase.Columns("user_Name")
            Me.columnuser_Nick = MyBase.Columns("user_Nick")
            Me.columnuser_Active = MyBase.Columns("user_Active")
            Me.columnuser_Code = MyBase.Columns("user_Code")
            Me.columnuser_Activity = MyBase.Columns("user_Activity")
            Me.columnuser_DateOfBirth = MyBase.Columns("user_DateOfBirth")
            Me.columnuser_BirthPlace = MyBase.Columns("user_BirthPlace")
            Me.columnuser_MotherName = MyBase.Columns("user_MotherName")
            Me.columnuser_MaidenName = MyBase.Columns("user_MaidenName")
            Me.columnuser_IDCardNumber = MyBase.Columns("user_IDCardNumber")
            Me.columnuser_TAJNumber = MyBase.Columns("user_TAJNumber")
            Me.columnuser_TaxNumber = MyBase.Columns("user_TaxNumber")
            Me.columnuser_PensionOrg = MyBase.Columns("user_PensionOrg")
            Me.columnuser_PensionNumber = MyBase.Columns("user_PensionNumber")
            Me.columnuser_DateOfJoin = MyBase.Columns("user_DateOfJoin")
            Me.columnuser_DateOfLeave = MyBase.Columns("user_DateOfLeave")
            Me.columnuser_Holidays = MyBase.Columns("user_Holidays")
            Me.columnuser_Locale = MyBase.Columns("user_Locale")
            Me.columnuser_Organizer = MyBase.Columns("user_Organizer")
            Me.columnuser_Division = MyBase.Columns("user_Division")
            Me.columnuser_RelnotesTimestamp = MyBase.Columns("user_RelnotesTimestamp")
            Me.columnuser_AllOffice = MyBase.Columns("user_AllOffice")
            Me.columnuser_WorkTimeOnly = MyBase.Columns("user_WorkTimeOnly")
            ' Binds the five curr_ fields. If the curr_ columns are missing, these fields become
            ' Nothing while the office_ and user_ fields above are still bound, because no lookup
            ' depends on another.
            Me.columncurr_UniId = MyBase.Columns("curr_UniId")
            Me.columncurr_SysActive = MyBase.Columns("curr_SysActive")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
            Me.columncurr_LongName = MyBase.Columns("curr_LongName")
            Me.columncurr_Cent = MyBase.Columns("curr_Cent")
            ' The res_ lookups begin here. Both res_ and curr_ columns must exist before InitVars
            ' runs, or the matching fields are left Nothing.
            Me.columnres_UniId = MyBase.Columns("res_UniId")
            Me.columnres_TechId = MyBase.Columns("res_TechId")
            Me.columnres_SysActive = MyBase.Columns("res_SysActive")
            Me.columnres_client_TechId_TourOperator = MyBase.Columns("res_client_TechId_TourOperator")
            Me.columnres_client_TechId_Sales = MyBase.Columns("res_client_TechId_Sales")
            Me.columnres_user_TechId = MyBase.Columns("res_user_TechId")
            Me.columnres_office_TechId = MyBase.Columns("res_office_TechId")
            Me.columnres_curr_UniId = MyBase.Columns("res_curr_UniId")
            Me.columnres_client_TechId = MyBase.Columns("res_client_TechId")
            Me.columnres_resstat_UniId = MyBase.Columns("res_resstat_UniId")
            Me.columnres_restype_UniId = MyBase.Columns("res_restype_UniId")
            Me.columnres_program_UniId = MyBase.Columns("res_program_UniId")
            Me.columnres_catalog_UniId = MyBase.Columns("res_catalog_UniId")
            Me.columnres_transtype_UniId = MyBase.Columns("res_transtype_UniId")
            Me.columnres_Number = MyBase.Columns("res_Number")
            Me.columnres_NumberSales = MyBase.Columns("res_NumberSales")
            Me.columnres_PositionNumber = MyBase.Columns("res_PositionNumber")
            Me.columnres_DateFrom = MyBase.Columns("res_DateFrom")
            Me.columnres_DateTo = MyBase.Columns("res_DateTo")
            Me.columnres_BookingDate = MyBase.Columns("res_BookingDate")
            Me.columnres_ConditionalDate = MyBase.Columns("res_ConditionalDate")
            Me.columnres_DeadlineDate = MyBase.Columns("res_DeadlineDate")
            Me.columnres_Adult = MyBase.Columns("res_Adult")
            Me.columnres_Child = MyBase.Columns("res_Child")
            Me.columnres_Infant = MyBase.Columns("res_Infant")
            Me.columnres_Comment = MyBase.Columns("res_Comment")
            Me.columnres_Price = MyBase.Columns("res_Price")
            Me.columnres_Margin = MyBase.Columns("res_Margin")
            Me.columnres_Brokerage = MyBase.Columns("res_Brokerage")
            Me.columnres_Discount = MyBase.Columns("res_Discount")
            Me.columnres_ContractPrinted = MyBase.Columns("res_ContractPrinted")
            Me.columnres_VoucherPrinted = MyBase.Columns("res_VoucherPrinted")
            Me.columnres_OrderFormPrinted = MyBase.Columns("res_OrderFormPrinted")
            Me.columnres_TravCondPrinted = MyBase.Columns("res_TravCondPrinted")
            Me.columnres_TravelTicketPrinted = MyBase.Columns("res_TravelTicketPrinted")
            Me.columnres_ClientName = MyBase.Columns("res_ClientName")
            Me.columnres_ClientPostCode = MyBase.Columns("res_ClientPostCode")
            Me.columnres_ClientCity = MyBase.Columns("res_ClientCity")
            Me.columnres_ClientAddress = MyBase.Columns("res_ClientAddress")
            Me.columnres_ClientCountry_UniId = MyBase.Columns("res_ClientCountry_UniId")
            Me.columnres_ClientPhone = MyBase.Columns("res_ClientPhone")
            Me.columnres_ClientMobile = MyBase.Columns("res_ClientMobile")
            Me.columnres_ClientFax = MyBase.Columns("res_ClientFax")
            Me.columnres_ClientMail = MyBase.Columns("res_ClientMail")
            Me.columnres_Program = MyBase.Columns("res_Program")
            Me.columnres_ConfirmationPrinted = MyBase.Columns("res_ConfirmationPrinted")
            Me.columnres_SubNumber = MyBase.Columns("res_SubNumber")
            Me.columnres_admin_TechId = MyBase.Columns("res_admin_TechId")
            Me.columnres_orgstatus_UniId = MyBase.Columns("res_orgstatus_UniId")
            Me.columnres_Several = MyBase.Columns("res_Several")
            Me.columnres_Accomodation = MyBase.Columns("res_Accomodation")
            Me.columnres_ResellerAgent = MyBase.Columns("res_ResellerAgent")
            Me.columnres_ResellerConsignee = MyBase.Columns("res_ResellerConsignee")
            Me.columnres_media_UniId = MyBase.Columns("res_media_UniId")
            Me.columnres_StornoInsurance = MyBase.Columns("res_StornoInsurance")
            ' res_OnlyTransport and res_StornoDate continue the res_ group. Like every line here,
            ' they only read MyBase.Columns and rely on those columns having already been added.
            Me.columnres_OnlyTransport = MyBase.Columns("res_OnlyTransport")
            Me.columnres_StornoDate = MyBase.Columns("res_StornoDate")
            ' Only the name columns are bound for resstat_ and catalog_, next to the
            ' res_resstat_UniId and res_catalog_UniId key columns bound above. The table carries
            ' both side by side, and InitVars does not check that they agree.
            Me.columnresstat_Name = MyBase.Columns("resstat_Name")
            Me.columncatalog_Name = MyBase.Columns("catalog_Name")
            ' The client_ group starts here. client_office_TechId and client_user_TechId are bound
            ' on their own and are not linked to the office_ or user_ key columns.
            Me.columnclient_UniId = MyBase.Columns("client_UniId")
            Me.columnclient_TechId = MyBase.Columns("client_TechId")
            Me.columnclient_SysActive = MyBase.Columns("client_SysActive")
            Me.columnclient_office_TechId = MyBase.Columns("client_office_TechId")
            Me.columnclient_user_TechId = MyBase.Columns("client_user_TechId")
            Me.columnclient_clienttype_UniId = MyBase.Columns("client_clienttype_UniId")
            Me.columnclient_country_UniId = MyBase.Columns("client_country_UniId")
            Me.columnclient_trag_UniId = MyBase.Columns("client_trag_UniId")
            Me.columnclient_Name = MyBase.Columns("client_Name")
            ' client_CompressedName is a column of its own, fetched by name like client_Name. It
            ' is not derived from client_Name anywhere in this method.
            Me.columnclient_CompressedName = MyBase.Columns("client_CompressedName")
            Me.columnclient_Code = MyBase.Columns("client_Code")
            Me.columnclient_Date = MyBase.Columns("client_Date")
            Me.columnclient_KeepBookingClientCode = MyBase.Columns("client_KeepBookingClientCode")
            Me.columnclient_Active = MyBase.Columns("client_Active")
            Me.columnclient_TAXNumber = MyBase.Columns("client_TAXNumber")
            Me.columnclient_BankName = MyBase.Columns("client_BankName")
            Me.columnclient_Client = MyBase.Columns("client_Client")
            Me.columnclient_Supplier = MyBase.Columns("client_Supplier")
            Me.columnclient_ClientBookingCode = MyBase.Columns("client_ClientBookingCode")
            Me.columnclient_SupplierBookingCode = MyBase.Columns("client_SupplierBookingCode")
            Me.columnclient_Organizer = MyBase.Columns("client_Organizer")
            Me.columnclient_Reseller = MyBase.Columns("client_Reseller")
            Me.columnclient_OrganizerAgent = MyBase.Columns("client_OrganizerAgent")
            Me.columnclient_OrganizerConsignee = MyBase.Columns("client_OrganizerConsignee")
            Me.columnclient_OrganizerMixed = MyBase.Columns("client_OrganizerMixed")
            Me.columnclient_ResellerAgent = MyBase.Columns("client_ResellerAgent")
            Me.columnclient_ResellerConsignee = MyBase.Columns("client_ResellerConsignee")
            Me.columnclient_ResellerMixed = MyBase.Columns("client_ResellerMixed")
            Me.columnclient_Representation = MyBase.Columns("client_Representation")
            Me.columnclient_client_TechId = MyBase.Columns("client_client_TechId")
            Me.columnclient_Comment = MyBase.Columns("client_Comment")
            Me.columnclient_B2C = MyBase.Columns("client_B2C")
            Me.columnclient_B2B = MyBase.Columns("client_B2B")
            Me.columnclient_ContactName = MyBase.Columns("client_ContactName")
            Me.columnclient_ContactPhone = MyBase.Columns("client_ContactPhone")
            Me.columnclient_Delivered = MyBase.Columns("client_Delivered")
            Me.columnclient_airline_BSPCode = MyBase.Columns("client_airline_BSPCode")
            Me.columnclient_PCC = MyBase.Columns("client_PCC")
            ' client_CustomDeadline and client_CustomDeadlineDays are two separate columns.
            ' InitVars binds each by name and sets no relation between their values.
            Me.columnclient_CustomDeadline = MyBase.Columns("client_CustomDeadline")
            Me.columnclient_CustomDeadlineDays = MyBase.Columns("client_CustomDeadlineDays")
            Me.columnclient_Guide = MyBase.Columns("client_Guide")
            Me.columnclient_airline_UniId = MyBase.Columns("client_airline_UniId")
            ' Only two columns carry the szervezo_ prefix. They are bound like the rest and are
            ' separate from client_Organizer and prog_organizer_UniId.
            Me.columnszervezo_TechId = MyBase.Columns("szervezo_TechId")
            Me.columnszervezo_Name = MyBase.Columns("szervezo_Name")
            ' The prog_ group ends with prog_UniId_TO and prog_trag_UniId_TO, which are different
            ' names from prog_UniId and client_trag_UniId, so each gets its own field.
            Me.columnprog_UniId = MyBase.Columns("prog_UniId")
            Me.columnprog_SysActive = MyBase.Columns("prog_SysActive")
            Me.columnprog_Name = MyBase.Columns("prog_Name")
            Me.columnprog_progtype_UniId = MyBase.Columns("prog_progtype_UniId")
            Me.columnprog_catalog_UniId = MyBase.Columns("prog_catalog_UniId")
            Me.columnprog_B2B = MyBase.Columns("prog_B2B")
            Me.columnprog_B2C = MyBase.Columns("prog_B2C")
            Me.columnprog_Code = MyBase.Columns("prog_Code")
            Me.columnprog_WebHomePage = MyBase.Columns("prog_WebHomePage")
            Me.columnprog_ts = MyBase.Columns("prog_ts")
            Me.columnprog_organizer_UniId = MyBase.Columns("prog_organizer_UniId")
            Me.columnprog_Service = MyBase.Columns("prog_Service")
            Me.columnprog_TurnHandler = MyBase.Columns("prog_TurnHandler")
            Me.columnprog_Active = MyBase.Columns("prog_Active")
            Me.columnprog_Comment = MyBase.Columns("prog_Comment")
            Me.columnprog_AllowMoreTurn = MyBase.Columns("prog_AllowMoreTurn")
            Me.columnprog_Roundtour = MyBase.Columns("prog_Roundtour")
            Me.columnprog_UniId_TO = MyBase.Columns("prog_UniId_TO")
            Me.columnprog_trag_UniId_TO = MyBase.Columns("prog_trag_UniId_TO")
            ' Four unprefixed price columns follow. "SupplyPriceA" and "SupplyPrice" differ only
            ' by the trailing A, yet they are distinct names, so the lookup binds them to two
            ' different DataColumns.
            Me.columnSupplyPriceA = MyBase.Columns("SupplyPriceA")
            Me.columnPriceA = MyBase.Columns("PriceA")
            Me.columnSupplyPrice = MyBase.Columns("SupplyPrice")
            Me.columnPrice = MyBase.Columns("Price")
            ' media_UniId is distinct from res_media_UniId, and both are distinct from the
            ' unprefixed Media column bound below, so three fields cover related data without
            ' sharing a column.
            Me.columnmedia_UniId = MyBase.Columns("media_UniId")
            Me.columnmedia_SysActive = MyBase.Columns("media_SysActive")
            Me.columnmedia_Name = MyBase.Columns("media_Name")
            ' From here to the end all columns are unprefixed. A column added with a clashing
            ' unprefixed name would be matched by whichever name the string spells exactly.
            Me.columnPayIn = MyBase.Columns("PayIn")
            Me.columnPayOut = MyBase.Columns("PayOut")
            Me.columnUgyintezo = MyBase.Columns("Ugyintezo")
            Me.columnIroda = MyBase.Columns("Iroda")
            Me.columnValuta = MyBase.Columns("Valuta")
            Me.columnPartner = MyBase.Columns("Partner")
            Me.columnProgram = MyBase.Columns("Program")
            Me.columnProgName = MyBase.Columns("ProgName")
            Me.columnIndulasIdeje = MyBase.Columns("IndulasIdeje")
            Me.columnErtekesito = MyBase.Columns("Ertekesito")
            Me.columnMedia = MyBase.Columns("Media")
            Me.columnFoglalasszam = MyBase.Columns("Foglalasszam")
            Me.columnFoglalasTipus = MyBase.Columns("FoglalasTipus")
            Me.columnFizetendo = MyBase.Columns("Fizetendo")
            Me.columnRogzito = MyBase.Columns("Rogzito")
            Me.columnErtekesitoIroda = MyBase.Columns("ErtekesitoIroda")
            Me.columnSzamlazando = MyBase.Columns("Szamlazando")
            ' Bound separately from client_country_UniId and res_ClientCountry_UniId. All three
            ' can hold different values in the same row.
            Me.columncountry_UniId = MyBase.Columns("country_UniId")
            Me.columnUtasletszam = MyBase.Columns("Utasletszam")
            ' Last lookup. After it, every field assigned here reflects the current
            ' MyBase.Columns, and a column added to the table later has no field until InitVars
            ' also looks it up.
            Me.columnVendegEjszakak = MyBase.Columns("VendegEjszakak")
        End Sub
        
    End Class
    
End Class
