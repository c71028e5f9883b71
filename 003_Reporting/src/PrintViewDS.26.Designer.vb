Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class PrintViewDS
    Inherits DataSet
    
    Partial Public Class isvSupplierMediaDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        Private columnSzallito As DataColumn
        
        Private columnValuta As DataColumn
        
        Private columnIroda As DataColumn
        
        Private columnoffice_UniId As DataColumn
        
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
        
        Private columnsupp_UniId As DataColumn
        
        Private columnsupp_supptype_UniId As DataColumn
        
        Private columnsupp_paymode_UniId As DataColumn
        
        Private columnsupp_curr_UniId As DataColumn
        
        Private columnsupp_office_UniId As DataColumn
        
        Private columnsupp_user_UniId As DataColumn
        
        Private columnsupp_client_UniId As DataColumn
        
        Private columnsupp_res_TechId As DataColumn
        
        Private columnsupp_supp_UniId_Storno As DataColumn
        
        Private columnsupp_Number As DataColumn
        
        Private columnsupp_OriginalNumber As DataColumn
        
        Private columnsupp_Name As DataColumn
        
        Private columnsupp_PostCode As DataColumn
        
        Private columnsupp_City As DataColumn
        
        Private columnsupp_Address As DataColumn
        
        Private columnsupp_country_UniId As DataColumn
        
        Private columnsupp_MakeOutDate As DataColumn
        
        Private columnsupp_OriginalMakeOutDate As DataColumn
        
        Private columnsupp_FulFilmentDate As DataColumn
        
        Private columnsupp_DeadlineDate As DataColumn
        
        Private columnsupp_PaymentDate As DataColumn
        
        Private columnsupp_TripDateFrom As DataColumn
        
        Private columnsupp_TripDateTo As DataColumn
        
        Private columnsupp_Price As DataColumn
        
        Private columnsupp_PriceHUF As DataColumn
        
        Private columnsupp_CurrRateFulFill As DataColumn
        
        Private columnsupp_CurrRatePayment As DataColumn
        
        Private columnsupp_CommentHeader As DataColumn
        
        Private columnsupp_OriginalInvoicePdfFileName As DataColumn
        
        Private columnsupp_Package As DataColumn
        
        Private columnsupp_StornoDate As DataColumn
        
        Private columnsupp_Delivered As DataColumn
        
        Private columnsupp_DeliveredDate As DataColumn
        
        Private columnsupp_PositionNumber As DataColumn
        
        Private columnsupp_Generated As DataColumn
        
        Private columnsupp_Premium As DataColumn
        
        Private columnsupp_VATClosed As DataColumn
        
        Private columnsupp_VATDate As DataColumn
        
        Private columnsupp_office_TechId_Cost As DataColumn
        
        Private columnsupp_Verified As DataColumn
        
        Private columnsupp_pretence_UniId As DataColumn
        
        Private columnsupp_Detailed As DataColumn
        
        Private columnsupp_VAT_UniId As DataColumn
        
        Private columnsupp_NetPrice As DataColumn
        
        Private columnsupp_VATPrice As DataColumn
        
        Private columnsupp_PremiumPrice As DataColumn
        
        Private columnsupp_confirmed_user_TechId As DataColumn
        
        Private columnsupp_ConfirmedDate As DataColumn
        
        Private columnSzamlaszam As DataColumn
        
        Private columnPartner As DataColumn
        
        Private columnSzamlaKelte As DataColumn
        
        Private columnTeljesitesDatuma As DataColumn
        
        Private columnFoglalasszam As DataColumn
        
        Private columnpaymode_UniId As DataColumn
        
        Private columnpaymode_SysActive As DataColumn
        
        Private columnpaymode_NameHun As DataColumn
        
        Private columnpaymode_NameEng As DataColumn
        
        Private columnpaymode_NameGer As DataColumn
        
        Private columnpaymode_NameFr As DataColumn
        
        Private columncurr_UniId As DataColumn
        
        Private columncurr_SysActive As DataColumn
        
        Private columncurr_Name As DataColumn
        
        Private columncurr_LongName As DataColumn
        
        Private columncurr_Cent As DataColumn
        
        Private columnres_UniId As DataColumn
        
        Private columnres_TechId As DataColumn
        
        Private columnres_SysActive As DataColumn
        
        Private columnres_client_TechId_TourOperator As DataColumn
        
        Private columnres_client_TechId_Sales As DataColumn
        
        Private columnres_user_TechId As DataColumn
        
        Private columnres_office_TechId As DataColumn
        
        Private columnres_curr_UniId As DataColumn
        
        Private columnres_client_TechId As DataColumn
        
        Private columnres_resstat_UniId As DataColumn
        
        Private columnres_restype_UniId As DataColumn
        
        Private columnres_program_UniId As DataColumn
        
        Private columnres_catalog_UniId As DataColumn
        
        Private columnres_transtype_UniId As DataColumn
        
        Private columnres_media_UniId As DataColumn
        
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
        
        Private columnOsszBe As DataColumn
        
        Private columnOsszKi As DataColumn
        
        Private columnmedia_UniId As DataColumn
        
        Private columnmedia_SysActive As DataColumn
        
        Private columnmedia_Name As DataColumn
        
        Private columnFizetve As DataColumn
        
        Private columnAzonosito As DataColumn
        
        Private columnMedia As DataColumn
        
        Friend ReadOnly Property media_SysActiveColumn() As DataColumn
            Get
                Return Me.columnmedia_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property media_NameColumn() As DataColumn
            Get
                Return Me.columnmedia_Name
            End Get
        End Property
        
        Friend ReadOnly Property FizetveColumn() As DataColumn
            Get
                Return Me.columnFizetve
            End Get
        End Property
        
        Friend ReadOnly Property AzonositoColumn() As DataColumn
            Get
                Return Me.columnAzonosito
            End Get
        End Property
        
        Friend ReadOnly Property MediaColumn() As DataColumn
            Get
                Return Me.columnMedia
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As isvSupplierMediaRow
            Get
                Return CType(Me.Rows(index),isvSupplierMediaRow)
            End Get
        End Property
        
        Public Sub AddisvSupplierMediaRow(ByVal row As isvSupplierMediaRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function AddisvSupplierMediaRow( _
                    ByVal Szallito As String,  _
                    ByVal Valuta As Integer,  _
                    ByVal Iroda As Integer,  _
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
                    ByVal supp_UniId As Integer,  _
                    ByVal supp_supptype_UniId As Integer,  _
                    ByVal supp_paymode_UniId As Integer,  _
                    ByVal supp_curr_UniId As Integer,  _
                    ByVal supp_office_UniId As Integer,  _
                    ByVal supp_user_UniId As Integer,  _
                    ByVal supp_client_UniId As Integer,  _
                    ByVal supp_res_TechId As Integer,  _
                    ByVal supp_supp_UniId_Storno As Integer,  _
                    ByVal supp_Number As String,  _
                    ByVal supp_OriginalNumber As String,  _
                    ByVal supp_Name As String,  _
                    ByVal supp_PostCode As String,  _
                    ByVal supp_City As String,  _
                    ByVal supp_Address As String,  _
                    ByVal supp_country_UniId As Integer,  _
                    ByVal supp_MakeOutDate As Date,  _
                    ByVal supp_OriginalMakeOutDate As Date,  _
                    ByVal supp_FulFilmentDate As Date,  _
                    ByVal supp_DeadlineDate As Date,  _
                    ByVal supp_PaymentDate As Date,  _
                    ByVal supp_TripDateFrom As Date,  _
                    ByVal supp_TripDateTo As Date,  _
                    ByVal supp_Price As Decimal,  _
                    ByVal supp_PriceHUF As Decimal,  _
                    ByVal supp_CurrRateFulFill As Decimal,  _
                    ByVal supp_CurrRatePayment As Decimal,  _
                    ByVal supp_CommentHeader As String,  _
                    ByVal supp_OriginalInvoicePdfFileName As String,  _
                    ByVal supp_Package As Boolean,  _
                    ByVal supp_StornoDate As Date,  _
                    ByVal supp_Delivered As Boolean,  _
                    ByVal supp_DeliveredDate As Date,  _
                    ByVal supp_PositionNumber As String,  _
                    ByVal supp_Generated As Boolean,  _
                    ByVal supp_Premium As Boolean,  _
                    ByVal supp_VATClosed As Boolean,  _
                    ByVal supp_VATDate As Date,  _
                    ByVal supp_office_TechId_Cost As Integer,  _
                    ByVal supp_Verified As Boolean,  _
                    ByVal supp_pretence_UniId As Integer,  _
                    ByVal supp_Detailed As Boolean,  _
                    ByVal supp_VAT_UniId As Integer,  _
                    ByVal supp_NetPrice As Decimal,  _
                    ByVal supp_VATPrice As Decimal,  _
                    ByVal supp_PremiumPrice As Decimal,  _
                    ByVal supp_confirmed_user_TechId As Integer,  _
                    ByVal supp_ConfirmedDate As Date,  _
                    ByVal Szamlaszam As String,  _
                    ByVal Partner As String,  _
                    ByVal SzamlaKelte As Date,  _
                    ByVal TeljesitesDatuma As Date,  _
                    ByVal Foglalasszam As String,  _
                    ByVal paymode_UniId As Integer,  _
                    ByVal paymode_SysActive As Boolean,  _
                    ByVal paymode_NameHun As String,  _
                    ByVal paymode_NameEng As String,  _
                    ByVal paymode_NameGer As String,  _
                    ByVal paymode_NameFr As String,  _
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
                    ByVal OsszBe As Decimal,  _
                    ByVal OsszKi As Decimal,  _
                    ByVal media_UniId As Integer,  _
                    ByVal media_SysActive As Boolean,  _
                    ByVal media_Name As String,  _
                    ByVal Fizetve As Decimal,  _
                    ByVal Azonosito As Integer,  _
                    ByVal Media As String) As isvSupplierMediaRow
            Dim rowisvSupplierMediaRow As isvSupplierMediaRow = CType(Me.NewRow,isvSupplierMediaRow)
            rowisvSupplierMediaRow.ItemArray = New Object() {Szallito, Valuta, Iroda, office_UniId, office_TechId, office_SysActive, office_center_TechId, office_Name, office_PostCode, office_City, office_Address, office_Telephone, office_Fax, office_Email, office_Contact, office_NUCode, office_IATA, office_Active, office_QUALARA_UniId, office_trag_UniId, office_PCC, office_FilterFlightTickets, office_DefaultDiscountPercent, office_DiscountModifiable, office_SmtpHost, office_SmtpPort, office_SmtpLogin, office_SmtpPassword, office_SmtpSubject, office_SmtpTo, supp_UniId, supp_supptype_UniId, supp_paymode_UniId, supp_curr_UniId, supp_office_UniId, supp_user_UniId, supp_client_UniId, supp_res_TechId, supp_supp_UniId_Storno, supp_Number, supp_OriginalNumber, supp_Name, supp_PostCode, supp_City, supp_Address, supp_country_UniId, supp_MakeOutDate, supp_OriginalMakeOutDate, supp_FulFilmentDate, supp_DeadlineDate, supp_PaymentDate, supp_TripDateFrom, supp_TripDateTo, supp_Price, supp_PriceHUF, supp_CurrRateFulFill, supp_CurrRatePayment, supp_CommentHeader, supp_OriginalInvoicePdfFileName, supp_Package, supp_StornoDate, supp_Delivered, supp_DeliveredDate, supp_PositionNumber, supp_Generated, supp_Premium, supp_VATClosed, supp_VATDate, supp_office_TechId_Cost, supp_Verified, supp_pretence_UniId, supp_Detailed, supp_VAT_UniId, supp_NetPrice, supp_VATPrice, supp_PremiumPrice, supp_confirmed_user_TechId, supp_ConfirmedDate, Szamlaszam, Partner, SzamlaKelte, TeljesitesDatuma, Foglalasszam, paymode_UniId, paymode_SysActive, paymode_NameHun, paymode_NameEng, paymode_NameGer, paymode_NameFr, curr_UniId, curr_SysActive, curr_Name, curr_LongName, curr_Cent, res_UniId, res_TechId, res_SysActive, res_client_TechId_TourOperator, res_client_TechId_Sales, res_user_TechId, res_office_TechId, res_curr_UniId, res_client_TechId, res_resstat_UniId, res_restype_UniId, res_program_UniId, res_catalog_UniId, res_transtype_UniId, res_media_UniId, res_Number, res_NumberSales, res_PositionNumber, res_DateFrom, res_DateTo, res_BookingDate, res_ConditionalDate, res_DeadlineDate, res_Adult, res_Child, res_Infant, res_Comment, res_Price, res_Margin, res_Brokerage, res_Discount, res_ContractPrinted, res_VoucherPrinted, res_OrderFormPrinted, res_TravCondPrinted, res_TravelTicketPrinted, res_ClientName, res_ClientPostCode, res_ClientCity, res_ClientAddress, res_ClientCountry_UniId, res_ClientPhone, res_ClientMobile, res_ClientFax, res_ClientMail, res_Program, res_ConfirmationPrinted, res_SubNumber, res_admin_TechId, res_orgstatus_UniId, res_Several, res_Accomodation, res_ResellerAgent, res_ResellerConsignee, OsszBe, OsszKi, media_UniId, media_SysActive, media_Name, Fizetve, Azonosito, Media}
            Me.Rows.Add(rowisvSupplierMediaRow)
            Return rowisvSupplierMediaRow
        End Function
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As DataTable
            Dim cln As isvSupplierMediaDataTable = CType(MyBase.Clone,isvSupplierMediaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As DataTable
            Return New isvSupplierMediaDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnSzallito = MyBase.Columns("Szallito")
            Me.columnValuta = MyBase.Columns("Valuta")
            Me.columnIroda = MyBase.Columns("Iroda")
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
            Me.columnsupp_UniId = MyBase.Columns("supp_UniId")
            Me.columnsupp_supptype_UniId = MyBase.Columns("supp_supptype_UniId")
            Me.columnsupp_paymode_UniId = MyBase.Columns("supp_paymode_UniId")
            Me.columnsupp_curr_UniId = MyBase.Columns("supp_curr_UniId")
            Me.columnsupp_office_UniId = MyBase.Columns("supp_office_UniId")
            Me.columnsupp_user_UniId = MyBase.Columns("supp_user_UniId")
            Me.columnsupp_client_UniId = MyBase.Columns("supp_client_UniId")
            Me.columnsupp_res_TechId = MyBase.Columns("supp_res_TechId")
            Me.columnsupp_supp_UniId_Storno = MyBase.Columns("supp_supp_UniId_Storno")
            Me.columnsupp_Number = MyBase.Columns("supp_Number")
            Me.columnsupp_OriginalNumber = MyBase.Columns("supp_OriginalNumber")
            Me.columnsupp_Name = MyBase.Columns("supp_Name")
            Me.columnsupp_PostCode = MyBase.Columns("supp_PostCode")
            Me.columnsupp_City = MyBase.Columns("supp_City")
            Me.columnsupp_Address = MyBase.Columns("supp_Address")
            Me.columnsupp_country_UniId = MyBase.Columns("supp_country_UniId")
            Me.columnsupp_MakeOutDate = MyBase.Columns("supp_MakeOutDate")
            Me.columnsupp_OriginalMakeOutDate = MyBase.Columns("supp_OriginalMakeOutDate")
            Me.columnsupp_FulFilmentDate = MyBase.Columns("supp_FulFilmentDate")
            Me.columnsupp_DeadlineDate = MyBase.Columns("supp_DeadlineDate")
            Me.columnsupp_PaymentDate = MyBase.Columns("supp_PaymentDate")
            Me.columnsupp_TripDateFrom = MyBase.Columns("supp_TripDateFrom")
            Me.columnsupp_TripDateTo = MyBase.Columns("supp_TripDateTo")
            Me.columnsupp_Price = MyBase.Columns("supp_Price")
            Me.columnsupp_PriceHUF = MyBase.Columns("supp_PriceHUF")
            Me.columnsupp_CurrRateFulFill = MyBase.Columns("supp_CurrRateFulFill")
            Me.columnsupp_CurrRatePayment = MyBase.Columns("supp_CurrRatePayment")
            Me.columnsupp_CommentHeader = MyBase.Columns("supp_CommentHeader")
            Me.columnsupp_OriginalInvoicePdfFileName = MyBase.Columns("supp_OriginalInvoicePdfFileName")
            Me.columnsupp_Package = MyBase.Columns("supp_Package")
            Me.columnsupp_StornoDate = MyBase.Columns("supp_StornoDate")
            Me.columnsupp_Delivered = MyBase.Columns("supp_Delivered")
            Me.columnsupp_DeliveredDate = MyBase.Columns("supp_DeliveredDate")
            Me.columnsupp_PositionNumber = MyBase.Columns("supp_PositionNumber")
            Me.columnsupp_Generated = MyBase.Columns("supp_Generated")
            Me.columnsupp_Premium = MyBase.Columns("supp_Premium")
            Me.columnsupp_VATClosed = MyBase.Columns("supp_VATClosed")
            Me.columnsupp_VATDate = MyBase.Columns("supp_VATDate")
            Me.columnsupp_office_TechId_Cost = MyBase.Columns("supp_office_TechId_Cost")
            Me.columnsupp_Verified = MyBase.Columns("supp_Verified")
            Me.columnsupp_pretence_UniId = MyBase.Columns("supp_pretence_UniId")
            Me.columnsupp_Detailed = MyBase.Columns("supp_Detailed")
            Me.columnsupp_VAT_UniId = MyBase.Columns("supp_VAT_UniId")
            Me.columnsupp_NetPrice = MyBase.Columns("supp_NetPrice")
            Me.columnsupp_VATPrice = MyBase.Columns("supp_VATPrice")
            Me.columnsupp_PremiumPrice = MyBase.Columns("supp_PremiumPrice")
            Me.columnsupp_confirmed_user_TechId = MyBase.Columns("supp_confirmed_user_TechId")
            Me.columnsupp_ConfirmedDate = MyBase.Columns("supp_ConfirmedDate")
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
            Me.columnOsszBe = MyBase.Columns("OsszBe")
            Me.columnOsszKi = MyBase.Columns("OsszKi")
            Me.columnmedia_UniId = MyBase.Columns("media_UniId")
            Me.columnmedia_SysActive = MyBase.Columns("media_SysActive")
            Me.columnmedia_Name = MyBase.Columns("media_Name")
            Me.columnFizetve = MyBase.Columns("Fizetve")
            Me.columnAzonosito = MyBase.Columns("Azonosito")
            Me.columnMedia = MyBase.Columns("Media")
        End Sub
        
    End Class
    
End Class
