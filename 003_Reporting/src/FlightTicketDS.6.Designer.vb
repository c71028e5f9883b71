Option Strict Off
Option Explicit On

Partial Public Class FlightTicketDS
    Inherits Global.System.Data.DataSet

    Partial Public Class isvFlightTicketBSPlikeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Friend ReadOnly Property ft_TAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TAX
            End Get
        End Property

        Friend ReadOnly Property ft_TAXExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TAXExtra
            End Get
        End Property

        Friend ReadOnly Property ft_PassangerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PassangerName
            End Get
        End Property

        Friend ReadOnly Property ft_PassangerTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PassangerType
            End Get
        End Property

        Friend ReadOnly Property ft_RouteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Route
            End Get
        End Property

        Friend ReadOnly Property ft_DistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Distance
            End Get
        End Property

        Friend ReadOnly Property ft_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Comment
            End Get
        End Property

        Friend ReadOnly Property ft_SegmentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Segments
            End Get
        End Property

        Friend ReadOnly Property ft_ImportFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ImportFile
            End Get
        End Property

        Friend ReadOnly Property ft_ImportDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ImportDate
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

        Friend ReadOnly Property ft_DepartureDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_DepartureDate
            End Get
        End Property

        Friend ReadOnly Property ft_RecordLocatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_RecordLocator
            End Get
        End Property

        Friend ReadOnly Property ft_TransactionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TransactionNumber
            End Get
        End Property

        Friend ReadOnly Property ft_TourCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TourCode
            End Get
        End Property

        Friend ReadOnly Property ft_ElectronicTicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ElectronicTicket
            End Get
        End Property

        Friend ReadOnly Property ft_ConnectingNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ConnectingNumber
            End Get
        End Property

        Friend ReadOnly Property ft_Discount2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Discount2
            End Get
        End Property

        Friend ReadOnly Property ft_ManualPricingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ManualPricing
            End Get
        End Property

        Friend ReadOnly Property ft_GlobalFaresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_GlobalFares
            End Get
        End Property

        Friend ReadOnly Property ft_STPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_STP
            End Get
        End Property

        Friend ReadOnly Property ft_ExchangeNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ExchangeNumber
            End Get
        End Property

        Friend ReadOnly Property ft_PriceExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PriceExtra
            End Get
        End Property

        Friend ReadOnly Property ft_HandlingFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_HandlingFee
            End Get
        End Property

        Friend ReadOnly Property ft_FreeTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_FreeText
            End Get
        End Property

        Friend ReadOnly Property ft_GroupNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_GroupName
            End Get
        End Property

        Friend ReadOnly Property ft_PriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PriceHUF
            End Get
        End Property

        Friend ReadOnly Property ft_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_client_TechId
            End Get
        End Property

        Friend ReadOnly Property ft_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PositionNumber
            End Get
        End Property

        Friend ReadOnly Property ft_MISRCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_MISRC
            End Get
        End Property

        Friend ReadOnly Property UtolsoKiallitasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtolsoKiallitas
            End Get
        End Property

        Friend ReadOnly Property CsoportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCsoport
            End Get
        End Property

        Friend ReadOnly Property RepjegyArColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepjegyAr
            End Get
        End Property

        Friend ReadOnly Property RepjegyTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepjegyTax
            End Get
        End Property

        Friend ReadOnly Property RepjegyArresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepjegyArres
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As isvFlightTicketBSPlikeRow
            Get
                Return CType(Me.Rows(index), isvFlightTicketBSPlikeRow)
            End Get
        End Property

        Public Overloads Sub AddisvFlightTicketBSPlikeRow(ByVal row As isvFlightTicketBSPlikeRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddisvFlightTicketBSPlikeRow( _
                    ByVal airline_UniId As Integer, _
                    ByVal airline_SysActive As Boolean, _
                    ByVal airline_Name As String, _
                    ByVal airline_BSPCode As String, _
                    ByVal airline_QUALARACode As String, _
                    ByVal airline_Important As Boolean, _
                    ByVal ft_UniId As Integer, _
                    ByVal ft_SysActive As Boolean, _
                    ByVal ft_Type As String, _
                    ByVal ft_paymode_UniId As Integer, _
                    ByVal ft_airlines_UniId As Integer, _
                    ByVal ft_inv_UniId As Integer, _
                    ByVal ft_user_TechId As Integer, _
                    ByVal ft_office_TechId As Integer, _
                    ByVal ft_bookinguser_TechId As Integer, _
                    ByVal ft_bookingoffice_TechId As Integer, _
                    ByVal ft_class_UniId As Integer, _
                    ByVal ft_curr_UniId As Integer, _
                    ByVal ft_qualara_UniId As Integer, _
                    ByVal ft_cashrecdet_TechId As Integer, _
                    ByVal ft_destcountry_UniId As Integer, _
                    ByVal ft_MakeOutDate As Date, _
                    ByVal ft_Number As String, _
                    ByVal ft_Price As Decimal, _
                    ByVal ft_Discount As Decimal, _
                    ByVal ft_DiscountPercent As Decimal, _
                    ByVal ft_TAX As Decimal, _
                    ByVal ft_TAXExtra As Decimal, _
                    ByVal ft_PassangerName As String, _
                    ByVal ft_PassangerType As String, _
                    ByVal ft_Route As String, _
                    ByVal ft_Distance As Integer, _
                    ByVal ft_Comment As String, _
                    ByVal ft_Segments As Integer, _
                    ByVal ft_ImportFile As String, _
                    ByVal ft_ImportDate As Date, _
                    ByVal ft_NotInvoice As Boolean, _
                    ByVal ft_ExchangeType As String, _
                    ByVal ft_RegistrationFee As Decimal, _
                    ByVal ft_DepartureDate As Date, _
                    ByVal ft_RecordLocator As String, _
                    ByVal ft_TransactionNumber As Integer, _
                    ByVal ft_TourCode As String, _
                    ByVal ft_ElectronicTicket As Boolean, _
                    ByVal ft_ConnectingNumber As String, _
                    ByVal ft_Discount2 As Decimal, _
                    ByVal ft_ManualPricing As Boolean, _
                    ByVal ft_GlobalFares As Boolean, _
                    ByVal ft_STP As Boolean, _
                    ByVal ft_ExchangeNumber As String, _
                    ByVal ft_PriceExtra As Decimal, _
                    ByVal ft_HandlingFee As Decimal, _
                    ByVal ft_FreeText As String, _
                    ByVal ft_GroupName As String, _
                    ByVal ft_PriceHUF As Decimal, _
                    ByVal ft_client_TechId As Integer, _
                    ByVal ft_PositionNumber As String, _
                    ByVal ft_MISRC As String, _
                    ByVal UtolsoKiallitas As Date, _
                    ByVal Csoport As Integer, _
                    ByVal RepjegyAr As Decimal, _
                    ByVal RepjegyTax As Decimal, _
                    ByVal RepjegyArres As Decimal) As isvFlightTicketBSPlikeRow
            Dim rowisvFlightTicketBSPlikeRow As isvFlightTicketBSPlikeRow = CType(Me.NewRow, isvFlightTicketBSPlikeRow)
            rowisvFlightTicketBSPlikeRow.ItemArray = New Object() {airline_UniId, airline_SysActive, airline_Name, airline_BSPCode, airline_QUALARACode, airline_Important, ft_UniId, ft_SysActive, ft_Type, ft_paymode_UniId, ft_airlines_UniId, ft_inv_UniId, ft_user_TechId, ft_office_TechId, ft_bookinguser_TechId, ft_bookingoffice_TechId, ft_class_UniId, ft_curr_UniId, ft_qualara_UniId, ft_cashrecdet_TechId, ft_destcountry_UniId, ft_MakeOutDate, ft_Number, ft_Price, ft_Discount, ft_DiscountPercent, ft_TAX, ft_TAXExtra, ft_PassangerName, ft_PassangerType, ft_Route, ft_Distance, ft_Comment, ft_Segments, ft_ImportFile, ft_ImportDate, ft_NotInvoice, ft_ExchangeType, ft_RegistrationFee, ft_DepartureDate, ft_RecordLocator, ft_TransactionNumber, ft_TourCode, ft_ElectronicTicket, ft_ConnectingNumber, ft_Discount2, ft_ManualPricing, ft_GlobalFares, ft_STP, ft_ExchangeNumber, ft_PriceExtra, ft_HandlingFee, ft_FreeText, ft_GroupName, ft_PriceHUF, ft_client_TechId, ft_PositionNumber, ft_MISRC, UtolsoKiallitas, Csoport, RepjegyAr, RepjegyTax, RepjegyArres}
            Me.Rows.Add(rowisvFlightTicketBSPlikeRow)
            Return rowisvFlightTicketBSPlikeRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvFlightTicketBSPlikeDataTable = CType(MyBase.Clone, isvFlightTicketBSPlikeDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvFlightTicketBSPlikeDataTable
        End Function

        Friend Sub InitVars()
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
            Me.columnUtolsoKiallitas = MyBase.Columns("UtolsoKiallitas")
            Me.columnCsoport = MyBase.Columns("Csoport")
            Me.columnRepjegyAr = MyBase.Columns("RepjegyAr")
            Me.columnRepjegyTax = MyBase.Columns("RepjegyTax")
            Me.columnRepjegyArres = MyBase.Columns("RepjegyArres")
        End Sub

        Private Sub InitClass()
            Me.columnairline_UniId = New Global.System.Data.DataColumn("airline_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_UniId)
            Me.columnairline_SysActive = New Global.System.Data.DataColumn("airline_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_SysActive)
            Me.columnairline_Name = New Global.System.Data.DataColumn("airline_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_Name)
            Me.columnairline_BSPCode = New Global.System.Data.DataColumn("airline_BSPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_BSPCode)
            Me.columnairline_QUALARACode = New Global.System.Data.DataColumn("airline_QUALARACode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_QUALARACode)
            Me.columnairline_Important = New Global.System.Data.DataColumn("airline_Important", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_Important)
            Me.columnft_UniId = New Global.System.Data.DataColumn("ft_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_UniId)
            Me.columnft_SysActive = New Global.System.Data.DataColumn("ft_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_SysActive)
            Me.columnft_Type = New Global.System.Data.DataColumn("ft_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Type)
            Me.columnft_paymode_UniId = New Global.System.Data.DataColumn("ft_paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_paymode_UniId)
            Me.columnft_airlines_UniId = New Global.System.Data.DataColumn("ft_airlines_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_airlines_UniId)
            Me.columnft_inv_UniId = New Global.System.Data.DataColumn("ft_inv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_inv_UniId)
            Me.columnft_user_TechId = New Global.System.Data.DataColumn("ft_user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_user_TechId)
            Me.columnft_office_TechId = New Global.System.Data.DataColumn("ft_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_office_TechId)
            Me.columnft_bookinguser_TechId = New Global.System.Data.DataColumn("ft_bookinguser_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_bookinguser_TechId)
            Me.columnft_bookingoffice_TechId = New Global.System.Data.DataColumn("ft_bookingoffice_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_bookingoffice_TechId)
            Me.columnft_class_UniId = New Global.System.Data.DataColumn("ft_class_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_class_UniId)
            Me.columnft_curr_UniId = New Global.System.Data.DataColumn("ft_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_curr_UniId)
            Me.columnft_qualara_UniId = New Global.System.Data.DataColumn("ft_qualara_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_qualara_UniId)
            Me.columnft_cashrecdet_TechId = New Global.System.Data.DataColumn("ft_cashrecdet_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_cashrecdet_TechId)
            Me.columnft_destcountry_UniId = New Global.System.Data.DataColumn("ft_destcountry_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_destcountry_UniId)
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
            Me.columnft_Distance = New Global.System.Data.DataColumn("ft_Distance", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Distance)
            Me.columnft_Comment = New Global.System.Data.DataColumn("ft_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Comment)
            Me.columnft_Segments = New Global.System.Data.DataColumn("ft_Segments", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Segments)
            Me.columnft_ImportFile = New Global.System.Data.DataColumn("ft_ImportFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ImportFile)
            Me.columnft_ImportDate = New Global.System.Data.DataColumn("ft_ImportDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ImportDate)
            Me.columnft_NotInvoice = New Global.System.Data.DataColumn("ft_NotInvoice", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_NotInvoice)
            Me.columnft_ExchangeType = New Global.System.Data.DataColumn("ft_ExchangeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ExchangeType)
            Me.columnft_RegistrationFee = New Global.System.Data.DataColumn("ft_RegistrationFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_RegistrationFee)
            Me.columnft_DepartureDate = New Global.System.Data.DataColumn("ft_DepartureDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_DepartureDate)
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
            Me.columnft_ManualPricing = New Global.System.Data.DataColumn("ft_ManualPricing", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ManualPricing)
            Me.columnft_GlobalFares = New Global.System.Data.DataColumn("ft_GlobalFares", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_GlobalFares)
            Me.columnft_STP = New Global.System.Data.DataColumn("ft_STP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_STP)
            Me.columnft_ExchangeNumber = New Global.System.Data.DataColumn("ft_ExchangeNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ExchangeNumber)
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
            Me.columnft_client_TechId = New Global.System.Data.DataColumn("ft_client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_client_TechId)
            Me.columnft_PositionNumber = New Global.System.Data.DataColumn("ft_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_PositionNumber)
            Me.columnft_MISRC = New Global.System.Data.DataColumn("ft_MISRC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_MISRC)
            Me.columnUtolsoKiallitas = New Global.System.Data.DataColumn("UtolsoKiallitas", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtolsoKiallitas)
            Me.columnCsoport = New Global.System.Data.DataColumn("Csoport", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCsoport)
            Me.columnRepjegyAr = New Global.System.Data.DataColumn("RepjegyAr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepjegyAr)
            Me.columnRepjegyTax = New Global.System.Data.DataColumn("RepjegyTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepjegyTax)
            Me.columnRepjegyArres = New Global.System.Data.DataColumn("RepjegyArres", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepjegyArres)
            Me.columnairline_UniId.AllowDBNull = False
            Me.columnft_UniId.AllowDBNull = False
            Me.columnUtolsoKiallitas.ReadOnly = True
            Me.columnCsoport.ReadOnly = True
            Me.columnRepjegyAr.ReadOnly = True
            Me.columnRepjegyTax.ReadOnly = True
        End Sub

        Public Function NewisvFlightTicketBSPlikeRow() As isvFlightTicketBSPlikeRow
            Return CType(Me.NewRow, isvFlightTicketBSPlikeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvFlightTicketBSPlikeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvFlightTicketBSPlikeRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvFlightTicketBSPlikeRowChanged(Me, New isvFlightTicketBSPlikeRowChangeEvent(CType(e.Row, isvFlightTicketBSPlikeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvFlightTicketBSPlikeRowChanging(Me, New isvFlightTicketBSPlikeRowChangeEvent(CType(e.Row, isvFlightTicketBSPlikeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvFlightTicketBSPlikeRowDeleted(Me, New isvFlightTicketBSPlikeRowChangeEvent(CType(e.Row, isvFlightTicketBSPlikeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvFlightTicketBSPlikeRowDeleting(Me, New isvFlightTicketBSPlikeRowChangeEvent(CType(e.Row, isvFlightTicketBSPlikeRow), e.Action))
        End Sub

        Public Sub RemoveisvFlightTicketBSPlikeRow(ByVal row As isvFlightTicketBSPlikeRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class isvFlightTicketBSPlikeRow
        Inherits Global.System.Data.DataRow

        Private tableisvFlightTicketBSPlike As isvFlightTicketBSPlikeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvFlightTicketBSPlike = CType(Me.Table, isvFlightTicketBSPlikeDataTable)
        End Sub

        Public Property airline_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvFlightTicketBSPlike.airline_UniIdColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvFlightTicketBSPlike.airline_UniIdColumn) = value
            End Set
        End Property

        Public Property airline_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.airline_SysActiveColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvFlightTicketBSPlike.airline_SysActiveColumn) = value
            End Set
        End Property

        Public Property airline_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.airline_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvFlightTicketBSPlike.airline_NameColumn) = value
            End Set
        End Property

    End Class

End Class
