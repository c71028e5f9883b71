Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class isvCashReceiptDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend ReadOnly Property cashrec_PriceSumHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PriceSumHUF
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_Item1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Item1
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_Item2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Item2
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_Item3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Item3
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_Price1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Price1
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_Price2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Price2
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_Price3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Price3
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_PriceHUF1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PriceHUF1
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_PriceHUF2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PriceHUF2
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_PriceHUF3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PriceHUF3
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_pretence_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_pretence_UniId
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_PrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Printed
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_StornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Storno
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_TransNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_TransNumber
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_BankAccountNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_BankAccountNumber
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_TokenNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_TokenNumber
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_TokenMemberNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_TokenMemberNumber
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Delivered
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_DeliveredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_DeliveredDate
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_TokenCardNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_TokenCardNumber
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_TokenLicenseNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_TokenLicenseNumber
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_BankReceiptNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_BankReceiptNumber
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_BankReceiptDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_BankReceiptDate
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Comment
            End Get
        End Property
        
        Friend ReadOnly Property office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property office_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property office_center_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_center_TechId
            End Get
        End Property
        
        Friend ReadOnly Property office_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Name
            End Get
        End Property
        
        Friend ReadOnly Property office_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property office_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_City
            End Get
        End Property
        
        Friend ReadOnly Property office_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Address
            End Get
        End Property
        
        Friend ReadOnly Property office_TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Telephone
            End Get
        End Property
        
        Friend ReadOnly Property office_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Fax
            End Get
        End Property
        
        Friend ReadOnly Property office_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Email
            End Get
        End Property
        
        Friend ReadOnly Property office_ContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Contact
            End Get
        End Property
        
        Friend ReadOnly Property office_NUCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_NUCode
            End Get
        End Property
        
        Friend ReadOnly Property office_IATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_IATA
            End Get
        End Property
        
        Friend ReadOnly Property office_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Active
            End Get
        End Property
        
        Friend ReadOnly Property office_QUALARA_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_QUALARA_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_trag_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_trag_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_PCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_PCC
            End Get
        End Property
        
        Friend ReadOnly Property office_FilterFlightTicketsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_FilterFlightTickets
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultDiscountPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultDiscountPercent
            End Get
        End Property
        
        Friend ReadOnly Property office_DiscountModifiableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DiscountModifiable
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpHostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpHost
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpPort
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpLoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpLogin
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpPassword
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpSubject
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpTo
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultPrinterNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultPrinterName
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultPrinterTrayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultPrinterTray
            End Get
        End Property
        
        Friend ReadOnly Property office_BookkeepingCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_BookkeepingCode
            End Get
        End Property
        
        Friend ReadOnly Property office_CanInsuranceFromReservationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_CanInsuranceFromReservation
            End Get
        End Property
        
        Friend ReadOnly Property office_CanCancellationInsuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_CanCancellationInsurance
            End Get
        End Property
        
        Friend ReadOnly Property office_AtlasCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_AtlasCode
            End Get
        End Property
        
        Friend ReadOnly Property office_NorrivikCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_NorrivikCode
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
        
        Friend ReadOnly Property res_StornoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_StornoDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Number
            End Get
        End Property
        
        Friend ReadOnly Property supp_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Number
            End Get
        End Property
        
        Friend ReadOnly Property insinv_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_Number
            End Get
        End Property
        
        Friend ReadOnly Property beveteliKiadasiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbeveteliKiadasi
            End Get
        End Property
        
        Friend ReadOnly Property BankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankName
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As isvCashReceiptRow
            Get
                Return CType(Me.Rows(index),isvCashReceiptRow)
            End Get
        End Property
        
        Public Overloads Sub AddisvCashReceiptRow(ByVal row As isvCashReceiptRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddisvCashReceiptRow( _
                    ByVal BevetelVagyKiadas As Boolean,  _
                    ByVal BizonylatSzam As String,  _
                    ByVal cashreg_UniId As Integer,  _
                    ByVal cashreg_SysActive As Boolean,  _
                    ByVal cashreg_center_TechId As Integer,  _
                    ByVal cashreg_office_TechId As Integer,  _
                    ByVal cashreg_user_TechId As Integer,  _
                    ByVal cashreg_curr_UniId As Integer,  _
                    ByVal cashreg_cashregtype_UniId As Integer,  _
                    ByVal cashreg_Name As String,  _
                    ByVal cashreg_InOut As Boolean,  _
                    ByVal cashreg_Prefix As String,  _
                    ByVal cashreg_BookKeeping As Boolean,  _
                    ByVal cashreg_T As Boolean,  _
                    ByVal cashreg_K As Boolean,  _
                    ByVal cashreg_Number_T As String,  _
                    ByVal cashreg_Number_K As String,  _
                    ByVal cashreg_bankacc_UniId As Integer,  _
                    ByVal cashreg_in_UniId As Integer,  _
                    ByVal cashreg_RegisterBook As String,  _
                    ByVal cashreg_ReadOnly As Boolean,  _
                    ByVal cashreg_NumberBegin As Integer,  _
                    ByVal bankacc_UniId As Integer,  _
                    ByVal bankacc_TechId As Integer,  _
                    ByVal bankacc_SysActive As Boolean,  _
                    ByVal bankacc_AccountNumber As String,  _
                    ByVal bankacc_EUAccountNumber As String,  _
                    ByVal bankacc_BankName As String,  _
                    ByVal bankacc_curr_UniId As Integer,  _
                    ByVal bankacc_DateFrom As Date,  _
                    ByVal bankacc_DateTo As Date,  _
                    ByVal bankacc_user_TechId As Integer,  _
                    ByVal bankacc_office_TechId As Integer,  _
                    ByVal bankacc_center_TechId As Integer,  _
                    ByVal bankacc_SWIFT As String,  _
                    ByVal bankacc_Default As Boolean,  _
                    ByVal curr_UniId As Integer,  _
                    ByVal curr_SysActive As Boolean,  _
                    ByVal curr_Name As String,  _
                    ByVal curr_LongName As String,  _
                    ByVal curr_Cent As String,  _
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
                    ByVal cashrec_UniId As Integer,  _
                    ByVal cashrec_SysActive As Boolean,  _
                    ByVal cashrec_cashreg_UniId As Integer,  _
                    ByVal cashrec_office_TechId As Integer,  _
                    ByVal cashrec_user_TechId As Integer,  _
                    ByVal cashrec_res_TechId As Integer,  _
                    ByVal cashrec_inv_UniId As Integer,  _
                    ByVal cashrec_supp_UniId As Integer,  _
                    ByVal cashrec_insinv_UniId As Integer,  _
                    ByVal cashrec_tokentype_TechId As Integer,  _
                    ByVal cashrec_Number As String,  _
                    ByVal cashrec_Date As Date,  _
                    ByVal cashrec_Name As String,  _
                    ByVal cashrec_curr_UniId As Integer,  _
                    ByVal cashrec_PriceSum As Decimal,  _
                    ByVal cashrec_PricePayed As Decimal,  _
                    ByVal cashrec_PriceBase As Decimal,  _
                    ByVal cashrec_PriceSumHUF As Decimal,  _
                    ByVal cashrec_Item1 As String,  _
                    ByVal cashrec_Item2 As String,  _
                    ByVal cashrec_Item3 As String,  _
                    ByVal cashrec_Price1 As Decimal,  _
                    ByVal cashrec_Price2 As Decimal,  _
                    ByVal cashrec_Price3 As Decimal,  _
                    ByVal cashrec_PriceHUF1 As Decimal,  _
                    ByVal cashrec_PriceHUF2 As Decimal,  _
                    ByVal cashrec_PriceHUF3 As Decimal,  _
                    ByVal cashrec_pretence_UniId As Integer,  _
                    ByVal cashrec_Printed As Boolean,  _
                    ByVal cashrec_Storno As Boolean,  _
                    ByVal cashrec_TransNumber As String,  _
                    ByVal cashrec_BankAccountNumber As String,  _
                    ByVal cashrec_TokenNumber As String,  _
                    ByVal cashrec_TokenMemberNumber As String,  _
                    ByVal cashrec_Delivered As Boolean,  _
                    ByVal cashrec_DeliveredDate As Date,  _
                    ByVal cashrec_PositionNumber As String,  _
                    ByVal cashrec_TokenCardNumber As String,  _
                    ByVal cashrec_TokenLicenseNumber As String,  _
                    ByVal cashrec_BankReceiptNumber As String,  _
                    ByVal cashrec_BankReceiptDate As Date,  _
                    ByVal cashrec_Comment As String,  _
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
                    ByVal inv_Number As String,  _
                    ByVal supp_Number As String,  _
                    ByVal insinv_Number As String,  _
                    ByVal beveteliKiadasi As String,  _
                    ByVal BankName As String) As isvCashReceiptRow
            Dim rowisvCashReceiptRow As isvCashReceiptRow = CType(Me.NewRow,isvCashReceiptRow)
            Dim columnValuesArray() As Object = New Object() {BevetelVagyKiadas, BizonylatSzam, cashreg_UniId, cashreg_SysActive, cashreg_center_TechId, cashreg_office_TechId, cashreg_user_TechId, cashreg_curr_UniId, cashreg_cashregtype_UniId, cashreg_Name, cashreg_InOut, cashreg_Prefix, cashreg_BookKeeping, cashreg_T, cashreg_K, cashreg_Number_T, cashreg_Number_K, cashreg_bankacc_UniId, cashreg_in_UniId, cashreg_RegisterBook, cashreg_ReadOnly, cashreg_NumberBegin, bankacc_UniId, bankacc_TechId, bankacc_SysActive, bankacc_AccountNumber, bankacc_EUAccountNumber, bankacc_BankName, bankacc_curr_UniId, bankacc_DateFrom, bankacc_DateTo, bankacc_user_TechId, bankacc_office_TechId, bankacc_center_TechId, bankacc_SWIFT, bankacc_Default, curr_UniId, curr_SysActive, curr_Name, curr_LongName, curr_Cent, user_UniId, user_TechId, user_SysActive, user_office_TechId, user_changeoffice_TechId, user_ChangeDateTo, user_ChangeDateFrom, user_Login, user_Password, user_Name, user_Nick, user_Active, user_Code, user_Activity, user_DateOfBirth, user_BirthPlace, user_MotherName, user_MaidenName, user_IDCardNumber, user_TAJNumber, user_TaxNumber, user_PensionOrg, user_PensionNumber, user_DateOfJoin, user_DateOfLeave, user_Holidays, user_Locale, user_Organizer, user_Division, user_RelnotesTimestamp, user_AllOffice, user_WorkTimeOnly, cashrec_UniId, cashrec_SysActive, cashrec_cashreg_UniId, cashrec_office_TechId, cashrec_user_TechId, cashrec_res_TechId, cashrec_inv_UniId, cashrec_supp_UniId, cashrec_insinv_UniId, cashrec_tokentype_TechId, cashrec_Number, cashrec_Date, cashrec_Name, cashrec_curr_UniId, cashrec_PriceSum, cashrec_PricePayed, cashrec_PriceBase, cashrec_PriceSumHUF, cashrec_Item1, cashrec_Item2, cashrec_Item3, cashrec_Price1, cashrec_Price2, cashrec_Price3, cashrec_PriceHUF1, cashrec_PriceHUF2, cashrec_PriceHUF3, cashrec_pretence_UniId, cashrec_Printed, cashrec_Storno, cashrec_TransNumber, cashrec_BankAccountNumber, cashrec_TokenNumber, cashrec_TokenMemberNumber, cashrec_Delivered, cashrec_DeliveredDate, cashrec_PositionNumber, cashrec_TokenCardNumber, cashrec_TokenLicenseNumber, cashrec_BankReceiptNumber, cashrec_BankReceiptDate, cashrec_Comment, office_UniId, office_TechId, office_SysActive, office_center_TechId, office_Name, office_PostCode, office_City, office_Address, office_Telephone, office_Fax, office_Email, office_Contact, office_NUCode, office_IATA, office_Active, office_QUALARA_UniId, office_trag_UniId, office_PCC, office_FilterFlightTickets, office_DefaultDiscountPercent, office_DiscountModifiable, office_SmtpHost, office_SmtpPort, office_SmtpLogin, office_SmtpPassword, office_SmtpSubject, office_SmtpTo, office_DefaultPrinterName, office_DefaultPrinterTray, office_BookkeepingCode, office_CanInsuranceFromReservation, office_CanCancellationInsurance, office_AtlasCode, office_NorrivikCode, res_UniId, res_TechId, res_SysActive, res_client_TechId_TourOperator, res_client_TechId_Sales, res_user_TechId, res_office_TechId, res_curr_UniId, res_client_TechId, res_resstat_UniId, res_restype_UniId, res_program_UniId, res_catalog_UniId, res_transtype_UniId, res_Number, res_NumberSales, res_PositionNumber, res_DateFrom, res_DateTo, res_BookingDate, res_ConditionalDate, res_DeadlineDate, res_Adult, res_Child, res_Infant, res_Comment, res_Price, res_Margin, res_Brokerage, res_Discount, res_ContractPrinted, res_VoucherPrinted, res_OrderFormPrinted, res_TravCondPrinted, res_TravelTicketPrinted, res_ClientName, res_ClientPostCode, res_ClientCity, res_ClientAddress, res_ClientCountry_UniId, res_ClientPhone, res_ClientMobile, res_ClientFax, res_ClientMail, res_Program, res_ConfirmationPrinted, res_SubNumber, res_admin_TechId, res_orgstatus_UniId, res_Several, res_Accomodation, res_ResellerAgent, res_ResellerConsignee, res_media_UniId, res_StornoInsurance, res_OnlyTransport, res_StornoDate, inv_Number, supp_Number, insinv_Number, beveteliKiadasi, BankName}
            rowisvCashReceiptRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowisvCashReceiptRow)
            Return rowisvCashReceiptRow
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvCashReceiptDataTable = CType(MyBase.Clone,isvCashReceiptDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvCashReceiptDataTable
        End Function
        
    End Class
    
End Class
