Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_InvoiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend ReadOnly Property realserv_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Code
            End Get
        End Property
        
        Friend ReadOnly Property realserv_SignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Sign
            End Get
        End Property
        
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
        
        Friend ReadOnly Property realserv_tsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_ts
            End Get
        End Property
        
        Friend ReadOnly Property invdet_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_UniId
            End Get
        End Property
        
        Friend ReadOnly Property invdet_inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_inv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property invdet_stock_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_stock_UniId
            End Get
        End Property
        
        Friend ReadOnly Property invdet_realserv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_realserv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property invdet_vat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_vat_UniId
            End Get
        End Property
        
        Friend ReadOnly Property invdet_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_Amount
            End Get
        End Property
        
        Friend ReadOnly Property invdet_NetPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_NetPrice
            End Get
        End Property
        
        Friend ReadOnly Property invdet_NetPriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_NetPriceHUF
            End Get
        End Property
        
        Friend ReadOnly Property invdet_GrossPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_GrossPrice
            End Get
        End Property
        
        Friend ReadOnly Property invdet_GrossPriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_GrossPriceHUF
            End Get
        End Property
        
        Friend ReadOnly Property invdet_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_Name
            End Get
        End Property
        
        Friend ReadOnly Property invdet_ft_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_ft_UniId
            End Get
        End Property
        
        Friend ReadOnly Property invdet_fp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_fp_UniId
            End Get
        End Property
        
        Friend ReadOnly Property pretence_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_UniId
            End Get
        End Property
        
        Friend ReadOnly Property pretence_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_TechId
            End Get
        End Property
        
        Friend ReadOnly Property pretence_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property pretence_pretencetype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_pretencetype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property pretence_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_Name
            End Get
        End Property
        
        Friend ReadOnly Property pretence_LedgerNumInteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumInterior
            End Get
        End Property
        
        Friend ReadOnly Property pretence_LedgerNumEUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumEU
            End Get
        End Property
        
        Friend ReadOnly Property pretence_LedgerNumNonEUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumNonEU
            End Get
        End Property
        
        Friend ReadOnly Property pretence_LedgerNumVATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumVAT
            End Get
        End Property
        
        Friend ReadOnly Property pretence_CenterViewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_CenterView
            End Get
        End Property
        
        Friend ReadOnly Property pretence_PlantCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_PlantCode
            End Get
        End Property
        
        Friend ReadOnly Property pretence_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_Package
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
        
        Friend ReadOnly Property paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_UniId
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
        
        Friend ReadOnly Property paymode_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_NameHun
            End Get
        End Property
        
        Friend ReadOnly Property inv_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Discount
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As isvBookkeeping_InvoiceRow
            Get
                Return CType(Me.Rows(index),isvBookkeeping_InvoiceRow)
            End Get
        End Property
        
        Public Sub AddisvBookkeeping_InvoiceRow(ByVal row As isvBookkeeping_InvoiceRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function AddisvBookkeeping_InvoiceRow( _
                    ByVal inv_UniId As Integer,  _
                    ByVal inv_Number As String,  _
                    ByVal inv_Name As String,  _
                    ByVal inv_client_UniId As Integer,  _
                    ByVal inv_ContractPrice As Decimal,  _
                    ByVal inv_Price As Decimal,  _
                    ByVal inv_PriceHUF As Decimal,  _
                    ByVal inv_curr_UniId As Integer,  _
                    ByVal inv_invtype_UniId As Integer,  _
                    ByVal inv_office_UniId As Integer,  _
                    ByVal inv_res_TechId As Integer,  _
                    ByVal inv_inv_UniId_Storno As Integer,  _
                    ByVal inv_paymode_UniId As Integer,  _
                    ByVal inv_client_UniId_Agent As Integer,  _
                    ByVal inv_inv_UniId_Correction As Integer,  _
                    ByVal inv_country_UniId As Integer,  _
                    ByVal inv_PostCode As String,  _
                    ByVal inv_City As String,  _
                    ByVal inv_Address As String,  _
                    ByVal inv_FulFilmentDate As Date,  _
                    ByVal inv_DeadlineDate As Date,  _
                    ByVal inv_MakeOutDate As Date,  _
                    ByVal inv_PaymentDate As Date,  _
                    ByVal inv_CurrRateFulFill As Decimal,  _
                    ByVal inv_CurrRatePayment As Decimal,  _
                    ByVal inv_CommentHeader As String,  _
                    ByVal inv_CommentFooter As String,  _
                    ByVal inv_Package As Boolean,  _
                    ByVal inv_StornoDate As Date,  _
                    ByVal inv_Delivered As Boolean,  _
                    ByVal inv_DeliveredDate As Date,  _
                    ByVal inv_PositionNumber As String,  _
                    ByVal inv_ReservationNumber As String,  _
                    ByVal inv_CreditedDate As Date,  _
                    ByVal inv_VATDate As Date,  _
                    ByVal inv_VATClosed As Boolean,  _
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
                    ByVal realserv_ts As Date,  _
                    ByVal invdet_UniId As Integer,  _
                    ByVal invdet_inv_UniId As Integer,  _
                    ByVal invdet_stock_UniId As Integer,  _
                    ByVal invdet_realserv_UniId As Integer,  _
                    ByVal invdet_vat_UniId As Integer,  _
                    ByVal invdet_Amount As Integer,  _
                    ByVal invdet_NetPrice As Decimal,  _
                    ByVal invdet_NetPriceHUF As Decimal,  _
                    ByVal invdet_GrossPrice As Decimal,  _
                    ByVal invdet_GrossPriceHUF As Decimal,  _
                    ByVal invdet_Name As String,  _
                    ByVal invdet_ft_UniId As Integer,  _
                    ByVal invdet_fp_UniId As Integer,  _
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
                    ByVal vat_UniId As Integer,  _
                    ByVal vat_TechId As Integer,  _
                    ByVal vat_SysActive As Boolean,  _
                    ByVal vat_Name As String,  _
                    ByVal vat_Multiply As Decimal,  _
                    ByVal curr_UniId As Integer,  _
                    ByVal curr_SysActive As Boolean,  _
                    ByVal curr_Name As String,  _
                    ByVal curr_LongName As String,  _
                    ByVal curr_Cent As String,  _
                    ByVal currrate_UniId As Integer,  _
                    ByVal currrate_SysActive As Boolean,  _
                    ByVal currrate_curr_UniId As Integer,  _
                    ByVal currrate_Date As Date,  _
                    ByVal currrate_Rate As Decimal,  _
                    ByVal currrate_Amount As Byte,  _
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
                    ByVal client_CustomDeadline As Boolean,  _
                    ByVal client_CustomDeadlineDays As Integer,  _
                    ByVal client_Guide As String,  _
                    ByVal paymode_UniId As Integer,  _
                    ByVal office_TechId As Integer,  _
                    ByVal cashreg_cashregtype_UniId As Integer,  _
                    ByVal paymode_NameHun As String,  _
                    ByVal inv_Discount As Decimal) As isvBookkeeping_InvoiceRow
            Dim rowisvBookkeeping_InvoiceRow As isvBookkeeping_InvoiceRow = CType(Me.NewRow,isvBookkeeping_InvoiceRow)
            Dim columnValuesArray() As Object = New Object() {inv_UniId, inv_Number, inv_Name, inv_client_UniId, inv_ContractPrice, inv_Price, inv_PriceHUF, inv_curr_UniId, inv_invtype_UniId, inv_office_UniId, inv_res_TechId, inv_inv_UniId_Storno, inv_paymode_UniId, inv_client_UniId_Agent, inv_inv_UniId_Correction, inv_country_UniId, inv_PostCode, inv_City, inv_Address, inv_FulFilmentDate, inv_DeadlineDate, inv_MakeOutDate, inv_PaymentDate, inv_CurrRateFulFill, inv_CurrRatePayment, inv_CommentHeader, inv_CommentFooter, inv_Package, inv_StornoDate, inv_Delivered, inv_DeliveredDate, inv_PositionNumber, inv_ReservationNumber, inv_CreditedDate, inv_VATDate, inv_VATClosed, realserv_UniId, realserv_TechId, realserv_SysActive, realserv_pretence_TechId, realserv_vat_TechId, realserv_Name, realserv_Code, realserv_Sign, realserv_Active, realserv_CenterView, realserv_Margin, realserv_Protected, realserv_Service, realserv_Interior, realserv_EU, realserv_NonEU, realserv_FlightTicket, realserv_Tax, realserv_InvoiceString, realserv_Comment, realserv_ts, invdet_UniId, invdet_inv_UniId, invdet_stock_UniId, invdet_realserv_UniId, invdet_vat_UniId, invdet_Amount, invdet_NetPrice, invdet_NetPriceHUF, invdet_GrossPrice, invdet_GrossPriceHUF, invdet_Name, invdet_ft_UniId, invdet_fp_UniId, pretence_UniId, pretence_TechId, pretence_SysActive, pretence_pretencetype_UniId, pretence_Name, pretence_LedgerNumInterior, pretence_LedgerNumEU, pretence_LedgerNumNonEU, pretence_LedgerNumVAT, pretence_CenterView, pretence_PlantCode, pretence_Package, vat_UniId, vat_TechId, vat_SysActive, vat_Name, vat_Multiply, curr_UniId, curr_SysActive, curr_Name, curr_LongName, curr_Cent, currrate_UniId, currrate_SysActive, currrate_curr_UniId, currrate_Date, currrate_Rate, currrate_Amount, client_UniId, client_TechId, client_SysActive, client_office_TechId, client_user_TechId, client_clienttype_UniId, client_country_UniId, client_trag_UniId, client_Name, client_CompressedName, client_Code, client_Date, client_KeepBookingClientCode, client_Active, client_TAXNumber, client_BankName, client_Client, client_Supplier, client_ClientBookingCode, client_SupplierBookingCode, client_Organizer, client_Reseller, client_OrganizerAgent, client_OrganizerConsignee, client_OrganizerMixed, client_ResellerAgent, client_ResellerConsignee, client_ResellerMixed, client_Representation, client_client_TechId, client_Comment, client_B2C, client_B2B, client_ContactName, client_ContactPhone, client_Delivered, client_airline_BSPCode, client_PCC, client_CustomDeadline, client_CustomDeadlineDays, client_Guide, paymode_UniId, office_TechId, cashreg_cashregtype_UniId, paymode_NameHun, inv_Discount}
            rowisvBookkeeping_InvoiceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowisvBookkeeping_InvoiceRow)
            Return rowisvBookkeeping_InvoiceRow
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvBookkeeping_InvoiceDataTable = CType(MyBase.Clone,isvBookkeeping_InvoiceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvBookkeeping_InvoiceDataTable
        End Function
        
    End Class
    
End Class
