Option Strict Off
Option Explicit On

Partial Public Class FlightTicketDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvFlightTicketDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        
        Friend ReadOnly Property inv_tsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ts
            End Get
        End Property
        
        Friend ReadOnly Property inv_AdvanceSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_AdvanceSum
            End Get
        End Property
        
        Friend ReadOnly Property inv_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Discount
            End Get
        End Property
        
        Friend ReadOnly Property inv_ExportedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Exported
            End Get
        End Property
        
        Friend ReadOnly Property inv_bankacc_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_bankacc_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_PenaltyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Penalty
            End Get
        End Property
        
        Friend ReadOnly Property inv_CreditedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CreditedDate
            End Get
        End Property
        
        Friend ReadOnly Property ticketing_office_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnticketing_office_Name
            End Get
        End Property
        
        Friend ReadOnly Property ticketing_user_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnticketing_user_Name
            End Get
        End Property
        
        Friend ReadOnly Property booking_office_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbooking_office_Name
            End Get
        End Property
        
        Friend ReadOnly Property booking_user_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbooking_user_Name
            End Get
        End Property
        
        Friend ReadOnly Property class_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclass_UniId
            End Get
        End Property
        
        Friend ReadOnly Property class_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclass_Name
            End Get
        End Property
        
        Friend ReadOnly Property qualara_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncrs_UniId
            End Get
        End Property
        
        Friend ReadOnly Property qualara_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncrs_Name
            End Get
        End Property
        
        Friend ReadOnly Property country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_UniId
            End Get
        End Property
        
        Friend ReadOnly Property country_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property country_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_NameHun
            End Get
        End Property
        
        Friend ReadOnly Property country_cont_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_cont_UniId
            End Get
        End Property
        
        Friend ReadOnly Property country_EUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_EU
            End Get
        End Property
        
        Friend ReadOnly Property country_TelPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_TelPrefix
            End Get
        End Property
        
        Friend ReadOnly Property country_IsHungaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_IsHungary
            End Get
        End Property
        
        Friend ReadOnly Property country_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_Code
            End Get
        End Property
        
        Friend ReadOnly Property country_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property invoicing_office_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvoicing_office_Name
            End Get
        End Property
        
        Friend ReadOnly Property invoicing_user_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvoicing_user_Name
            End Get
        End Property
        
        Friend ReadOnly Property RefundDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefundDate
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As isvFlightTicketRow
            Get
                Return CType(Me.Rows(index),isvFlightTicketRow)
            End Get
        End Property
        
        Public Overloads Sub AddisvFlightTicketRow(ByVal row As isvFlightTicketRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddisvFlightTicketRow( _
                    ByVal Valuta As Integer,  _
                    ByVal FizetesiMod As Integer,  _
                    ByVal Kiallitva As Date,  _
                    ByVal RepjegyAr As Decimal,  _
                    ByVal RepjegyTax As Decimal,  _
                    ByVal curr_UniId As Integer,  _
                    ByVal curr_SysActive As Boolean,  _
                    ByVal curr_Name As String,  _
                    ByVal curr_LongName As String,  _
                    ByVal curr_Cent As String,  _
                    ByVal paymode_UniId As Integer,  _
                    ByVal paymode_SysActive As Boolean,  _
                    ByVal paymode_NameHun As String,  _
                    ByVal paymode_NameEng As String,  _
                    ByVal paymode_NameGer As String,  _
                    ByVal paymode_NameFr As String,  _
                    ByVal airline_UniId As Integer,  _
                    ByVal airline_SysActive As Boolean,  _
                    ByVal airline_Name As String,  _
                    ByVal airline_BSPCode As String,  _
                    ByVal airline_QUALARACode As String,  _
                    ByVal airline_Important As Boolean,  _
                    ByVal ft_UniId As Integer,  _
                    ByVal ft_SysActive As Boolean,  _
                    ByVal ft_Type As String,  _
                    ByVal ft_paymode_UniId As Integer,  _
                    ByVal ft_airlines_UniId As Integer,  _
                    ByVal ft_inv_UniId As Integer,  _
                    ByVal ft_user_TechId As Integer,  _
                    ByVal ft_office_TechId As Integer,  _
                    ByVal ft_bookinguser_TechId As Integer,  _
                    ByVal ft_bookingoffice_TechId As Integer,  _
                    ByVal ft_class_UniId As Integer,  _
                    ByVal ft_curr_UniId As Integer,  _
                    ByVal ft_qualara_UniId As Integer,  _
                    ByVal ft_cashrecdet_TechId As Integer,  _
                    ByVal ft_destcountry_UniId As Integer,  _
                    ByVal ft_MakeOutDate As Date,  _
                    ByVal ft_Number As String,  _
                    ByVal ft_Price As Decimal,  _
                    ByVal ft_Discount As Decimal,  _
                    ByVal ft_DiscountPercent As Decimal,  _
                    ByVal ft_TAX As Decimal,  _
                    ByVal ft_TAXExtra As Decimal,  _
                    ByVal ft_PassangerName As String,  _
                    ByVal ft_PassangerType As String,  _
                    ByVal ft_Route As String,  _
                    ByVal ft_Distance As Integer,  _
                    ByVal ft_Comment As String,  _
                    ByVal ft_Segments As Integer,  _
                    ByVal ft_ImportFile As String,  _
                    ByVal ft_ImportDate As Date,  _
                    ByVal ft_NotInvoice As Boolean,  _
                    ByVal ft_ExchangeType As String,  _
                    ByVal ft_RegistrationFee As Decimal,  _
                    ByVal ft_DepartureDate As Date,  _
                    ByVal ft_RecordLocator As String,  _
                    ByVal ft_TransactionNumber As Integer,  _
                    ByVal ft_TourCode As String,  _
                    ByVal ft_ElectronicTicket As Boolean,  _
                    ByVal ft_ConnectingNumber As String,  _
                    ByVal ft_Discount2 As Decimal,  _
                    ByVal ft_ManualPricing As Boolean,  _
                    ByVal ft_GlobalFares As Boolean,  _
                    ByVal ft_STP As Boolean,  _
                    ByVal ft_ExchangeNumber As String,  _
                    ByVal ft_PriceExtra As Decimal,  _
                    ByVal ft_HandlingFee As Decimal,  _
                    ByVal ft_FreeText As String,  _
                    ByVal ft_GroupName As String,  _
                    ByVal ft_PriceHUF As Decimal,  _
                    ByVal ft_client_TechId As Integer,  _
                    ByVal ft_PositionNumber As String,  _
                    ByVal ft_MISRC As String,  _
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
                    ByVal ticketing_office_Name As String,  _
                    ByVal ticketing_user_Name As String,  _
                    ByVal booking_office_Name As String,  _
                    ByVal booking_user_Name As String,  _
                    ByVal class_UniId As Integer,  _
                    ByVal class_Name As String,  _
                    ByVal qualara_UniId As Integer,  _
                    ByVal qualara_Name As String,  _
                    ByVal country_UniId As Integer,  _
                    ByVal country_SysActive As Boolean,  _
                    ByVal country_NameHun As String,  _
                    ByVal country_cont_UniId As Integer,  _
                    ByVal country_EU As Boolean,  _
                    ByVal country_TelPrefix As String,  _
                    ByVal country_IsHungary As Boolean,  _
                    ByVal country_Code As String,  _
                    ByVal country_curr_UniId As Integer,  _
                    ByVal invoicing_office_Name As String,  _
                    ByVal invoicing_user_Name As String,  _
                    ByVal RefundDate As Date) As isvFlightTicketRow
            Dim rowisvFlightTicketRow As isvFlightTicketRow = CType(Me.NewRow,isvFlightTicketRow)
            Dim columnValuesArray() As Object = New Object() {Valuta, FizetesiMod, Kiallitva, RepjegyAr, RepjegyTax, curr_UniId, curr_SysActive, curr_Name, curr_LongName, curr_Cent, paymode_UniId, paymode_SysActive, paymode_NameHun, paymode_NameEng, paymode_NameGer, paymode_NameFr, airline_UniId, airline_SysActive, airline_Name, airline_BSPCode, airline_QUALARACode, airline_Important, ft_UniId, ft_SysActive, ft_Type, ft_paymode_UniId, ft_airlines_UniId, ft_inv_UniId, ft_user_TechId, ft_office_TechId, ft_bookinguser_TechId, ft_bookingoffice_TechId, ft_class_UniId, ft_curr_UniId, ft_qualara_UniId, ft_cashrecdet_TechId, ft_destcountry_UniId, ft_MakeOutDate, ft_Number, ft_Price, ft_Discount, ft_DiscountPercent, ft_TAX, ft_TAXExtra, ft_PassangerName, ft_PassangerType, ft_Route, ft_Distance, ft_Comment, ft_Segments, ft_ImportFile, ft_ImportDate, ft_NotInvoice, ft_ExchangeType, ft_RegistrationFee, ft_DepartureDate, ft_RecordLocator, ft_TransactionNumber, ft_TourCode, ft_ElectronicTicket, ft_ConnectingNumber, ft_Discount2, ft_ManualPricing, ft_GlobalFares, ft_STP, ft_ExchangeNumber, ft_PriceExtra, ft_HandlingFee, ft_FreeText, ft_GroupName, ft_PriceHUF, ft_client_TechId, ft_PositionNumber, ft_MISRC, inv_UniId, inv_invtype_UniId, inv_paymode_UniId, inv_curr_UniId, inv_office_UniId, inv_center_UniId, inv_user_UniId, inv_client_UniId, inv_res_TechId, inv_inv_UniId_Storno, inv_inv_UniId_Correction, inv_inv_UniId_Advance, inv_country_UniId, inv_Number, inv_Name, inv_PostCode, inv_City, inv_Address, inv_MakeOutDate, inv_FulFilmentDate, inv_DeadlineDate, inv_PaymentDate, inv_TripDateFrom, inv_TripDateTo, inv_Price, inv_PriceHUF, inv_CurrRateFulFill, inv_CurrRatePayment, inv_CommentHeader, inv_CommentFooter, inv_Printed, inv_PrintCount, inv_Package, inv_StornoDate, inv_Delivered, inv_DeliveredDate, inv_ContractPrice, inv_PositionNumber, inv_Generated, inv_ReportFile, inv_Premium, inv_lang_UniId, inv_client_UniId_Agent, inv_VATClosed, inv_VATDate, inv_ReservationNumber, inv_PremiumInvoiceReceived, inv_Report, inv_ts, inv_AdvanceSum, inv_Discount, inv_Exported, inv_bankacc_UniId, inv_Penalty, inv_CreditedDate, ticketing_office_Name, ticketing_user_Name, booking_office_Name, booking_user_Name, class_UniId, class_Name, qualara_UniId, qualara_Name, country_UniId, country_SysActive, country_NameHun, country_cont_UniId, country_EU, country_TelPrefix, country_IsHungary, country_Code, country_curr_UniId, invoicing_office_Name, invoicing_user_Name, RefundDate}
            rowisvFlightTicketRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowisvFlightTicketRow)
            Return rowisvFlightTicketRow
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvFlightTicketDataTable = CType(MyBase.Clone,isvFlightTicketDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvFlightTicketDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnValuta = MyBase.Columns("Valuta")
            Me.columnFizetesiMod = MyBase.Columns("FizetesiMod")
            Me.columnKiallitva = MyBase.Columns("Kiallitva")
            Me.columnRepjegyAr = MyBase.Columns("RepjegyAr")
            Me.columnRepjegyTax = MyBase.Columns("RepjegyTax")
            Me.columncurr_UniId = MyBase.Columns("curr_UniId")
            Me.columncurr_SysActive = MyBase.Columns("curr_SysActive")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
            Me.columncurr_LongName = MyBase.Columns("curr_LongName")
            Me.columncurr_Cent = MyBase.Columns("curr_Cent")
            Me.columnpaymode_UniId = MyBase.Columns("paymode_UniId")
            Me.columnpaymode_SysActive = MyBase.Columns("paymode_SysActive")
            Me.columnpaymode_NameHun = MyBase.Columns("paymode_NameHun")
            Me.columnpaymode_NameEng = MyBase.Columns("paymode_NameEng")
            Me.columnpaymode_NameGer = MyBase.Columns("paymode_NameGer")
            Me.columnpaymode_NameFr = MyBase.Columns("paymode_NameFr")
            Me.columnairline_UniId = MyBase.Columns("airline_UniId")
            Me.columnairline_SysActive = MyBase.Columns("airline_SysActive")
            Me.columnairline_Name = MyBase.Columns("airline_Name")
            Me.columnairline_BSPCode = MyBase.Columns("airline_BSPCode")
            Me.columnairline_QUALARACode = MyBase.Columns("airline_QUALARACode")
            Me.columnairline_Important = MyBase.Columns("airline_Important")
            Me.columnft_UniId = MyBase.Columns("ft_UniId")
            Me.columnft_SysActive = MyBase.Columns("ft_SysActive")
            Me.columnft_Type = MyBase.Columns("ft_Type")
            Me.columnft_paymode_UniId = MyBase.Columns("ft_paymode_UniId")
            Me.columnft_airlines_UniId = MyBase.Columns("ft_airlines_UniId")
            Me.columnft_inv_UniId = MyBase.Columns("ft_inv_UniId")
            Me.columnft_user_TechId = MyBase.Columns("ft_user_TechId")
            Me.columnft_office_TechId = MyBase.Columns("ft_office_TechId")
            Me.columnft_bookinguser_TechId = MyBase.Columns("ft_bookinguser_TechId")
            Me.columnft_bookingoffice_TechId = MyBase.Columns("ft_bookingoffice_TechId")
            Me.columnft_class_UniId = MyBase.Columns("ft_class_UniId")
            Me.columnft_curr_UniId = MyBase.Columns("ft_curr_UniId")
            Me.columnft_qualara_UniId = MyBase.Columns("ft_qualara_UniId")
            Me.columnft_cashrecdet_TechId = MyBase.Columns("ft_cashrecdet_TechId")
            Me.columnft_destcountry_UniId = MyBase.Columns("ft_destcountry_UniId")
            Me.columnft_MakeOutDate = MyBase.Columns("ft_MakeOutDate")
            Me.columnft_Number = MyBase.Columns("ft_Number")
            Me.columnft_Price = MyBase.Columns("ft_Price")
            Me.columnft_Discount = MyBase.Columns("ft_Discount")
            Me.columnft_DiscountPercent = MyBase.Columns("ft_DiscountPercent")
            Me.columnft_TAX = MyBase.Columns("ft_TAX")
            Me.columnft_TAXExtra = MyBase.Columns("ft_TAXExtra")
            Me.columnft_PassangerName = MyBase.Columns("ft_PassangerName")
            Me.columnft_PassangerType = MyBase.Columns("ft_PassangerType")
            Me.columnft_Route = MyBase.Columns("ft_Route")
            Me.columnft_Distance = MyBase.Columns("ft_Distance")
            Me.columnft_Comment = MyBase.Columns("ft_Comment")
            Me.columnft_Segments = MyBase.Columns("ft_Segments")
            Me.columnft_ImportFile = MyBase.Columns("ft_ImportFile")
            Me.columnft_ImportDate = MyBase.Columns("ft_ImportDate")
            Me.columnft_NotInvoice = MyBase.Columns("ft_NotInvoice")
            Me.columnft_ExchangeType = MyBase.Columns("ft_ExchangeType")
            Me.columnft_RegistrationFee = MyBase.Columns("ft_RegistrationFee")
            Me.columnft_DepartureDate = MyBase.Columns("ft_DepartureDate")
            Me.columnft_RecordLocator = MyBase.Columns("ft_RecordLocator")
            Me.columnft_TransactionNumber = MyBase.Columns("ft_TransactionNumber")
            Me.columnft_TourCode = MyBase.Columns("ft_TourCode")
            Me.columnft_ElectronicTicket = MyBase.Columns("ft_ElectronicTicket")
            Me.columnft_ConnectingNumber = MyBase.Columns("ft_ConnectingNumber")
            Me.columnft_Discount2 = MyBase.Columns("ft_Discount2")
            Me.columnft_ManualPricing = MyBase.Columns("ft_ManualPricing")
            Me.columnft_GlobalFares = MyBase.Columns("ft_GlobalFares")
            Me.columnft_STP = MyBase.Columns("ft_STP")
            Me.columnft_ExchangeNumber = MyBase.Columns("ft_ExchangeNumber")
            Me.columnft_PriceExtra = MyBase.Columns("ft_PriceExtra")
            Me.columnft_HandlingFee = MyBase.Columns("ft_HandlingFee")
            Me.columnft_FreeText = MyBase.Columns("ft_FreeText")
            Me.columnft_GroupName = MyBase.Columns("ft_GroupName")
            Me.columnft_PriceHUF = MyBase.Columns("ft_PriceHUF")
            Me.columnft_client_TechId = MyBase.Columns("ft_client_TechId")
            Me.columnft_PositionNumber = MyBase.Columns("ft_PositionNumber")
            Me.columnft_MISRC = MyBase.Columns("ft_MISRC")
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
            Me.columnticketing_office_Name = MyBase.Columns("ticketing_office_Name")
            Me.columnticketing_user_Name = MyBase.Columns("ticketing_user_Name")
            Me.columnbooking_office_Name = MyBase.Columns("booking_office_Name")
            Me.columnbooking_user_Name = MyBase.Columns("booking_user_Name")
            Me.columnclass_UniId = MyBase.Columns("class_UniId")
            Me.columnclass_Name = MyBase.Columns("class_Name")
            Me.columncrs_UniId = MyBase.Columns("qualara_UniId")
            Me.columncrs_Name = MyBase.Columns("qualara_Name")
            Me.columncountry_UniId = MyBase.Columns("country_UniId")
            Me.columncountry_SysActive = MyBase.Columns("country_SysActive")
            Me.columncountry_NameHun = MyBase.Columns("country_NameHun")
            Me.columncountry_cont_UniId = MyBase.Columns("country_cont_UniId")
            Me.columncountry_EU = MyBase.Columns("country_EU")
            Me.columncountry_TelPrefix = MyBase.Columns("country_TelPrefix")
            Me.columncountry_IsHungary = MyBase.Columns("country_IsHungary")
            Me.columncountry_Code = MyBase.Columns("country_Code")
            Me.columncountry_curr_UniId = MyBase.Columns("country_curr_UniId")
            Me.columninvoicing_office_Name = MyBase.Columns("invoicing_office_Name")
            Me.columninvoicing_user_Name = MyBase.Columns("invoicing_user_Name")
            Me.columnRefundDate = MyBase.Columns("RefundDate")
        End Sub
        
    End Class
    
End Class
