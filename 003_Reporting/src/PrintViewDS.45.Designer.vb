Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvFlightTicketStatDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Overloads Function AddisvFlightTicketStatRow(ByVal Legitarsasag As String, ByVal Valuta As String, ByVal RepjegySzam As String, ByVal ft_UniId As Integer, ByVal ft_SysActive As Boolean, ByVal ft_Type As String, ByVal ft_paymode_UniId As Integer, ByVal ft_airlines_UniId As Integer, ByVal ft_inv_UniId As Integer, ByVal ft_user_TechId As Integer, ByVal ft_office_TechId As Integer, ByVal ft_bookinguser_TechId As Integer, ByVal ft_bookingoffice_TechId As Integer, ByVal ft_class_UniId As Integer, ByVal ft_curr_UniId As Integer, ByVal ft_qualara_UniId As Integer, ByVal ft_cashrecdet_TechId As Integer, ByVal ft_destcountry_UniId As Integer, ByVal ft_MakeOutDate As Date, ByVal ft_Number As String, ByVal ft_Price As Decimal, ByVal ft_Discount As Decimal, ByVal ft_DiscountPercent As Decimal, ByVal ft_TAX As Decimal, ByVal ft_TAXExtra As Decimal, ByVal ft_PassangerName As String, ByVal ft_PassangerType As String, ByVal ft_Route As String, ByVal ft_Distance As Integer, ByVal ft_Comment As String, ByVal ft_Segments As Integer, ByVal ft_ImportFile As String, ByVal ft_ImportDate As Date, ByVal ft_NotInvoice As Boolean, ByVal ft_ExchangeType As String, ByVal ft_RegistrationFee As Decimal, ByVal ft_DepartureDate As Date, ByVal ft_RecordLocator As String, ByVal ft_TransactionNumber As Integer, ByVal ft_TourCode As String, ByVal ft_ElectronicTicket As Boolean, ByVal ft_ConnectingNumber As String, ByVal ft_Discount2 As Decimal, ByVal ft_ManualPricing As Boolean, ByVal ft_GlobalFares As Boolean, ByVal ft_STP As Boolean, ByVal ft_ExchangeNumber As String, ByVal ft_PriceExtra As Decimal, ByVal ft_HandlingFee As Decimal, ByVal ft_FreeText As String, ByVal ft_GroupName As String, ByVal inv_office_UniId As Integer) As isvFlightTicketStatRow
            Dim rowisvFlightTicketStatRow As isvFlightTicketStatRow = CType(Me.NewRow,isvFlightTicketStatRow)
            rowisvFlightTicketStatRow.ItemArray = New Object() {Legitarsasag, Valuta, RepjegySzam, ft_UniId, ft_SysActive, ft_Type, ft_paymode_UniId, ft_airlines_UniId, ft_inv_UniId, ft_user_TechId, ft_office_TechId, ft_bookinguser_TechId, ft_bookingoffice_TechId, ft_class_UniId, ft_curr_UniId, ft_qualara_UniId, ft_cashrecdet_TechId, ft_destcountry_UniId, ft_MakeOutDate, ft_Number, ft_Price, ft_Discount, ft_DiscountPercent, ft_TAX, ft_TAXExtra, ft_PassangerName, ft_PassangerType, ft_Route, ft_Distance, ft_Comment, ft_Segments, ft_ImportFile, ft_ImportDate, ft_NotInvoice, ft_ExchangeType, ft_RegistrationFee, ft_DepartureDate, ft_RecordLocator, ft_TransactionNumber, ft_TourCode, ft_ElectronicTicket, ft_ConnectingNumber, ft_Discount2, ft_ManualPricing, ft_GlobalFares, ft_STP, ft_ExchangeNumber, ft_PriceExtra, ft_HandlingFee, ft_FreeText, ft_GroupName, inv_office_UniId}
            Me.Rows.Add(rowisvFlightTicketStatRow)
            Return rowisvFlightTicketStatRow
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvFlightTicketStatDataTable = CType(MyBase.Clone,isvFlightTicketStatDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvFlightTicketStatDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnLegitarsasag = MyBase.Columns("Legitarsasag")
            Me.columnValuta = MyBase.Columns("Valuta")
            Me.columnRepjegySzam = MyBase.Columns("RepjegySzam")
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
            Me.columninv_office_UniId = MyBase.Columns("inv_office_UniId")
        End Sub
        
        Private Sub InitClass()
            Me.columnLegitarsasag = New Global.System.Data.DataColumn("Legitarsasag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLegitarsasag)
            Me.columnValuta = New Global.System.Data.DataColumn("Valuta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuta)
            Me.columnRepjegySzam = New Global.System.Data.DataColumn("RepjegySzam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepjegySzam)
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
            Me.columninv_office_UniId = New Global.System.Data.DataColumn("inv_office_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_office_UniId)
            Me.columnft_UniId.AllowDBNull = false
        End Sub
        
        Public Function NewisvFlightTicketStatRow() As isvFlightTicketStatRow
            Return CType(Me.NewRow,isvFlightTicketStatRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvFlightTicketStatRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvFlightTicketStatRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvFlightTicketStatRowChanged(Me, New isvFlightTicketStatRowChangeEvent(CType(e.Row,isvFlightTicketStatRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvFlightTicketStatRowChanging(Me, New isvFlightTicketStatRowChangeEvent(CType(e.Row,isvFlightTicketStatRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvFlightTicketStatRowDeleted(Me, New isvFlightTicketStatRowChangeEvent(CType(e.Row,isvFlightTicketStatRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvFlightTicketStatRowDeleting(Me, New isvFlightTicketStatRowChangeEvent(CType(e.Row,isvFlightTicketStatRow), e.Action))
        End Sub
        
        Public Sub RemoveisvFlightTicketStatRow(ByVal row As isvFlightTicketStatRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvFlightTicketStatRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvFlightTicketStat As isvFlightTicketStatDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvFlightTicketStat = CType(Me.Table,isvFlightTicketStatDataTable)
        End Sub
        
        Public Property Legitarsasag() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.LegitarsasagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.LegitarsasagColumn) = value
            End Set
        End Property
        
        Public Property Valuta() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ValutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ValutaColumn) = value
            End Set
        End Property
        
        Public Property RepjegySzam() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.RepjegySzamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.RepjegySzamColumn) = value
            End Set
        End Property
        
        Public Property ft_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvFlightTicketStat.ft_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property ft_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_TypeColumn) = value
            End Set
        End Property
        
        Public Property ft_paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_airlines_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_airlines_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_airlines_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_inv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_inv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_inv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ft_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ft_bookinguser_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_bookinguser_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_bookinguser_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ft_bookingoffice_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_bookingoffice_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_bookingoffice_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ft_class_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_class_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_class_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_qualara_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_qualara_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_qualara_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_cashrecdet_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_cashrecdet_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_cashrecdet_TechIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
