Partial Public Class FlightTicketDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istFlightTicketDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Function AddistFlightTicketRow(ByVal ft_SysActive As Boolean, ByVal ft_Type As String, ByVal ft_airlines_UniId As Integer, ByVal ft_inv_UniId As Integer, ByVal ft_user_TechId As Integer, ByVal ft_office_TechId As Integer, ByVal ft_MakeOutDate As Date, ByVal ft_Number As String, ByVal ft_Price As Decimal, ByVal ft_Discount As Decimal, ByVal ft_DiscountPercent As Decimal, ByVal ft_TAX As Decimal, ByVal ft_TAXExtra As Decimal, ByVal ft_PassangerName As String, ByVal ft_PassangerType As String, ByVal ft_Route As String, ByVal ft_destcountry_UniId As Integer, ByVal ft_Distance As Integer, ByVal ft_Comment As String, ByVal ft_ExtraPrice As Integer, ByVal ft_cashrecdet_TechId As Integer, ByVal ft_Segments As Integer, ByVal ft_ImportFile As String, ByVal ft_ImportDate As Date, ByVal ft_curr_UniId As Integer, ByVal ft_qualara_UniId As Integer, ByVal ft_paymode_UniId As Integer, ByVal ft_NotInvoice As Boolean, ByVal ft_ExchangeType As String, ByVal ft_RegistrationFee As Decimal, ByVal ft_class_UniId As Integer, ByVal ft_DepartureDate As Date, ByVal selected As Boolean, ByVal _nothing As String, ByVal ft_RecordLocator As String, ByVal ft_TransactionNumber As Integer, ByVal ft_TourCode As String, ByVal ft_ElectronicTicket As Boolean, ByVal ft_ConnectingNumber As String, ByVal ft_Discount2 As Decimal, ByVal ft_Discount2Percent As Decimal, ByVal ft_ManualPricing As Boolean, ByVal ft_GlobalFares As Boolean, ByVal ft_STP As Boolean, ByVal ft_ExchangeNumber As String, ByVal ft_bookinguser_TechId As Integer, ByVal ft_bookingoffice_TechId As Integer, ByVal ft_PriceExtra As Decimal, ByVal ft_HandlingFee As Decimal, ByVal ft_FreeText As String, ByVal ft_GroupName As String, ByVal ft_PriceHUF As Decimal, ByVal ft_client_TechId As Integer, ByVal ft_PositionNumber As String, ByVal ft_MISRC As String) As istFlightTicketRow
            Dim rowistFlightTicketRow As istFlightTicketRow = CType(Me.NewRow,istFlightTicketRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ft_SysActive, ft_Type, ft_airlines_UniId, ft_inv_UniId, ft_user_TechId, ft_office_TechId, ft_MakeOutDate, ft_Number, ft_Price, ft_Discount, ft_DiscountPercent, ft_TAX, ft_TAXExtra, ft_PassangerName, ft_PassangerType, ft_Route, ft_destcountry_UniId, ft_Distance, ft_Comment, ft_ExtraPrice, ft_cashrecdet_TechId, ft_Segments, ft_ImportFile, ft_ImportDate, ft_curr_UniId, ft_qualara_UniId, ft_paymode_UniId, ft_NotInvoice, ft_ExchangeType, ft_RegistrationFee, ft_class_UniId, ft_DepartureDate, selected, _nothing, ft_RecordLocator, ft_TransactionNumber, ft_TourCode, ft_ElectronicTicket, ft_ConnectingNumber, ft_Discount2, ft_Discount2Percent, ft_ManualPricing, ft_GlobalFares, ft_STP, ft_ExchangeNumber, ft_bookinguser_TechId, ft_bookingoffice_TechId, ft_PriceExtra, ft_HandlingFee, ft_FreeText, ft_GroupName, ft_PriceHUF, ft_client_TechId, ft_PositionNumber, ft_MISRC}
            rowistFlightTicketRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistFlightTicketRow)
            Return rowistFlightTicketRow
        End Function
        
        Public Function FindByft_UniId(ByVal ft_UniId As Integer) As istFlightTicketRow
            Return CType(Me.Rows.Find(New Object() {ft_UniId}),istFlightTicketRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istFlightTicketDataTable = CType(MyBase.Clone,istFlightTicketDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istFlightTicketDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnft_UniId = MyBase.Columns("ft_UniId")
            Me.columnft_SysActive = MyBase.Columns("ft_SysActive")
            Me.columnft_Type = MyBase.Columns("ft_Type")
            Me.columnft_airlines_UniId = MyBase.Columns("ft_airlines_UniId")
            Me.columnft_inv_UniId = MyBase.Columns("ft_inv_UniId")
            Me.columnft_user_TechId = MyBase.Columns("ft_user_TechId")
            Me.columnft_office_TechId = MyBase.Columns("ft_office_TechId")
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
            Me.columnft_destcountry_UniId = MyBase.Columns("ft_destcountry_UniId")
            Me.columnft_Distance = MyBase.Columns("ft_Distance")
            Me.columnft_Comment = MyBase.Columns("ft_Comment")
            Me.columnft_ExtraPrice = MyBase.Columns("ft_ExtraPrice")
            Me.columnft_cashrecdet_TechId = MyBase.Columns("ft_cashrecdet_TechId")
            Me.columnft_Segments = MyBase.Columns("ft_Segments")
            Me.columnft_ImportFile = MyBase.Columns("ft_ImportFile")
            Me.columnft_ImportDate = MyBase.Columns("ft_ImportDate")
            Me.columnft_curr_UniId = MyBase.Columns("ft_curr_UniId")
            Me.columnft_qualara_UniId = MyBase.Columns("ft_qualara_UniId")
            Me.columnft_paymode_UniId = MyBase.Columns("ft_paymode_UniId")
            Me.columnft_NotInvoice = MyBase.Columns("ft_NotInvoice")
            Me.columnft_ExchangeType = MyBase.Columns("ft_ExchangeType")
            Me.columnft_RegistrationFee = MyBase.Columns("ft_RegistrationFee")
            Me.columnft_class_UniId = MyBase.Columns("ft_class_UniId")
            Me.columnft_DepartureDate = MyBase.Columns("ft_DepartureDate")
            Me.columnselected = MyBase.Columns("selected")
            Me.column_nothing = MyBase.Columns("nothing")
            Me.columnft_RecordLocator = MyBase.Columns("ft_RecordLocator")
            Me.columnft_TransactionNumber = MyBase.Columns("ft_TransactionNumber")
            Me.columnft_TourCode = MyBase.Columns("ft_TourCode")
            Me.columnft_ElectronicTicket = MyBase.Columns("ft_ElectronicTicket")
            Me.columnft_ConnectingNumber = MyBase.Columns("ft_ConnectingNumber")
            Me.columnft_Discount2 = MyBase.Columns("ft_Discount2")
            Me.columnft_Discount2Percent = MyBase.Columns("ft_Discount2Percent")
            Me.columnft_ManualPricing = MyBase.Columns("ft_ManualPricing")
            Me.columnft_GlobalFares = MyBase.Columns("ft_GlobalFares")
            Me.columnft_STP = MyBase.Columns("ft_STP")
            Me.columnft_ExchangeNumber = MyBase.Columns("ft_ExchangeNumber")
            Me.columnft_bookinguser_TechId = MyBase.Columns("ft_bookinguser_TechId")
            Me.columnft_bookingoffice_TechId = MyBase.Columns("ft_bookingoffice_TechId")
            Me.columnft_PriceExtra = MyBase.Columns("ft_PriceExtra")
            Me.columnft_HandlingFee = MyBase.Columns("ft_HandlingFee")
            Me.columnft_FreeText = MyBase.Columns("ft_FreeText")
            Me.columnft_GroupName = MyBase.Columns("ft_GroupName")
            Me.columnft_PriceHUF = MyBase.Columns("ft_PriceHUF")
            Me.columnft_client_TechId = MyBase.Columns("ft_client_TechId")
            Me.columnft_PositionNumber = MyBase.Columns("ft_PositionNumber")
            Me.columnft_MISRC = MyBase.Columns("ft_MISRC")
        End Sub
        
        Private Sub InitClass()
            Me.columnft_UniId = New Global.System.Data.DataColumn("ft_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_UniId)
            Me.columnft_SysActive = New Global.System.Data.DataColumn("ft_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_SysActive)
            Me.columnft_Type = New Global.System.Data.DataColumn("ft_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Type)
            Me.columnft_airlines_UniId = New Global.System.Data.DataColumn("ft_airlines_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_airlines_UniId)
            Me.columnft_inv_UniId = New Global.System.Data.DataColumn("ft_inv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_inv_UniId)
            Me.columnft_user_TechId = New Global.System.Data.DataColumn("ft_user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_user_TechId)
            Me.columnft_office_TechId = New Global.System.Data.DataColumn("ft_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_office_TechId)
            Me.columnft_MakeOutDate = New Global.System.Data.DataColumn("ft_MakeOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_MakeOutDate)
            Me.columnft_Number = New Global.System.Data.DataColumn("ft_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Number)
            Me.columnft_Price = New Global.System.Data.DataColumn("ft_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Price)
            Me.columnft_Discount = New Global.System.Data.DataColumn("ft_Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Discount)
            Me.columnft_DiscountPercent = New Global.System.Data.DataColumn("ft_DiscountPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_DiscountPercent)
            Me.columnft_TAX = New Global.System.Data.DataColumn("ft_TAX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_TAX)
            Me.columnft_TAXExtra = New Global.System.Data.DataColumn("ft_TAXExtra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_TAXExtra)
            Me.columnft_PassangerName = New Global.System.Data.DataColumn("ft_PassangerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_PassangerName)
            Me.columnft_PassangerType = New Global.System.Data.DataColumn("ft_PassangerType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_PassangerType)
            Me.columnft_Route = New Global.System.Data.DataColumn("ft_Route", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Route)
            Me.columnft_destcountry_UniId = New Global.System.Data.DataColumn("ft_destcountry_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_destcountry_UniId)
            Me.columnft_Distance = New Global.System.Data.DataColumn("ft_Distance", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Distance)
            Me.columnft_Comment = New Global.System.Data.DataColumn("ft_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Comment)
            Me.columnft_ExtraPrice = New Global.System.Data.DataColumn("ft_ExtraPrice", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ExtraPrice)
            Me.columnft_cashrecdet_TechId = New Global.System.Data.DataColumn("ft_cashrecdet_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_cashrecdet_TechId)
            Me.columnft_Segments = New Global.System.Data.DataColumn("ft_Segments", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Segments)
            Me.columnft_ImportFile = New Global.System.Data.DataColumn("ft_ImportFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ImportFile)
            Me.columnft_ImportDate = New Global.System.Data.DataColumn("ft_ImportDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ImportDate)
            Me.columnft_curr_UniId = New Global.System.Data.DataColumn("ft_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_curr_UniId)
            Me.columnft_qualara_UniId = New Global.System.Data.DataColumn("ft_qualara_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_qualara_UniId)
            Me.columnft_paymode_UniId = New Global.System.Data.DataColumn("ft_paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_paymode_UniId)
            Me.columnft_NotInvoice = New Global.System.Data.DataColumn("ft_NotInvoice", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_NotInvoice)
            Me.columnft_ExchangeType = New Global.System.Data.DataColumn("ft_ExchangeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ExchangeType)
            Me.columnft_RegistrationFee = New Global.System.Data.DataColumn("ft_RegistrationFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_RegistrationFee)
            Me.columnft_class_UniId = New Global.System.Data.DataColumn("ft_class_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_class_UniId)
            Me.columnft_DepartureDate = New Global.System.Data.DataColumn("ft_DepartureDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_DepartureDate)
            Me.columnselected = New Global.System.Data.DataColumn("selected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnselected)
            Me.column_nothing = New Global.System.Data.DataColumn("nothing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_nothing)
            Me.columnft_RecordLocator = New Global.System.Data.DataColumn("ft_RecordLocator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_RecordLocator)
            Me.columnft_TransactionNumber = New Global.System.Data.DataColumn("ft_TransactionNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_TransactionNumber)
            Me.columnft_TourCode = New Global.System.Data.DataColumn("ft_TourCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_TourCode)
            Me.columnft_ElectronicTicket = New Global.System.Data.DataColumn("ft_ElectronicTicket", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ElectronicTicket)
            Me.columnft_ConnectingNumber = New Global.System.Data.DataColumn("ft_ConnectingNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ConnectingNumber)
            Me.columnft_Discount2 = New Global.System.Data.DataColumn("ft_Discount2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Discount2)
            Me.columnft_Discount2Percent = New Global.System.Data.DataColumn("ft_Discount2Percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Discount2Percent)
            Me.columnft_ManualPricing = New Global.System.Data.DataColumn("ft_ManualPricing", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ManualPricing)
            Me.columnft_GlobalFares = New Global.System.Data.DataColumn("ft_GlobalFares", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_GlobalFares)
            Me.columnft_STP = New Global.System.Data.DataColumn("ft_STP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_STP)
            Me.columnft_ExchangeNumber = New Global.System.Data.DataColumn("ft_ExchangeNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ExchangeNumber)
            Me.columnft_bookinguser_TechId = New Global.System.Data.DataColumn("ft_bookinguser_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_bookinguser_TechId)
            Me.columnft_bookingoffice_TechId = New Global.System.Data.DataColumn("ft_bookingoffice_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_bookingoffice_TechId)
            Me.columnft_PriceExtra = New Global.System.Data.DataColumn("ft_PriceExtra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_PriceExtra)
            Me.columnft_HandlingFee = New Global.System.Data.DataColumn("ft_HandlingFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_HandlingFee)
            Me.columnft_FreeText = New Global.System.Data.DataColumn("ft_FreeText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_FreeText)
            Me.columnft_GroupName = New Global.System.Data.DataColumn("ft_GroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_GroupName)
            Me.columnft_PriceHUF = New Global.System.Data.DataColumn("ft_PriceHUF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_PriceHUF)
            ' The number and date of the invoice the ticket is on, shown on the ticket's page.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("inv_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("inv_MakeOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element))
            Me.columnft_client_TechId = New Global.System.Data.DataColumn("ft_client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_client_TechId)
            Me.columnft_PositionNumber = New Global.System.Data.DataColumn("ft_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_PositionNumber)
            Me.columnft_MISRC = New Global.System.Data.DataColumn("ft_MISRC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_MISRC)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnft_UniId}, true))
            Me.columnft_UniId.AutoIncrement = true
            Me.columnft_UniId.AutoIncrementSeed = -1
            Me.columnft_UniId.AutoIncrementStep = -1
            Me.columnft_UniId.AllowDBNull = false
            Me.columnft_UniId.ReadOnly = true
            Me.columnft_UniId.Unique = true
            Me.columnft_SysActive.DefaultValue = true
            Me.columnft_Type.DefaultValue = "N"
            Me.columnft_airlines_UniId.DefaultValue = 0
            Me.columnft_inv_UniId.DefaultValue = 0
            Me.columnft_user_TechId.DefaultValue = 0
            Me.columnft_office_TechId.DefaultValue = 0
            Me.columnft_Number.DefaultValue = ""
            Me.columnft_Price.DefaultValue = 0
            Me.columnft_Discount.DefaultValue = 0
            Me.columnft_DiscountPercent.DefaultValue = 0
            Me.columnft_TAX.DefaultValue = 0
            Me.columnft_TAXExtra.DefaultValue = 0
            Me.columnft_PassangerName.DefaultValue = ""
            Me.columnft_PassangerType.DefaultValue = "A"
            Me.columnft_Route.DefaultValue = ""
            Me.columnft_destcountry_UniId.DefaultValue = 0
            Me.columnft_Distance.DefaultValue = 0
            Me.columnft_Comment.DefaultValue = ""
            Me.columnft_ExtraPrice.DefaultValue = 0
            Me.columnft_cashrecdet_TechId.DefaultValue = 0
            Me.columnft_Segments.DefaultValue = 1
            Me.columnft_ImportFile.DefaultValue = ""
            Me.columnft_curr_UniId.DefaultValue = 1
            Me.columnft_qualara_UniId.DefaultValue = 0
            Me.columnft_paymode_UniId.DefaultValue = 0
            Me.columnft_NotInvoice.DefaultValue = false
            Me.columnft_ExchangeType.DefaultValue = ""
            Me.columnft_RegistrationFee.DefaultValue = 0
            Me.columnft_class_UniId.DefaultValue = 0
            Me.columnselected.DefaultValue = false
            Me.column_nothing.DefaultValue = ""
            Me.columnft_RecordLocator.DefaultValue = ""
            Me.columnft_TransactionNumber.DefaultValue = 0
            Me.columnft_TourCode.DefaultValue = ""
            Me.columnft_ElectronicTicket.DefaultValue = false
            Me.columnft_ConnectingNumber.DefaultValue = ""
            Me.columnft_Discount2.DefaultValue = 0
            Me.columnft_Discount2Percent.DefaultValue = 0
            Me.columnft_ManualPricing.DefaultValue = false
            Me.columnft_GlobalFares.DefaultValue = false
            Me.columnft_STP.DefaultValue = false
            Me.columnft_ExchangeNumber.DefaultValue = ""
            Me.columnft_bookinguser_TechId.DefaultValue = 0
            Me.columnft_bookingoffice_TechId.DefaultValue = 0
            Me.columnft_PriceExtra.DefaultValue = 0
            Me.columnft_HandlingFee.DefaultValue = 0
            Me.columnft_FreeText.DefaultValue = ""
            Me.columnft_GroupName.DefaultValue = ""
            Me.columnft_PriceHUF.DefaultValue = 0
            Me.columnft_client_TechId.DefaultValue = 0
            Me.columnft_PositionNumber.DefaultValue = ""
            Me.columnft_MISRC.DefaultValue = ""
        End Sub
        
        Public Function NewistFlightTicketRow() As istFlightTicketRow
            Return CType(Me.NewRow,istFlightTicketRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istFlightTicketRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istFlightTicketRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istFlightTicketRowChanged(Me, New istFlightTicketRowChangeEvent(CType(e.Row,istFlightTicketRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istFlightTicketRowChanging(Me, New istFlightTicketRowChangeEvent(CType(e.Row,istFlightTicketRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istFlightTicketRowDeleted(Me, New istFlightTicketRowChangeEvent(CType(e.Row,istFlightTicketRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istFlightTicketRowDeleting(Me, New istFlightTicketRowChangeEvent(CType(e.Row,istFlightTicketRow), e.Action))
        End Sub
        
        Public Sub RemoveistFlightTicketRow(ByVal row As istFlightTicketRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class istFlightTicketRow
        Inherits Global.System.Data.DataRow
        
        Private tableistFlightTicket As istFlightTicketDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistFlightTicket = CType(Me.Table,istFlightTicketDataTable)
        End Sub
        
        Public Property ft_UniId() As Integer
            Get
                Return CType(Me(Me.tableistFlightTicket.ft_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistFlightTicket.ft_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistFlightTicket.ft_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFlightTicket.ft_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property ft_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableistFlightTicket.ft_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFlightTicket.ft_TypeColumn) = value
            End Set
        End Property
        
        Public Property ft_airlines_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistFlightTicket.ft_airlines_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFlightTicket.ft_airlines_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_inv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistFlightTicket.ft_inv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFlightTicket.ft_inv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistFlightTicket.ft_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFlightTicket.ft_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ft_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistFlightTicket.ft_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFlightTicket.ft_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ft_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistFlightTicket.ft_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFlightTicket.ft_MakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property ft_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableistFlightTicket.ft_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFlightTicket.ft_NumberColumn) = value
            End Set
        End Property
        
        Public Property ft_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistFlightTicket.ft_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistFlightTicket.ft_PriceColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
