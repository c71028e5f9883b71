Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_InvoiceCreditedDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As isvBookkeeping_InvoiceCreditedRow
            Get
                Return CType(Me.Rows(index),isvBookkeeping_InvoiceCreditedRow)
            End Get
        End Property
        
        Public Overloads Sub AddisvBookkeeping_InvoiceCreditedRow(ByVal row As isvBookkeeping_InvoiceCreditedRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddisvBookkeeping_InvoiceCreditedRow( _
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
                    ByVal inv_UniId As Integer,  _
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
                    ByVal inv_inv_UniId_Advance As Integer,  _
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
                    ByVal inv_AdvanceSum As Decimal,  _
                    ByVal inv_Discount As Decimal,  _
                    ByVal inv_Exported As Boolean,  _
                    ByVal inv_bankacc_UniId As Integer,  _
                    ByVal inv_Penalty As Boolean,  _
                    ByVal inv_CreditedDate As Date,  _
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
                    ByVal Megnevezes As String,  _
                    ByVal Tipus As String,  _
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
                    ByVal pretype_UniId As Integer,  _
                    ByVal pretype_SysActive As Boolean,  _
                    ByVal pretype_Name As String,  _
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
                    ByVal paymode_UniId As Integer,  _
                    ByVal office_TechId As Integer,  _
                    ByVal cashreg_cashregtype_UniId As Integer) As isvBookkeeping_InvoiceCreditedRow
            Dim rowisvBookkeeping_InvoiceCreditedRow As isvBookkeeping_InvoiceCreditedRow = CType(Me.NewRow,isvBookkeeping_InvoiceCreditedRow)
            rowisvBookkeeping_InvoiceCreditedRow.ItemArray = New Object() {realserv_UniId, realserv_TechId, realserv_SysActive, realserv_pretence_TechId, realserv_vat_TechId, realserv_Name, realserv_Code, realserv_Sign, realserv_Active, realserv_CenterView, realserv_Margin, realserv_Protected, realserv_Service, realserv_Interior, realserv_EU, realserv_NonEU, realserv_FlightTicket, realserv_Tax, realserv_InvoiceString, realserv_Comment, inv_UniId, inv_invtype_UniId, inv_paymode_UniId, inv_curr_UniId, inv_office_UniId, inv_center_UniId, inv_user_UniId, inv_client_UniId, inv_res_TechId, inv_inv_UniId_Storno, inv_inv_UniId_Correction, inv_inv_UniId_Advance, inv_country_UniId, inv_Number, inv_Name, inv_PostCode, inv_City, inv_Address, inv_MakeOutDate, inv_FulFilmentDate, inv_DeadlineDate, inv_PaymentDate, inv_TripDateFrom, inv_TripDateTo, inv_Price, inv_PriceHUF, inv_CurrRateFulFill, inv_CurrRatePayment, inv_CommentHeader, inv_CommentFooter, inv_Printed, inv_PrintCount, inv_Package, inv_StornoDate, inv_Delivered, inv_DeliveredDate, inv_ContractPrice, inv_PositionNumber, inv_Generated, inv_ReportFile, inv_Premium, inv_lang_UniId, inv_client_UniId_Agent, inv_VATClosed, inv_VATDate, inv_ReservationNumber, inv_PremiumInvoiceReceived, inv_Report, inv_ts, inv_AdvanceSum, inv_Discount, inv_Exported, inv_bankacc_UniId, inv_Penalty, inv_CreditedDate, invdet_UniId, invdet_inv_UniId, invdet_stock_UniId, invdet_realserv_UniId, invdet_vat_UniId, invdet_Amount, invdet_NetPrice, invdet_NetPriceHUF, invdet_GrossPrice, invdet_GrossPriceHUF, invdet_Name, invdet_ft_UniId, invdet_fp_UniId, Megnevezes, Tipus, pretence_UniId, pretence_TechId, pretence_SysActive, pretence_pretencetype_UniId, pretence_Name, pretence_LedgerNumInterior, pretence_LedgerNumEU, pretence_LedgerNumNonEU, pretence_LedgerNumVAT, pretence_CenterView, pretence_PlantCode, pretence_Package, pretype_UniId, pretype_SysActive, pretype_Name, vat_UniId, vat_TechId, vat_SysActive, vat_Name, vat_Multiply, curr_UniId, curr_SysActive, curr_Name, curr_LongName, curr_Cent, currrate_UniId, currrate_SysActive, currrate_curr_UniId, currrate_Date, currrate_Rate, currrate_Amount, client_UniId, client_TechId, client_SysActive, client_office_TechId, client_user_TechId, client_clienttype_UniId, client_country_UniId, client_trag_UniId, client_Name, client_CompressedName, client_Code, client_Date, client_KeepBookingClientCode, client_Active, client_TAXNumber, client_BankName, client_Client, client_Supplier, client_ClientBookingCode, client_SupplierBookingCode, client_Organizer, client_Reseller, client_OrganizerAgent, client_OrganizerConsignee, client_OrganizerMixed, client_ResellerAgent, client_ResellerConsignee, client_ResellerMixed, client_Representation, client_client_TechId, client_Comment, client_B2C, client_B2B, client_ContactName, client_ContactPhone, client_Delivered, client_airline_BSPCode, client_PCC, paymode_UniId, office_TechId, cashreg_cashregtype_UniId}
            Me.Rows.Add(rowisvBookkeeping_InvoiceCreditedRow)
            Return rowisvBookkeeping_InvoiceCreditedRow
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvBookkeeping_InvoiceCreditedDataTable = CType(MyBase.Clone,isvBookkeeping_InvoiceCreditedDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvBookkeeping_InvoiceCreditedDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnrealserv_UniId = MyBase.Columns("realserv_UniId")
            Me.columnrealserv_TechId = MyBase.Columns("realserv_TechId")
            Me.columnrealserv_SysActive = MyBase.Columns("realserv_SysActive")
            Me.columnrealserv_pretence_TechId = MyBase.Columns("realserv_pretence_TechId")
            Me.columnrealserv_vat_TechId = MyBase.Columns("realserv_vat_TechId")
            Me.columnrealserv_Name = MyBase.Columns("realserv_Name")
            Me.columnrealserv_Code = MyBase.Columns("realserv_Code")
            Me.columnrealserv_Sign = MyBase.Columns("realserv_Sign")
            Me.columnrealserv_Active = MyBase.Columns("realserv_Active")
            Me.columnrealserv_CenterView = MyBase.Columns("realserv_CenterView")
            Me.columnrealserv_Margin = MyBase.Columns("realserv_Margin")
            Me.columnrealserv_Protected = MyBase.Columns("realserv_Protected")
            Me.columnrealserv_Service = MyBase.Columns("realserv_Service")
            Me.columnrealserv_Interior = MyBase.Columns("realserv_Interior")
            Me.columnrealserv_EU = MyBase.Columns("realserv_EU")
            Me.columnrealserv_NonEU = MyBase.Columns("realserv_NonEU")
            Me.columnrealserv_FlightTicket = MyBase.Columns("realserv_FlightTicket")
            Me.columnrealserv_Tax = MyBase.Columns("realserv_Tax")
            Me.columnrealserv_InvoiceString = MyBase.Columns("realserv_InvoiceString")
            Me.columnrealserv_Comment = MyBase.Columns("realserv_Comment")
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
            Me.columninv_inv_UniId_Advance = MyBase.Columns("inv_inv_UniId_Advance")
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
            Me.columninv_AdvanceSum = MyBase.Columns("inv_AdvanceSum")
            Me.columninv_Discount = MyBase.Columns("inv_Discount")
            Me.columninv_Exported = MyBase.Columns("inv_Exported")
            Me.columninv_bankacc_UniId = MyBase.Columns("inv_bankacc_UniId")
            Me.columninv_Penalty = MyBase.Columns("inv_Penalty")
            Me.columninv_CreditedDate = MyBase.Columns("inv_CreditedDate")
            Me.columninvdet_UniId = MyBase.Columns("invdet_UniId")
            Me.columninvdet_inv_UniId = MyBase.Columns("invdet_inv_UniId")
            Me.columninvdet_stock_UniId = MyBase.Columns("invdet_stock_UniId")
            Me.columninvdet_realserv_UniId = MyBase.Columns("invdet_realserv_UniId")
            Me.columninvdet_vat_UniId = MyBase.Columns("invdet_vat_UniId")
            Me.columninvdet_Amount = MyBase.Columns("invdet_Amount")
            Me.columninvdet_NetPrice = MyBase.Columns("invdet_NetPrice")
            Me.columninvdet_NetPriceHUF = MyBase.Columns("invdet_NetPriceHUF")
            Me.columninvdet_GrossPrice = MyBase.Columns("invdet_GrossPrice")
            Me.columninvdet_GrossPriceHUF = MyBase.Columns("invdet_GrossPriceHUF")
            Me.columninvdet_Name = MyBase.Columns("invdet_Name")
            Me.columninvdet_ft_UniId = MyBase.Columns("invdet_ft_UniId")
            Me.columninvdet_fp_UniId = MyBase.Columns("invdet_fp_UniId")
            Me.columnMegnevezes = MyBase.Columns("Megnevezes")
            Me.columnTipus = MyBase.Columns("Tipus")
            Me.columnpretence_UniId = MyBase.Columns("pretence_UniId")
            Me.columnpretence_TechId = MyBase.Columns("pretence_TechId")
            Me.columnpretence_SysActive = MyBase.Columns("pretence_SysActive")
            Me.columnpretence_pretencetype_UniId = MyBase.Columns("pretence_pretencetype_UniId")
            Me.columnpretence_Name = MyBase.Columns("pretence_Name")
            Me.columnpretence_LedgerNumInterior = MyBase.Columns("pretence_LedgerNumInterior")
            Me.columnpretence_LedgerNumEU = MyBase.Columns("pretence_LedgerNumEU")
            Me.columnpretence_LedgerNumNonEU = MyBase.Columns("pretence_LedgerNumNonEU")
            Me.columnpretence_LedgerNumVAT = MyBase.Columns("pretence_LedgerNumVAT")
            Me.columnpretence_CenterView = MyBase.Columns("pretence_CenterView")
            Me.columnpretence_PlantCode = MyBase.Columns("pretence_PlantCode")
            Me.columnpretence_Package = MyBase.Columns("pretence_Package")
            Me.columnpretype_UniId = MyBase.Columns("pretype_UniId")
            Me.columnpretype_SysActive = MyBase.Columns("pretype_SysActive")
            Me.columnpretype_Name = MyBase.Columns("pretype_Name")
            Me.columnvat_UniId = MyBase.Columns("vat_UniId")
            Me.columnvat_TechId = MyBase.Columns("vat_TechId")
            Me.columnvat_SysActive = MyBase.Columns("vat_SysActive")
            Me.columnvat_Name = MyBase.Columns("vat_Name")
            Me.columnvat_Multiply = MyBase.Columns("vat_Multiply")
            Me.columncurr_UniId = MyBase.Columns("curr_UniId")
            Me.columncurr_SysActive = MyBase.Columns("curr_SysActive")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
            Me.columncurr_LongName = MyBase.Columns("curr_LongName")
            Me.columncurr_Cent = MyBase.Columns("curr_Cent")
            Me.columncurrrate_UniId = MyBase.Columns("currrate_UniId")
            Me.columncurrrate_SysActive = MyBase.Columns("currrate_SysActive")
            Me.columncurrrate_curr_UniId = MyBase.Columns("currrate_curr_UniId")
            Me.columncurrrate_Date = MyBase.Columns("currrate_Date")
            Me.columncurrrate_Rate = MyBase.Columns("currrate_Rate")
            Me.columncurrrate_Amount = MyBase.Columns("currrate_Amount")
            Me.columnclient_UniId = MyBase.Columns("client_UniId")
            Me.columnclient_TechId = MyBase.Columns("client_TechId")
            Me.columnclient_SysActive = MyBase.Columns("client_SysActive")
            Me.columnclient_office_TechId = MyBase.Columns("client_office_TechId")
            Me.columnclient_user_TechId = MyBase.Columns("client_user_TechId")
            Me.columnclient_clienttype_UniId = MyBase.Columns("client_clienttype_UniId")
            Me.columnclient_country_UniId = MyBase.Columns("client_country_UniId")
            Me.columnclient_trag_UniId = MyBase.Columns("client_trag_UniId")
            Me.columnclient_Name = MyBase.Columns("client_Name")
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
            Me.columnpaymode_UniId = MyBase.Columns("paymode_UniId")
            Me.columnoffice_TechId = MyBase.Columns("office_TechId")
            Me.columncashreg_cashregtype_UniId = MyBase.Columns("cashreg_cashregtype_UniId")
        End Sub
        
    End Class
    
End Class
