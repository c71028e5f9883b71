Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvInvoiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        
        Friend ReadOnly Property MediaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedia
            End Get
        End Property
        
        Friend ReadOnly Property OsszBeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOsszBe
            End Get
        End Property
        
        Friend ReadOnly Property OsszKiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOsszKi
            End Get
        End Property
        
        Friend ReadOnly Property FizetveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFizetve
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As isvInvoiceRow
            Get
                Return CType(Me.Rows(index),isvInvoiceRow)
            End Get
        End Property
        
        Public Overloads Sub AddisvInvoiceRow(ByVal row As isvInvoiceRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddisvInvoiceRow( _
                    ByVal Vevo As String,  _
                    ByVal Iroda As Integer,  _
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
                    ByVal inv_invtype_UniId As Integer,  _
                    ByVal inv_paymode_UniId As Integer,  _
                    ByVal inv_curr_UniId As Integer,  _
                    ByVal inv_office_UniId As Integer,  _
                    ByVal inv_center_UniId As Integer,  _
                    ByVal inv_user_UniId As Integer,  _
                    ByVal inv_client_UniId As Integer,  _
                    ByVal inv_res_TechId As Integer,  _
                    ByVal inv_inv_UniId_Storno As Integer,  _
                    ByVal inv_inv_UniId_Correction As Integer,  _
                    ByVal inv_country_UniId As Integer,  _
                    ByVal inv_Number As String,  _
                    ByVal inv_Name As String,  _
                    ByVal inv_PostCode As String,  _
                    ByVal inv_City As String,  _
                    ByVal inv_Address As String,  _
                    ByVal inv_MakeOutDate As Date,  _
                    ByVal inv_FulFilmentDate As Date,  _
                    ByVal inv_DeadlineDate As Date,  _
                    ByVal inv_PaymentDate As Date,  _
                    ByVal inv_TripDateFrom As Date,  _
                    ByVal inv_TripDateTo As Date,  _
                    ByVal inv_Price As Decimal,  _
                    ByVal inv_PriceHUF As Decimal,  _
                    ByVal inv_CurrRateFulFill As Decimal,  _
                    ByVal inv_CurrRatePayment As Decimal,  _
                    ByVal inv_CommentHeader As String,  _
                    ByVal inv_CommentFooter As String,  _
                    ByVal inv_Printed As Boolean,  _
                    ByVal inv_PrintCount As Integer,  _
                    ByVal inv_Package As Boolean,  _
                    ByVal inv_StornoDate As Date,  _
                    ByVal inv_Delivered As Boolean,  _
                    ByVal inv_DeliveredDate As Date,  _
                    ByVal inv_ContractPrice As Decimal,  _
                    ByVal inv_PositionNumber As String,  _
                    ByVal inv_Generated As Boolean,  _
                    ByVal inv_ReportFile As String,  _
                    ByVal inv_Premium As Boolean,  _
                    ByVal inv_lang_UniId As Integer,  _
                    ByVal inv_client_UniId_Agent As Integer,  _
                    ByVal inv_VATClosed As Boolean,  _
                    ByVal inv_VATDate As Date,  _
                    ByVal inv_ReservationNumber As String,  _
                    ByVal inv_PremiumInvoiceReceived As Boolean,  _
                    ByVal inv_Report() As Byte,  _
                    ByVal inv_ts() As Byte,  _
                    ByVal Szamlaszam As String,  _
                    ByVal Partner As String,  _
                    ByVal SzamlaKelte As Date,  _
                    ByVal TeljesitesDatuma As Date,  _
                    ByVal Foglalasszam As String,  _
                    ByVal paymode_SysActive As Boolean,  _
                    ByVal paymode_NameHun As String,  _
                    ByVal paymode_NameEng As String,  _
                    ByVal paymode_NameGer As String,  _
                    ByVal paymode_NameFr As String,  _
                    ByVal curr_SysActive As Boolean,  _
                    ByVal curr_Name As String,  _
                    ByVal curr_LongName As String,  _
                    ByVal curr_Cent As String,  _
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
                    ByVal res_media_UniId As Integer,  _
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
                    ByVal media_SysActive As Boolean,  _
                    ByVal media_Name As String,  _
                    ByVal Media As String,  _
                    ByVal OsszBe As Decimal,  _
                    ByVal OsszKi As Decimal,  _
                    ByVal Fizetve As Decimal) As isvInvoiceRow
            Dim rowisvInvoiceRow As isvInvoiceRow = CType(Me.NewRow,isvInvoiceRow)
            Dim columnValuesArray() As Object = New Object() {Vevo, Nothing, Iroda, Nothing, user_TechId, user_SysActive, user_office_TechId, user_changeoffice_TechId, user_ChangeDateTo, user_ChangeDateFrom, user_Login, user_Password, user_Name, user_Nick, user_Active, user_Code, user_Activity, user_DateOfBirth, user_BirthPlace, user_MotherName, user_MaidenName, user_IDCardNumber, user_TAJNumber, user_TaxNumber, user_PensionOrg, user_PensionNumber, user_DateOfJoin, user_DateOfLeave, user_Holidays, user_Locale, user_Organizer, user_Division, Nothing, office_TechId, office_SysActive, office_center_TechId, office_Name, office_PostCode, office_City, office_Address, office_Telephone, office_Fax, office_Email, office_Contact, office_NUCode, office_IATA, office_Active, office_QUALARA_UniId, office_trag_UniId, office_PCC, office_FilterFlightTickets, office_DefaultDiscountPercent, office_DiscountModifiable, office_SmtpHost, office_SmtpPort, office_SmtpLogin, office_SmtpPassword, office_SmtpSubject, office_SmtpTo, Nothing, inv_invtype_UniId, inv_paymode_UniId, inv_curr_UniId, inv_office_UniId, inv_center_UniId, inv_user_UniId, inv_client_UniId, inv_res_TechId, inv_inv_UniId_Storno, inv_inv_UniId_Correction, inv_country_UniId, inv_Number, inv_Name, inv_PostCode, inv_City, inv_Address, inv_MakeOutDate, inv_FulFilmentDate, inv_DeadlineDate, inv_PaymentDate, inv_TripDateFrom, inv_TripDateTo, inv_Price, inv_PriceHUF, inv_CurrRateFulFill, inv_CurrRatePayment, inv_CommentHeader, inv_CommentFooter, inv_Printed, inv_PrintCount, inv_Package, inv_StornoDate, inv_Delivered, inv_DeliveredDate, inv_ContractPrice, inv_PositionNumber, inv_Generated, inv_ReportFile, inv_Premium, inv_lang_UniId, inv_client_UniId_Agent, inv_VATClosed, inv_VATDate, inv_ReservationNumber, inv_PremiumInvoiceReceived, inv_Report, inv_ts, Szamlaszam, Partner, SzamlaKelte, TeljesitesDatuma, Foglalasszam, Nothing, paymode_SysActive, paymode_NameHun, paymode_NameEng, paymode_NameGer, paymode_NameFr, Nothing, curr_SysActive, curr_Name, curr_LongName, curr_Cent, Nothing, res_TechId, res_SysActive, res_client_TechId_TourOperator, res_client_TechId_Sales, res_user_TechId, res_office_TechId, res_curr_UniId, res_client_TechId, res_resstat_UniId, res_restype_UniId, res_program_UniId, res_catalog_UniId, res_transtype_UniId, res_media_UniId, res_Number, res_NumberSales, res_PositionNumber, res_DateFrom, res_DateTo, res_BookingDate, res_ConditionalDate, res_DeadlineDate, res_Adult, res_Child, res_Infant, res_Comment, res_Price, res_Margin, res_Brokerage, res_Discount, res_ContractPrinted, res_VoucherPrinted, res_OrderFormPrinted, res_TravCondPrinted, res_TravelTicketPrinted, res_ClientName, res_ClientPostCode, res_ClientCity, res_ClientAddress, res_ClientCountry_UniId, res_ClientPhone, res_ClientMobile, res_ClientFax, res_ClientMail, res_Program, res_ConfirmationPrinted, res_SubNumber, res_admin_TechId, res_orgstatus_UniId, res_Several, res_Accomodation, res_ResellerAgent, res_ResellerConsignee, Nothing, media_SysActive, media_Name, Media, OsszBe, OsszKi, Fizetve}
            rowisvInvoiceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowisvInvoiceRow)
            Return rowisvInvoiceRow
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvInvoiceDataTable = CType(MyBase.Clone,isvInvoiceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvInvoiceDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnVevo = MyBase.Columns("Vevo")
            Me.columnValuta = MyBase.Columns("Valuta")
            Me.columnIroda = MyBase.Columns("Iroda")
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
            Me.columninv_UniId = MyBase.Columns("inv_UniId")
            Me.columninv_invtype_UniId = MyBase.Columns("inv_invtype_UniId")
            Me.columninv_paymode_UniId = MyBase.Columns("inv_paymode_UniId")
            Me.columninv_curr_UniId = MyBase.Columns("inv_curr_UniId")
            Me.columninv_office_UniId = MyBase.Columns("inv_office_UniId")
            Me.columninv_center_UniId = MyBase.Columns("inv_center_UniId")
            Me.columninv_user_UniId = MyBase.Columns("inv_user_UniId")
            Me.columninv_client_UniId = MyBase.Columns("inv_client_UniId")
            Me.columninv_res_TechId = MyBase.Columns("inv_res_TechId")
            Me.columninv_inv_UniId_Storno = MyBase.Columns("inv_inv_UniId_Storno")
            Me.columninv_inv_UniId_Correction = MyBase.Columns("inv_inv_UniId_Correction")
            Me.columninv_country_UniId = MyBase.Columns("inv_country_UniId")
            Me.columninv_Number = MyBase.Columns("inv_Number")
            Me.columninv_Name = MyBase.Columns("inv_Name")
            Me.columninv_PostCode = MyBase.Columns("inv_PostCode")
            Me.columninv_City = MyBase.Columns("inv_City")
            Me.columninv_Address = MyBase.Columns("inv_Address")
            Me.columninv_MakeOutDate = MyBase.Columns("inv_MakeOutDate")
            Me.columninv_FulFilmentDate = MyBase.Columns("inv_FulFilmentDate")
            Me.columninv_DeadlineDate = MyBase.Columns("inv_DeadlineDate")
            Me.columninv_PaymentDate = MyBase.Columns("inv_PaymentDate")
            Me.columninv_TripDateFrom = MyBase.Columns("inv_TripDateFrom")
            Me.columninv_TripDateTo = MyBase.Columns("inv_TripDateTo")
            Me.columninv_Price = MyBase.Columns("inv_Price")
            Me.columninv_PriceHUF = MyBase.Columns("inv_PriceHUF")
            Me.columninv_CurrRateFulFill = MyBase.Columns("inv_CurrRateFulFill")
            Me.columninv_CurrRatePayment = MyBase.Columns("inv_CurrRatePayment")
            Me.columninv_CommentHeader = MyBase.Columns("inv_CommentHeader")
            Me.columninv_CommentFooter = MyBase.Columns("inv_CommentFooter")
            Me.columninv_Printed = MyBase.Columns("inv_Printed")
            Me.columninv_PrintCount = MyBase.Columns("inv_PrintCount")
            Me.columninv_Package = MyBase.Columns("inv_Package")
            Me.columninv_StornoDate = MyBase.Columns("inv_StornoDate")
            Me.columninv_Delivered = MyBase.Columns("inv_Delivered")
            Me.columninv_DeliveredDate = MyBase.Columns("inv_DeliveredDate")
            Me.columninv_ContractPrice = MyBase.Columns("inv_ContractPrice")
            Me.columninv_PositionNumber = MyBase.Columns("inv_PositionNumber")
            Me.columninv_Generated = MyBase.Columns("inv_Generated")
            Me.columninv_ReportFile = MyBase.Columns("inv_ReportFile")
            Me.columninv_Premium = MyBase.Columns("inv_Premium")
            Me.columninv_lang_UniId = MyBase.Columns("inv_lang_UniId")
            Me.columninv_client_UniId_Agent = MyBase.Columns("inv_client_UniId_Agent")
            Me.columninv_VATClosed = MyBase.Columns("inv_VATClosed")
            Me.columninv_VATDate = MyBase.Columns("inv_VATDate")
            Me.columninv_ReservationNumber = MyBase.Columns("inv_ReservationNumber")
            Me.columninv_PremiumInvoiceReceived = MyBase.Columns("inv_PremiumInvoiceReceived")
            Me.columninv_Report = MyBase.Columns("inv_Report")
            Me.columninv_ts = MyBase.Columns("inv_ts")
            Me.columnSzamlaszam = MyBase.Columns("Szamlaszam")
            Me.columnPartner = MyBase.Columns("Partner")
            Me.columnSzamlaKelte = MyBase.Columns("SzamlaKelte")
            Me.columnTeljesitesDatuma = MyBase.Columns("TeljesitesDatuma")
            Me.columnFoglalasszam = MyBase.Columns("Foglalasszam")
            Me.columnpaymode_UniId = MyBase.Columns("paymode_UniId")
            Me.columnpaymode_SysActive = MyBase.Columns("paymode_SysActive")
            Me.columnpaymode_NameHun = MyBase.Columns("paymode_NameHun")
            Me.columnpaymode_NameEng = MyBase.Columns("paymode_NameEng")
            Me.columnpaymode_NameGer = MyBase.Columns("paymode_NameGer")
            Me.columnpaymode_NameFr = MyBase.Columns("paymode_NameFr")
            Me.columncurr_UniId = MyBase.Columns("curr_UniId")
            Me.columncurr_SysActive = MyBase.Columns("curr_SysActive")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
            Me.columncurr_LongName = MyBase.Columns("curr_LongName")
            Me.columncurr_Cent = MyBase.Columns("curr_Cent")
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
            Me.columnres_media_UniId = MyBase.Columns("res_media_UniId")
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
            Me.columnmedia_UniId = MyBase.Columns("media_UniId")
            Me.columnmedia_SysActive = MyBase.Columns("media_SysActive")
            Me.columnmedia_Name = MyBase.Columns("media_Name")
            Me.columnMedia = MyBase.Columns("Media")
            Me.columnOsszBe = MyBase.Columns("OsszBe")
            Me.columnOsszKi = MyBase.Columns("OsszKi")
            Me.columnFizetve = MyBase.Columns("Fizetve")
        End Sub
        
    End Class
    
End Class
