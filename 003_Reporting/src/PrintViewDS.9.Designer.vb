Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvInvoiceFlightTicketDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend ReadOnly Property ft_ImportDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ImportDate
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
        
        Friend ReadOnly Property ft_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_paymode_UniId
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
        
        Friend ReadOnly Property inv_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Delivered
            End Get
        End Property
        
        Friend ReadOnly Property inv_DeliveredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_DeliveredDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_ContractPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ContractPrice
            End Get
        End Property
        
        Friend ReadOnly Property inv_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property inv_GeneratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Generated
            End Get
        End Property
        
        Friend ReadOnly Property inv_ReportFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ReportFile
            End Get
        End Property
        
        Friend ReadOnly Property inv_PremiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Premium
            End Get
        End Property
        
        Friend ReadOnly Property inv_lang_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_lang_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_client_UniId_AgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_client_UniId_Agent
            End Get
        End Property
        
        Friend ReadOnly Property inv_VATClosedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_VATClosed
            End Get
        End Property
        
        Friend ReadOnly Property inv_VATDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_VATDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_ReservationNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ReservationNumber
            End Get
        End Property
        
        Friend ReadOnly Property inv_PremiumInvoiceReceivedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PremiumInvoiceReceived
            End Get
        End Property
        
        Friend ReadOnly Property inv_ReportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Report
            End Get
        End Property
        
        Friend ReadOnly Property SzamlaszamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSzamlaszam
            End Get
        End Property
        
        Friend ReadOnly Property PartnerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartner
            End Get
        End Property
        
        Friend ReadOnly Property SzamlaKelteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSzamlaKelte
            End Get
        End Property
        
        Friend ReadOnly Property TeljesitesDatumaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeljesitesDatuma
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
        
        Friend ReadOnly Property res_region_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_region_UniId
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
        
        Friend ReadOnly Property res_AccomodationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Accomodation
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
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As isvInvoiceFlightTicketRow
            Get
                Return CType(Me.Rows(index),isvInvoiceFlightTicketRow)
            End Get
        End Property
        
        Public Overloads Sub AddisvInvoiceFlightTicketRow(ByVal row As isvInvoiceFlightTicketRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddisvInvoiceFlightTicketRow( _
                    ByVal Vevo As String,  _
                    ByVal Iroda As Integer,  _
                    ByVal RepjegySzam As String,  _
                    ByVal ft_SysActive As Boolean,  _
                    ByVal ft_Type As String,  _
                    ByVal ft_airlines_UniId As Integer,  _
                    ByVal ft_inv_UniId As Integer,  _
                    ByVal ft_user_TechId As Integer,  _
                    ByVal ft_office_TechId As Integer,  _
                    ByVal ft_MakeOutDate As Date,  _
                    ByVal ft_Number As String,  _
                    ByVal ft_Price As Decimal,  _
                    ByVal ft_Discount As Integer,  _
                    ByVal ft_DiscountPercent As Integer,  _
                    ByVal ft_SellPrice As Decimal,  _
                    ByVal ft_TAX As Decimal,  _
                    ByVal ft_TAXExtra As Decimal,  _
                    ByVal ft_PassangerName As String,  _
                    ByVal ft_PassangerType As String,  _
                    ByVal ft_Route As String,  _
                    ByVal ft_destcountry_UniId As Integer,  _
                    ByVal ft_Distance As Integer,  _
                    ByVal ft_Comment As String,  _
                    ByVal ft_ExtraPrice As Integer,  _
                    ByVal ft_cashrecdet_TechId As Integer,  _
                    ByVal ft_Segments As Integer,  _
                    ByVal ft_ComissionPercent As Decimal,  _
                    ByVal ft_ImportFile As String,  _
                    ByVal ft_ImportDate As Date,  _
                    ByVal ft_curr_UniId As Integer,  _
                    ByVal ft_qualara_UniId As Integer,  _
                    ByVal ft_paymode_UniId As Integer,  _
                    ByVal ft_NotInvoice As Boolean,  _
                    ByVal ft_ExchangeType As String,  _
                    ByVal ft_RegistrationFee As Decimal,  _
                    ByVal airline_SysActive As Boolean,  _
                    ByVal airline_Name As String,  _
                    ByVal airline_BSPCode As String,  _
                    ByVal airline_QUALARACode As String,  _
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
                    ByVal Szamlaszam As String,  _
                    ByVal Partner As String,  _
                    ByVal SzamlaKelte As Date,  _
                    ByVal TeljesitesDatuma As Date,  _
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
                    ByVal res_region_UniId As Integer,  _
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
                    ByVal res_Accomodation As String,  _
                    ByVal res_Program As String,  _
                    ByVal res_ConfirmationPrinted As Boolean,  _
                    ByVal res_SubNumber As String,  _
                    ByVal res_admin_TechId As Integer,  _
                    ByVal OsszBe As Decimal,  _
                    ByVal OsszKi As Decimal,  _
                    ByVal Fizetve As Decimal) As isvInvoiceFlightTicketRow
            Dim rowisvInvoiceFlightTicketRow As isvInvoiceFlightTicketRow = CType(Me.NewRow,isvInvoiceFlightTicketRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Vevo, Nothing, Iroda, RepjegySzam, Nothing, ft_SysActive, ft_Type, ft_airlines_UniId, ft_inv_UniId, ft_user_TechId, ft_office_TechId, ft_MakeOutDate, ft_Number, ft_Price, ft_Discount, ft_DiscountPercent, ft_SellPrice, ft_TAX, ft_TAXExtra, ft_PassangerName, ft_PassangerType, ft_Route, ft_destcountry_UniId, ft_Distance, ft_Comment, ft_ExtraPrice, ft_cashrecdet_TechId, ft_Segments, ft_ComissionPercent, ft_ImportFile, ft_ImportDate, ft_curr_UniId, ft_qualara_UniId, ft_paymode_UniId, ft_NotInvoice, ft_ExchangeType, ft_RegistrationFee, Nothing, airline_SysActive, airline_Name, airline_BSPCode, airline_QUALARACode, Nothing, office_TechId, office_SysActive, office_center_TechId, office_Name, office_PostCode, office_City, office_Address, office_Telephone, office_Fax, office_Email, office_Contact, office_NUCode, office_IATA, office_Active, office_QUALARA_UniId, office_trag_UniId, Nothing, inv_invtype_UniId, inv_paymode_UniId, inv_curr_UniId, inv_office_UniId, inv_center_UniId, inv_user_UniId, inv_client_UniId, inv_res_TechId, inv_inv_UniId_Storno, inv_inv_UniId_Correction, inv_country_UniId, inv_Number, inv_Name, inv_PostCode, inv_City, inv_Address, inv_MakeOutDate, inv_FulFilmentDate, inv_DeadlineDate, inv_PaymentDate, inv_TripDateFrom, inv_TripDateTo, inv_Price, inv_PriceHUF, inv_CurrRateFulFill, inv_CurrRatePayment, inv_CommentHeader, inv_CommentFooter, inv_Printed, inv_PrintCount, inv_Package, inv_StornoDate, inv_Delivered, inv_DeliveredDate, inv_ContractPrice, inv_PositionNumber, inv_Generated, inv_ReportFile, inv_Premium, inv_lang_UniId, inv_client_UniId_Agent, inv_VATClosed, inv_VATDate, inv_ReservationNumber, inv_PremiumInvoiceReceived, inv_Report, Szamlaszam, Partner, SzamlaKelte, TeljesitesDatuma, Nothing, paymode_SysActive, paymode_NameHun, paymode_NameEng, paymode_NameGer, paymode_NameFr, Nothing, curr_SysActive, curr_Name, curr_LongName, curr_Cent, Nothing, res_TechId, res_SysActive, res_client_TechId_TourOperator, res_client_TechId_Sales, res_user_TechId, res_office_TechId, res_curr_UniId, res_client_TechId, res_resstat_UniId, res_restype_UniId, res_program_UniId, res_catalog_UniId, res_region_UniId, res_transtype_UniId, res_Number, res_NumberSales, res_PositionNumber, res_DateFrom, res_DateTo, res_BookingDate, res_ConditionalDate, res_DeadlineDate, res_Adult, res_Child, res_Infant, res_Comment, res_Price, res_Margin, res_Brokerage, res_Discount, res_ContractPrinted, res_VoucherPrinted, res_OrderFormPrinted, res_TravCondPrinted, res_TravelTicketPrinted, res_ClientName, res_ClientPostCode, res_ClientCity, res_ClientAddress, res_ClientCountry_UniId, res_ClientPhone, res_ClientMobile, res_ClientFax, res_ClientMail, res_Accomodation, res_Program, res_ConfirmationPrinted, res_SubNumber, res_admin_TechId, OsszBe, OsszKi, Fizetve}
            rowisvInvoiceFlightTicketRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowisvInvoiceFlightTicketRow)
            Return rowisvInvoiceFlightTicketRow
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvInvoiceFlightTicketDataTable = CType(MyBase.Clone,isvInvoiceFlightTicketDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvInvoiceFlightTicketDataTable
        End Function
        
    End Class
    
End Class
