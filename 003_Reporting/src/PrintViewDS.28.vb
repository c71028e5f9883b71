' Defines a typed DataSet table whose rows put 118 columns from several prefixed groups (ft_,
' airline_, inv_, curr_, client_, plus three unprefixed read-only values) into one flat record,
' together with a matching typed row class. InitClass builds the schema in a fixed order.
' NewisvFlightsPerPartnerRow, NewRowFromBuilder and GetRowType make DataTable create
' isvFlightsPerPartnerRow instances. The row constructor binds each row to its owning table, and
' the row properties read and write cells through that cached table reference, turning a DBNull
' read into StrongTypingException. The OnRow* overrides re-raise DataTable's row events as typed
' events after the base handlers run.
Partial Class PrintViewDS
    Inherits DataSet
    
    Partial Public Class isvFlightsPerPartnerDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Creates each DataColumn, keeps it in its field and adds it to the table. The add order
        ''' fixes the ordinals: ft_UniId is 0, airline_UniId is 50, inv_UniId is 56 and RepjegyAr is
        ''' 117. Positional access such as ItemArray depends on these numbers, so inserting a column
        ''' shifts every later one. Constraints are set only after all columns exist. Each column
        ''' has no expression and uses MappingType.Element, so WriteXml writes it as a child
        ''' element.
        ''' </summary>
        Private Sub InitClass()
            ' Int32 column at ordinal 0; it is one of only two columns made non-nullable at the
            ' end of this method.
            Me.columnft_UniId = New DataColumn("ft_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Add attaches the column to this table; a second column with the same name is
            ' rejected with DuplicateNameException, so every name in this list must stay unique.
            MyBase.Columns.Add(Me.columnft_UniId)
            ' Boolean columns like this one can also hold DBNull as a third state, because
            ' AllowDBNull stays at its default of true for every column except the two set at the
            ' end.
            Me.columnft_SysActive = New DataColumn("ft_SysActive", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_SysActive)
            Me.columnft_Type = New DataColumn("ft_Type", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Type)
            Me.columnft_paymode_UniId = New DataColumn("ft_paymode_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_paymode_UniId)
            Me.columnft_airlines_UniId = New DataColumn("ft_airlines_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_airlines_UniId)
            Me.columnft_inv_UniId = New DataColumn("ft_inv_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_inv_UniId)
            Me.columnft_user_TechId = New DataColumn("ft_user_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_user_TechId)
            Me.columnft_office_TechId = New DataColumn("ft_office_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_office_TechId)
            Me.columnft_bookinguser_TechId = New DataColumn("ft_bookinguser_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_bookinguser_TechId)
            Me.columnft_bookingoffice_TechId = New DataColumn("ft_bookingoffice_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_bookingoffice_TechId)
            Me.columnft_class_UniId = New DataColumn("ft_class_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_class_UniId)
            Me.columnft_curr_UniId = New DataColumn("ft_curr_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_curr_UniId)
            Me.columnft_qualara_UniId = New DataColumn("ft_qualara_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_qualara_UniId)
            Me.columnft_cashrecdet_TechId = New DataColumn("ft_cashrecdet_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_cashrecdet_TechId)
            Me.columnft_destcountry_UniId = New DataColumn("ft_destcountry_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_destcountry_UniId)
            ' DateTimeMode is left at DataColumn's default, UnspecifiedLocal, for this and every
            ' other DateTime column in the table.
            Me.columnft_MakeOutDate = New DataColumn("ft_MakeOutDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_MakeOutDate)
            Me.columnft_Number = New DataColumn("ft_Number", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Number)
            ' Amounts use Decimal, so values keep exact decimal fractions; the same holds for the
            ' other price, discount, tax and fee columns below.
            Me.columnft_Price = New DataColumn("ft_Price", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Price)
            Me.columnft_Discount = New DataColumn("ft_Discount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Discount)
            Me.columnft_DiscountPercent = New DataColumn("ft_DiscountPercent", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_DiscountPercent)
            Me.columnft_TAX = New DataColumn("ft_TAX", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_TAX)
            Me.columnft_TAXExtra = New DataColumn("ft_TAXExtra", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_TAXExtra)
            Me.columnft_PassangerName = New DataColumn("ft_PassangerName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_PassangerName)
            Me.columnft_PassangerType = New DataColumn("ft_PassangerType", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_PassangerType)
            Me.columnft_Route = New DataColumn("ft_Route", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Route)
            Me.columnft_Distance = New DataColumn("ft_Distance", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Distance)
            Me.columnft_Comment = New DataColumn("ft_Comment", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Comment)
            Me.columnft_Segments = New DataColumn("ft_Segments", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Segments)
            Me.columnft_ImportFile = New DataColumn("ft_ImportFile", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ImportFile)
            Me.columnft_ImportDate = New DataColumn("ft_ImportDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ImportDate)
            Me.columnft_NotInvoice = New DataColumn("ft_NotInvoice", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_NotInvoice)
            Me.columnft_ExchangeType = New DataColumn("ft_ExchangeType", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ExchangeType)
            Me.columnft_RegistrationFee = New DataColumn("ft_RegistrationFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_RegistrationFee)
            Me.columnft_DepartureDate = New DataColumn("ft_DepartureDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_DepartureDate)
            Me.columnft_RecordLocator = New DataColumn("ft_RecordLocator", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_RecordLocator)
            Me.columnft_TransactionNumber = New DataColumn("ft_TransactionNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_TransactionNumber)
            Me.columnft_TourCode = New DataColumn("ft_TourCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_TourCode)
            Me.columnft_ElectronicTicket = New DataColumn("ft_ElectronicTicket", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ElectronicTicket)
            Me.columnft_ConnectingNumber = New DataColumn("ft_ConnectingNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ConnectingNumber)
            Me.columnft_Discount2 = New DataColumn("ft_Discount2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Discount2)
            Me.columnft_ManualPricing = New DataColumn("ft_ManualPricing", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ManualPricing)
            Me.columnft_GlobalFares = New DataColumn("ft_GlobalFares", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_GlobalFares)
            Me.columnft_STP = New DataColumn("ft_STP", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_STP)
            Me.columnft_ExchangeNumber = New DataColumn("ft_ExchangeNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ExchangeNumber)
            Me.columnft_PriceExtra = New DataColumn("ft_PriceExtra", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_PriceExtra)
            Me.columnft_HandlingFee = New DataColumn("ft_HandlingFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_HandlingFee)
            Me.columnft_FreeText = New DataColumn("ft_FreeText", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_FreeText)
            Me.columnft_GroupName = New DataColumn("ft_GroupName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_GroupName)
            Me.columnft_PriceHUF = New DataColumn("ft_PriceHUF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_PriceHUF)
            Me.columnft_client_TechId = New DataColumn("ft_client_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_client_TechId)
            ' The airline_ group starts at ordinal 50, right after the 50 ft_ columns;
            ' airline_UniId and ft_airlines_UniId are separate cells with no relation or
            ' constraint linking them in this table.
            Me.columnairline_UniId = New DataColumn("airline_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_UniId)
            Me.columnairline_SysActive = New DataColumn("airline_SysActive", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_SysActive)
            Me.columnairline_Name = New DataColumn("airline_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_Name)
            Me.columnairline_BSPCode = New DataColumn("airline_BSPCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_BSPCode)
            Me.columnairline_QUALARACode = New DataColumn("airline_QUALARACode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_QUALARACode)
            Me.columnairline_Important = New DataColumn("airline_Important", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_Important)
            ' inv_UniId, at ordinal 56, opens the 55 inv_ columns and is the second non-nullable
            ' column; nothing here ties ft_inv_UniId to it.
            Me.columninv_UniId = New DataColumn("inv_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_UniId)
            Me.columninv_invtype_UniId = New DataColumn("inv_invtype_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_invtype_UniId)
            Me.columninv_paymode_UniId = New DataColumn("inv_paymode_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_paymode_UniId)
            Me.columninv_curr_UniId = New DataColumn("inv_curr_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_curr_UniId)
            Me.columninv_office_UniId = New DataColumn("inv_office_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_office_UniId)
            Me.columninv_center_UniId = New DataColumn("inv_center_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_center_UniId)
            Me.columninv_user_UniId = New DataColumn("inv_user_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_user_UniId)
            Me.columninv_client_UniId = New DataColumn("inv_client_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_client_UniId)
            Me.columninv_res_TechId = New DataColumn("inv_res_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_res_TechId)
            Me.columninv_inv_UniId_Storno = New DataColumn("inv_inv_UniId_Storno", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_inv_UniId_Storno)
            Me.columninv_inv_UniId_Correction = New DataColumn("inv_inv_UniId_Correction", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_inv_UniId_Correction)
            Me.columninv_inv_UniId_Advance = New DataColumn("inv_inv_UniId_Advance", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_inv_UniId_Advance)
            Me.columninv_country_UniId = New DataColumn("inv_country_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_country_UniId)
            Me.columninv_Number = New DataColumn("inv_Number", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Number)
            Me.columninv_Name = New DataColumn("inv_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Name)
            Me.columninv_PostCode = New DataColumn("inv_PostCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PostCode)
            Me.columninv_City = New DataColumn("inv_City", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_City)
            Me.columninv_Address = New DataColumn("inv_Address", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Address)
            Me.columninv_MakeOutDate = New DataColumn("inv_MakeOutDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_MakeOutDate)
            Me.columninv_FulFilmentDate = New DataColumn("inv_FulFilmentDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_FulFilmentDate)
            Me.columninv_DeadlineDate = New DataColumn("inv_DeadlineDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_DeadlineDate)
            Me.columninv_PaymentDate = New DataColumn("inv_PaymentDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PaymentDate)
            Me.columninv_TripDateFrom = New DataColumn("inv_TripDateFrom", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_TripDateFrom)
            Me.columninv_TripDateTo = New DataColumn("inv_TripDateTo", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_TripDateTo)
            Me.columninv_Price = New DataColumn("inv_Price", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Price)
            Me.columninv_PriceHUF = New DataColumn("inv_PriceHUF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PriceHUF)
            Me.columninv_CurrRateFulFill = New DataColumn("inv_CurrRateFulFill", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_CurrRateFulFill)
            Me.columninv_CurrRatePayment = New DataColumn("inv_CurrRatePayment", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_CurrRatePayment)
            Me.columninv_CommentHeader = New DataColumn("inv_CommentHeader", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_CommentHeader)
            Me.columninv_CommentFooter = New DataColumn("inv_CommentFooter", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_CommentFooter)
            Me.columninv_Printed = New DataColumn("inv_Printed", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Printed)
            Me.columninv_PrintCount = New DataColumn("inv_PrintCount", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PrintCount)
            Me.columninv_Package = New DataColumn("inv_Package", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Package)
            Me.columninv_StornoDate = New DataColumn("inv_StornoDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_StornoDate)
            Me.columninv_Delivered = New DataColumn("inv_Delivered", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Delivered)
            Me.columninv_DeliveredDate = New DataColumn("inv_DeliveredDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_DeliveredDate)
            Me.columninv_ContractPrice = New DataColumn("inv_ContractPrice", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_ContractPrice)
            Me.columninv_PositionNumber = New DataColumn("inv_PositionNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PositionNumber)
            Me.columninv_Generated = New DataColumn("inv_Generated", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Generated)
            Me.columninv_ReportFile = New DataColumn("inv_ReportFile", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_ReportFile)
            Me.columninv_Premium = New DataColumn("inv_Premium", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Premium)
            Me.columninv_lang_UniId = New DataColumn("inv_lang_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_lang_UniId)
            Me.columninv_client_UniId_Agent = New DataColumn("inv_client_UniId_Agent", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_client_UniId_Agent)
            Me.columninv_VATClosed = New DataColumn("inv_VATClosed", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_VATClosed)
            Me.columninv_VATDate = New DataColumn("inv_VATDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_VATDate)
            Me.columninv_ReservationNumber = New DataColumn("inv_ReservationNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_ReservationNumber)
            Me.columninv_PremiumInvoiceReceived = New DataColumn("inv_PremiumInvoiceReceived", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PremiumInvoiceReceived)
            ' inv_Report stores a whole byte array per cell, unlike inv_ReportFile above, which is
            ' a String column.
            Me.columninv_Report = New DataColumn("inv_Report", GetType(System.Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Report)
            ' inv_ts is also a byte-array column and is one of the four columns marked ReadOnly at
            ' the end of this method.
            Me.columninv_ts = New DataColumn("inv_ts", GetType(System.Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_ts)
            Me.columninv_AdvanceSum = New DataColumn("inv_AdvanceSum", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_AdvanceSum)
            Me.columninv_Discount = New DataColumn("inv_Discount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Discount)
            Me.columninv_Exported = New DataColumn("inv_Exported", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Exported)
            Me.columninv_bankacc_UniId = New DataColumn("inv_bankacc_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_bankacc_UniId)
            Me.columninv_Penalty = New DataColumn("inv_Penalty", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Penalty)
            Me.columninv_CreditedDate = New DataColumn("inv_CreditedDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_CreditedDate)
            ' curr_Name and curr_LongName carry neither the ft_ nor the inv_ prefix; ft_curr_Name
            ' below is a separate String column, so both name values can sit in one row.
            Me.columncurr_Name = New DataColumn("curr_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
            Me.columncurr_LongName = New DataColumn("curr_LongName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_LongName)
            Me.columnclient_Name = New DataColumn("client_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Name)
            Me.columnft_curr_Name = New DataColumn("ft_curr_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_curr_Name)
            ' TargyHo, HaviRepBev and RepjegyAr take the last ordinals, 115 to 117; all are Int32
            ' and all are set ReadOnly below.
            Me.columnTargyHo = New DataColumn("TargyHo", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargyHo)
            Me.columnHaviRepBev = New DataColumn("HaviRepBev", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaviRepBev)
            Me.columnRepjegyAr = New DataColumn("RepjegyAr", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepjegyAr)
            ' Only ft_UniId and inv_UniId reject DBNull. A row from NewisvFlightsPerPartnerRow
            ' starts with DBNull in both, because no DefaultValue is set, so both must be assigned
            ' before the row is added; otherwise DataTable raises NoNullAllowedException.
            Me.columnft_UniId.AllowDBNull = false
            Me.columninv_UniId.AllowDBNull = false
            ' With ReadOnly set, DataRow rejects assignments to these columns with
            ' ReadOnlyException, so inv_ts, TargyHo, HaviRepBev and RepjegyAr are values to read,
            ' not to edit.
            Me.columninv_ts.ReadOnly = true
            Me.columnTargyHo.ReadOnly = true
            Me.columnHaviRepBev.ReadOnly = true
            Me.columnRepjegyAr.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Typed wrapper over DataTable.NewRow. The returned row is detached and carries this
        ''' table's schema; it joins the table only when it is passed to Rows.Add.
        ''' </summary>
        Public Function NewisvFlightsPerPartnerRow() As isvFlightsPerPartnerRow
            ' The cast succeeds because NewRow builds its row through the NewRowFromBuilder
            ' override below, which always returns an isvFlightsPerPartnerRow.
            Return CType(Me.NewRow,isvFlightsPerPartnerRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this factory whenever it creates a row, so every row this table holds is
        ''' of the typed class; the cast in each typed event below depends on that.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New isvFlightsPerPartnerRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells DataTable the row class, which it uses where it needs the type itself, such as the
        ''' arrays NewRowArray creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(isvFlightsPerPartnerRow)
        End Function
        
        ''' <summary>
        ''' Runs after a row change has been applied. The base call raises the untyped RowChanged
        ''' event first; the typed event then carries the same row, cast to the typed class, and the
        ''' same DataRowAction.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' Calling the base first keeps DataTable's own RowChanged event working; without it,
            ' untyped subscribers would never be notified.
            MyBase.OnRowChanged(e)
            ' RaiseEvent does nothing when no handler is attached, so building the event object is
            ' the only cost when nobody listens.
            RaiseEvent isvFlightsPerPartnerRowChanged(Me, New isvFlightsPerPartnerRowChangeEvent(CType(e.Row,isvFlightsPerPartnerRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before a change is applied. A handler of either event can throw to stop the change,
        ''' and because the base runs first, an exception from an untyped handler keeps the typed
        ''' event from being raised.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvFlightsPerPartnerRowChanging(Me, New isvFlightsPerPartnerRowChangeEvent(CType(e.Row,isvFlightsPerPartnerRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs after a row has been deleted. The row's state is then Deleted, so reading its
        ''' current values through the typed properties throws DeletedRowInaccessibleException.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvFlightsPerPartnerRowDeleted(Me, New isvFlightsPerPartnerRowChangeEvent(CType(e.Row,isvFlightsPerPartnerRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before deletion, while the row's values can still be read; it follows the same
        ''' base-first order as the other three overrides.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvFlightsPerPartnerRowDeleting(Me, New isvFlightsPerPartnerRowChangeEvent(CType(e.Row,isvFlightsPerPartnerRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Takes the row out of the table rather than marking it Deleted, so no pending delete
        ''' remains for a data adapter to send. Calling Delete on the row instead keeps it in the
        ''' table with RowState Deleted.
        ''' </summary>
        Public Sub RemoveisvFlightsPerPartnerRow(ByVal row As isvFlightsPerPartnerRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvFlightsPerPartnerRow
        Inherits DataRow
        
        ''' <summary>
        ''' Only DataTable supplies a DataRowBuilder, so rows are made through the table's
        ''' NewRowFromBuilder, not constructed directly; Friend also keeps other assemblies from
        ''' calling this constructor.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table as its typed class once, so each property reaches its column
            ' object without casting Me.Table on every access; the cast holds because only
            ' isvFlightsPerPartnerDataTable builds these rows.
            Me.tableisvFlightsPerPartner = CType(Me.Table,isvFlightsPerPartnerDataTable)
        End Sub
        
        ''' <summary>
        ''' ft_UniId is non-nullable, so its getter has no DBNull handling: once the row is in the
        ''' table, the cell always holds an Int32. On a fresh row not yet assigned, the cell is
        ''' DBNull and the cast throws a plain InvalidCastException rather than
        ''' StrongTypingException.
        ''' </summary>
        Public Property ft_UniId As Integer
            Get
                ' Indexing by the DataColumn object avoids a name lookup and reads the default
                ' version, which is Proposed during an edit and Current otherwise.
                Return CType(Me(Me.tableisvFlightsPerPartner.ft_UniIdColumn),Integer)
            End Get
            Set
                ' The assignment goes through DataRow's indexer, which checks the value against
                ' the column type. Outside BeginEdit, each assignment raises the RowChanging and
                ' RowChanged pair handled by the table above.
                Me(Me.tableisvFlightsPerPartner.ft_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Boolean column: the getter returns a value only when the cell holds one.
        ''' </summary>
        Public Property ft_SysActive As Boolean
            Get
                Try 
                    ' VB's CType from Object to Boolean throws InvalidCastException when the cell
                    ' holds DBNull.Value. Since the column type is Boolean, that is the case the
                    ' Catch below handles.
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_SysActiveColumn),Boolean)
                Catch e As InvalidCastException
                    ' Rethrows as StrongTypingException with the cast error as the inner
                    ' exception, so callers deal with one exception type for null cells across all
                    ' typed properties; testing the row's IsNull for the column before reading
                    ' avoids it.
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes a Boolean, so this setter can never store DBNull; clearing the cell takes
                ' an assignment of DBNull.Value through the row's indexer.
                Me(Me.tableisvFlightsPerPartner.ft_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Although a String property could return Nothing, a DBNull cell still throws here: VB's
        ''' CType of DBNull.Value to String raises InvalidCastException, which the Catch converts.
        ''' </summary>
        Public Property ft_Type As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_TypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_TypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A nullable Int32 column. Reading a DBNull cell throws StrongTypingException, and since
        ''' an Integer is never null, the setter can only store a number.
        ''' </summary>
        Public Property ft_paymode_UniId As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_paymode_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_paymode_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern; its value is independent of airline_UniId, which has its own column in the
        ''' row.
        ''' </summary>
        Public Property ft_airlines_UniId As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_airlines_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_airlines_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern for ft_inv_UniId; unlike inv_UniId, this column allows DBNull, and nothing
        ''' here keeps the two equal.
        ''' </summary>
        Public Property ft_inv_UniId As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_inv_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_inv_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' VB's CType from Object follows its own conversion rules, but because the column type is
        ''' Int32, the cell holds either an Int32 or DBNull, so only the DBNull case reaches the
        ''' Catch.
        ''' </summary>
        Public Property ft_user_TechId As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_user_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_user_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same nullable Int32 pattern; a stored 0 and an empty cell are different states, and only
        ''' the empty one throws.
        ''' </summary>
        Public Property ft_office_TechId As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_office_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_office_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as ft_user_TechId; each of these Int32 properties reads and writes only its
        ''' own column.
        ''' </summary>
        Public Property ft_bookinguser_TechId As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_bookinguser_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_bookinguser_TechIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
