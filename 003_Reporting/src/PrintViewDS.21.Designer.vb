Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvSupplierDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnsupp_PriceHUF As Global.System.Data.DataColumn
        
        Private columnsupp_CurrRateFulFill As Global.System.Data.DataColumn
        
        Private columnsupp_CurrRatePayment As Global.System.Data.DataColumn
        
        Private columnsupp_CommentHeader As Global.System.Data.DataColumn
        
        Private columnsupp_OriginalInvoicePdfFileName As Global.System.Data.DataColumn
        
        Private columnsupp_Package As Global.System.Data.DataColumn
        
        Private columnsupp_StornoDate As Global.System.Data.DataColumn
        
        Private columnsupp_Delivered As Global.System.Data.DataColumn
        
        Private columnsupp_DeliveredDate As Global.System.Data.DataColumn
        
        Private columnsupp_PositionNumber As Global.System.Data.DataColumn
        
        Private columnsupp_Generated As Global.System.Data.DataColumn
        
        Private columnsupp_Premium As Global.System.Data.DataColumn
        
        Private columnsupp_VATClosed As Global.System.Data.DataColumn
        
        Private columnsupp_VATDate As Global.System.Data.DataColumn
        
        Private columnsupp_office_TechId_Cost As Global.System.Data.DataColumn
        
        Private columnsupp_Verified As Global.System.Data.DataColumn
        
        Private columnsupp_pretence_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_Detailed As Global.System.Data.DataColumn
        
        Private columnsupp_VAT_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_NetPrice As Global.System.Data.DataColumn
        
        Private columnsupp_VATPrice As Global.System.Data.DataColumn
        
        Private columnsupp_PremiumPrice As Global.System.Data.DataColumn
        
        Private columnsupp_confirmed_user_TechId As Global.System.Data.DataColumn
        
        Private columnsupp_ConfirmedDate As Global.System.Data.DataColumn
        
        Private columnSzamlaszam As Global.System.Data.DataColumn
        
        Private columnPartner As Global.System.Data.DataColumn
        
        Private columnSzamlaKelte As Global.System.Data.DataColumn
        
        Private columnTeljesitesDatuma As Global.System.Data.DataColumn
        
        Private columnFoglalasszam As Global.System.Data.DataColumn
        
        Private columnpaymode_UniId As Global.System.Data.DataColumn
        
        Private columnpaymode_SysActive As Global.System.Data.DataColumn
        
        Private columnpaymode_NameHun As Global.System.Data.DataColumn
        
        Private columnpaymode_NameEng As Global.System.Data.DataColumn
        
        Private columnpaymode_NameGer As Global.System.Data.DataColumn
        
        Private columnpaymode_NameFr As Global.System.Data.DataColumn
        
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
        
        Private columnres_media_UniId As Global.System.Data.DataColumn
        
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
        
        Private columnOsszBe As Global.System.Data.DataColumn
        
        Private columnOsszKi As Global.System.Data.DataColumn
        
        Private columnFizetve As Global.System.Data.DataColumn
        
        Friend ReadOnly Property supp_PriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PriceHUF
            End Get
        End Property
        
        Friend ReadOnly Property supp_CurrRateFulFillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CurrRateFulFill
            End Get
        End Property
        
        Friend ReadOnly Property supp_CurrRatePaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CurrRatePayment
            End Get
        End Property
        
        Friend ReadOnly Property supp_CommentHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CommentHeader
            End Get
        End Property
        
        Friend ReadOnly Property supp_OriginalInvoicePdfFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_OriginalInvoicePdfFileName
            End Get
        End Property
        
        Friend ReadOnly Property supp_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Package
            End Get
        End Property
        
        Friend ReadOnly Property supp_StornoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_StornoDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Delivered
            End Get
        End Property
        
        Friend ReadOnly Property supp_DeliveredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_DeliveredDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property supp_GeneratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Generated
            End Get
        End Property
        
        Friend ReadOnly Property supp_PremiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Premium
            End Get
        End Property
        
        Friend ReadOnly Property supp_VATClosedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATClosed
            End Get
        End Property
        
        Friend ReadOnly Property supp_VATDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_office_TechId_CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_office_TechId_Cost
            End Get
        End Property
        
        Friend ReadOnly Property supp_VerifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Verified
            End Get
        End Property
        
        Friend ReadOnly Property supp_pretence_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_pretence_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_DetailedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Detailed
            End Get
        End Property
        
        Friend ReadOnly Property supp_VAT_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VAT_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_NetPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_NetPrice
            End Get
        End Property
        
        Friend ReadOnly Property supp_VATPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATPrice
            End Get
        End Property
        
        Friend ReadOnly Property supp_PremiumPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PremiumPrice
            End Get
        End Property
        
        Friend ReadOnly Property supp_confirmed_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_confirmed_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property supp_ConfirmedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_ConfirmedDate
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
        
        Friend ReadOnly Property FoglalasszamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoglalasszam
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
        
        Friend ReadOnly Property res_transtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_transtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_media_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_media_UniId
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As isvSupplierRow
            Get
                Return CType(Me.Rows(index),isvSupplierRow)
            End Get
        End Property
        
        Public Overloads Sub AddisvSupplierRow(ByVal row As isvSupplierRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddisvSupplierRow( _
                    ByVal Szallito As String,  _
                    ByVal Valuta As Integer,  _
                    ByVal Iroda As Integer,  _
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
                    ByVal OsszBe As Decimal,  _
                    ByVal OsszKi As Decimal,  _
                    ByVal Fizetve As Decimal) As isvSupplierRow
            Dim rowisvSupplierRow As isvSupplierRow = CType(Me.NewRow,isvSupplierRow)
            Dim columnValuesArray() As Object = New Object() {Szallito, Valuta, Iroda, Nothing, office_TechId, office_SysActive, office_center_TechId, office_Name, office_PostCode, office_City, office_Address, office_Telephone, office_Fax, office_Email, office_Contact, office_NUCode, office_IATA, office_Active, office_QUALARA_UniId, office_trag_UniId, office_PCC, office_FilterFlightTickets, office_DefaultDiscountPercent, office_DiscountModifiable, office_SmtpHost, office_SmtpPort, office_SmtpLogin, office_SmtpPassword, office_SmtpSubject, office_SmtpTo, Nothing, supp_supptype_UniId, supp_paymode_UniId, supp_curr_UniId, supp_office_UniId, supp_user_UniId, supp_client_UniId, supp_res_TechId, supp_supp_UniId_Storno, supp_Number, supp_OriginalNumber, supp_Name, supp_PostCode, supp_City, supp_Address, supp_country_UniId, supp_MakeOutDate, supp_OriginalMakeOutDate, supp_FulFilmentDate, supp_DeadlineDate, supp_PaymentDate, supp_TripDateFrom, supp_TripDateTo, supp_Price, supp_PriceHUF, supp_CurrRateFulFill, supp_CurrRatePayment, supp_CommentHeader, supp_OriginalInvoicePdfFileName, supp_Package, supp_StornoDate, supp_Delivered, supp_DeliveredDate, supp_PositionNumber, supp_Generated, supp_Premium, supp_VATClosed, supp_VATDate, supp_office_TechId_Cost, supp_Verified, supp_pretence_UniId, supp_Detailed, supp_VAT_UniId, supp_NetPrice, supp_VATPrice, supp_PremiumPrice, supp_confirmed_user_TechId, supp_ConfirmedDate, Szamlaszam, Partner, SzamlaKelte, TeljesitesDatuma, Foglalasszam, Nothing, paymode_SysActive, paymode_NameHun, paymode_NameEng, paymode_NameGer, paymode_NameFr, Nothing, curr_SysActive, curr_Name, curr_LongName, curr_Cent, Nothing, res_TechId, res_SysActive, res_client_TechId_TourOperator, res_client_TechId_Sales, res_user_TechId, res_office_TechId, res_curr_UniId, res_client_TechId, res_resstat_UniId, res_restype_UniId, res_program_UniId, res_catalog_UniId, res_transtype_UniId, res_media_UniId, res_Number, res_NumberSales, res_PositionNumber, res_DateFrom, res_DateTo, res_BookingDate, res_ConditionalDate, res_DeadlineDate, res_Adult, res_Child, res_Infant, res_Comment, res_Price, res_Margin, res_Brokerage, res_Discount, res_ContractPrinted, res_VoucherPrinted, res_OrderFormPrinted, res_TravCondPrinted, res_TravelTicketPrinted, res_ClientName, res_ClientPostCode, res_ClientCity, res_ClientAddress, res_ClientCountry_UniId, res_ClientPhone, res_ClientMobile, res_ClientFax, res_ClientMail, res_Program, res_ConfirmationPrinted, res_SubNumber, res_admin_TechId, res_orgstatus_UniId, res_Several, res_Accomodation, res_ResellerAgent, res_ResellerConsignee, OsszBe, OsszKi, Fizetve}
            rowisvSupplierRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowisvSupplierRow)
            Return rowisvSupplierRow
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvSupplierDataTable = CType(MyBase.Clone,isvSupplierDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvSupplierDataTable()
        End Function
        
    End Class
    
End Class
