Partial Public Class ReservationDS
    Partial Public Class istReservationDataTable
        Friend Sub New()
            MyBase.New("istReservation")
            Me.InitClass
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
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
        Friend ReadOnly Property res_client_TechIdServiceSupplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechIdServiceSupplier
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
        Friend ReadOnly Property voucher_user_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvoucher_user_Name
            End Get
        End Property
        Friend ReadOnly Property voucher_office_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvoucher_office_Name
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
        Friend ReadOnly Property FoutasNeveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoutasNeve
            End Get
        End Property
        Friend ReadOnly Property res_StornoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_StornoDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As istReservationRow
            Get
                Return CType(Me.Rows(index),istReservationRow)
            End Get
        End Property
        Public Overloads Sub AddistReservationRow(ByVal row As istReservationRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByres_UniId(ByVal res_UniId As Integer) As istReservationRow
            Return CType(Me.Rows.Find(New Object() {res_UniId}),istReservationRow)
        End Function
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istReservationDataTable = CType(MyBase.Clone,istReservationDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istReservationDataTable
        End Function
        Friend Sub InitVars()
            Me.columnres_Adult = MyBase.Columns("res_Adult")
            Me.columnres_Child = MyBase.Columns("res_Child")
            Me.columnres_Infant = MyBase.Columns("res_Infant")
            Me.columnres_Comment = MyBase.Columns("res_Comment")
            Me.columnres_Price = MyBase.Columns("res_Price")
            Me.columnres_Margin = MyBase.Columns("res_Margin")
            Me.columnres_Brokerage = MyBase.Columns("res_Brokerage")
            Me.columnres_Discount = MyBase.Columns("res_Discount")
            Me.columnres_ContractPrinted = MyBase.Columns("res_ContractPrinted")
            Me.columnres_VoucherPrinted = MyBase.Columns("res_VoucherPrinted")
            Me.columnres_OrderFormPrinted = MyBase.Columns("res_OrderFormPrinted")
            Me.columnres_TravCondPrinted = MyBase.Columns("res_TravCondPrinted")
            Me.columnres_TravelTicketPrinted = MyBase.Columns("res_TravelTicketPrinted")
            Me.columnres_ClientName = MyBase.Columns("res_ClientName")
            Me.columnres_ClientPostCode = MyBase.Columns("res_ClientPostCode")
            Me.columnres_ClientCity = MyBase.Columns("res_ClientCity")
            Me.columnres_ClientAddress = MyBase.Columns("res_ClientAddress")
            Me.columnres_ClientCountry_UniId = MyBase.Columns("res_ClientCountry_UniId")
            Me.columnres_ClientPhone = MyBase.Columns("res_ClientPhone")
            Me.columnres_ClientMobile = MyBase.Columns("res_ClientMobile")
            Me.columnres_ClientFax = MyBase.Columns("res_ClientFax")
            Me.columnres_ClientMail = MyBase.Columns("res_ClientMail")
            Me.columnres_Program = MyBase.Columns("res_Program")
            Me.columnres_client_TechIdServiceSupplier = MyBase.Columns("res_client_TechIdServiceSupplier")
            Me.columnres_ConfirmationPrinted = MyBase.Columns("res_ConfirmationPrinted")
            Me.columnres_SubNumber = MyBase.Columns("res_SubNumber")
            Me.columnres_admin_TechId = MyBase.Columns("res_admin_TechId")
            Me.columnres_orgstatus_UniId = MyBase.Columns("res_orgstatus_UniId")
            Me.columnvoucher_user_Name = MyBase.Columns("voucher_user_Name")
            Me.columnvoucher_office_Name = MyBase.Columns("voucher_office_Name")
            Me.columnres_Several = MyBase.Columns("res_Several")
            Me.columnres_Accomodation = MyBase.Columns("res_Accomodation")
            Me.columnres_ResellerAgent = MyBase.Columns("res_ResellerAgent")
            Me.columnres_ResellerConsignee = MyBase.Columns("res_ResellerConsignee")
            Me.columnres_media_UniId = MyBase.Columns("res_media_UniId")
            Me.columnres_StornoInsurance = MyBase.Columns("res_StornoInsurance")
            Me.columnres_OnlyTransport = MyBase.Columns("res_OnlyTransport")
            Me.columnFoutasNeve = MyBase.Columns("FoutasNeve")
            Me.columnres_StornoDate = MyBase.Columns("res_StornoDate")
            Me.columnres_UniId = MyBase.Columns("res_UniId")
            Me.columnres_TechId = MyBase.Columns("res_TechId")
            Me.columnres_SysActive = MyBase.Columns("res_SysActive")
            Me.columnres_client_TechId_TourOperator = MyBase.Columns("res_client_TechId_TourOperator")
            Me.columnres_client_TechId_Sales = MyBase.Columns("res_client_TechId_Sales")
            Me.columnres_user_TechId = MyBase.Columns("res_user_TechId")
            Me.columnres_office_TechId = MyBase.Columns("res_office_TechId")
            Me.columnres_curr_UniId = MyBase.Columns("res_curr_UniId")
            Me.columnres_client_TechId = MyBase.Columns("res_client_TechId")
            Me.columnres_resstat_UniId = MyBase.Columns("res_resstat_UniId")
            Me.columnres_restype_UniId = MyBase.Columns("res_restype_UniId")
            Me.columnres_program_UniId = MyBase.Columns("res_program_UniId")
            Me.columnres_catalog_UniId = MyBase.Columns("res_catalog_UniId")
            Me.columnres_transtype_UniId = MyBase.Columns("res_transtype_UniId")
            Me.columnres_Number = MyBase.Columns("res_Number")
            Me.columnres_NumberSales = MyBase.Columns("res_NumberSales")
            Me.columnres_PositionNumber = MyBase.Columns("res_PositionNumber")
            Me.columnres_DateFrom = MyBase.Columns("res_DateFrom")
            Me.columnres_DateTo = MyBase.Columns("res_DateTo")
            Me.columnres_BookingDate = MyBase.Columns("res_BookingDate")
            Me.columnres_ConditionalDate = MyBase.Columns("res_ConditionalDate")
            Me.columnres_DeadlineDate = MyBase.Columns("res_DeadlineDate")
        End Sub
    End Class

    Partial Public Class istReservationRow
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istReservationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istReservationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istReservationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istReservationType")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istReservationTypeRow
            Get
                Return CType(Me.Rows(index),istReservationTypeRow)
            End Get
        End Property
        
        Public Event istReservationTypeRowDeleting As istReservationTypeRowChangeEventHandler
        
        Public Event istReservationTypeRowDeleted As istReservationTypeRowChangeEventHandler
        
        Public Event istReservationTypeRowChanging As istReservationTypeRowChangeEventHandler
        
        Public Event istReservationTypeRowChanged As istReservationTypeRowChangeEventHandler
        
        Public Overloads Sub AddistReservationTypeRow(ByVal row As istReservationTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istReservationTypeDataTable = CType(MyBase.Clone,istReservationTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istReservationTypeDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistReservationTypeRow() As istReservationTypeRow
            Return CType(Me.NewRow,istReservationTypeRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istReservationTypeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istReservationTypeRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istReservationTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent istReservationTypeRowChanged(Me, New istReservationTypeRowChangeEvent(CType(e.Row,istReservationTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istReservationTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent istReservationTypeRowChanging(Me, New istReservationTypeRowChangeEvent(CType(e.Row,istReservationTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istReservationTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent istReservationTypeRowDeleted(Me, New istReservationTypeRowChangeEvent(CType(e.Row,istReservationTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istReservationTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent istReservationTypeRowDeleting(Me, New istReservationTypeRowChangeEvent(CType(e.Row,istReservationTypeRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistReservationTypeRow(ByVal row As istReservationTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableistReservationType As istReservationTypeDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistReservationType = CType(Me.Table,istReservationTypeDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istReservationTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istReservationTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istReservationTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        Partial Public Class istClientDataTable
        Friend Sub New()
            MyBase.New("istClient")
            Me.InitClass
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Friend ReadOnly Property client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_TechId
            End Get
        End Property
        Friend ReadOnly Property client_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Name
            End Get
        End Property
        Friend ReadOnly Property client_organizerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_organizer
            End Get
        End Property
        Friend ReadOnly Property client_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_PostCode
            End Get
        End Property
        Friend ReadOnly Property client_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_City
            End Get
        End Property
        Friend ReadOnly Property client_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Address
            End Get
        End Property
        Friend ReadOnly Property client_PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Phone
            End Get
        End Property
        Friend ReadOnly Property client_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Fax
            End Get
        End Property
        Friend ReadOnly Property client_LicenseNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_LicenseNumber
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
        Friend ReadOnly Property trag_trag_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrag_trag_UniId
            End Get
        End Property
        Friend ReadOnly Property client_trag_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_trag_UniId
            End Get
        End Property
        Friend ReadOnly Property client_ResellerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Reseller
            End Get
        End Property
        Friend ReadOnly Property client_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Email
            End Get
        End Property
        Friend ReadOnly Property center_LogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Logo
            End Get
        End Property
        Friend ReadOnly Property client_ResellerAgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_ResellerAgent
            End Get
        End Property
        Friend ReadOnly Property trag_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrag_UID
            End Get
        End Property
    End Class

    Partial Public Class istClientRow
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istClientRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istClientRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istClientRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istClientRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCatalogDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istCatalog")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istCatalogRow
            Get
                Return CType(Me.Rows(index),istCatalogRow)
            End Get
        End Property
        
        Public Event istCatalogRowDeleting As istCatalogRowChangeEventHandler
        
        Public Event istCatalogRowDeleted As istCatalogRowChangeEventHandler
        
        Public Event istCatalogRowChanging As istCatalogRowChangeEventHandler
        
        Public Event istCatalogRowChanged As istCatalogRowChangeEventHandler
        
        Public Overloads Sub AddistCatalogRow(ByVal row As istCatalogRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCatalogDataTable = CType(MyBase.Clone,istCatalogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCatalogDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistCatalogRow() As istCatalogRow
            Return CType(Me.NewRow,istCatalogRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCatalogRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCatalogRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istCatalogRowChangedEvent) Is Nothing) Then
                RaiseEvent istCatalogRowChanged(Me, New istCatalogRowChangeEvent(CType(e.Row,istCatalogRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istCatalogRowChangingEvent) Is Nothing) Then
                RaiseEvent istCatalogRowChanging(Me, New istCatalogRowChangeEvent(CType(e.Row,istCatalogRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istCatalogRowDeletedEvent) Is Nothing) Then
                RaiseEvent istCatalogRowDeleted(Me, New istCatalogRowChangeEvent(CType(e.Row,istCatalogRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istCatalogRowDeletingEvent) Is Nothing) Then
                RaiseEvent istCatalogRowDeleting(Me, New istCatalogRowChangeEvent(CType(e.Row,istCatalogRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistCatalogRow(ByVal row As istCatalogRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCatalogRow
        Inherits Global.System.Data.DataRow
        
        Private tableistCatalog As istCatalogDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCatalog = CType(Me.Table,istCatalogDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCatalogRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istCatalogRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istCatalogRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istCatalogRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCountryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istCountry")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istCountryRow
            Get
                Return CType(Me.Rows(index),istCountryRow)
            End Get
        End Property
        
        Public Event istCountryRowDeleting As istCountryRowChangeEventHandler
        
        Public Event istCountryRowDeleted As istCountryRowChangeEventHandler
        
        Public Event istCountryRowChanging As istCountryRowChangeEventHandler
        
        Public Event istCountryRowChanged As istCountryRowChangeEventHandler
        
        Public Overloads Sub AddistCountryRow(ByVal row As istCountryRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCountryDataTable = CType(MyBase.Clone,istCountryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCountryDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistCountryRow() As istCountryRow
            Return CType(Me.NewRow,istCountryRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCountryRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCountryRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istCountryRowChangedEvent) Is Nothing) Then
                RaiseEvent istCountryRowChanged(Me, New istCountryRowChangeEvent(CType(e.Row,istCountryRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istCountryRowChangingEvent) Is Nothing) Then
                RaiseEvent istCountryRowChanging(Me, New istCountryRowChangeEvent(CType(e.Row,istCountryRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istCountryRowDeletedEvent) Is Nothing) Then
                RaiseEvent istCountryRowDeleted(Me, New istCountryRowChangeEvent(CType(e.Row,istCountryRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istCountryRowDeletingEvent) Is Nothing) Then
                RaiseEvent istCountryRowDeleting(Me, New istCountryRowChangeEvent(CType(e.Row,istCountryRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistCountryRow(ByVal row As istCountryRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCountryRow
        Inherits Global.System.Data.DataRow
        
        Private tableistCountry As istCountryDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCountry = CType(Me.Table,istCountryDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCountryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istCountryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istCountryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istCountryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istRegionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istRegion")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istRegionRow
            Get
                Return CType(Me.Rows(index),istRegionRow)
            End Get
        End Property
        
        Public Event istRegionRowDeleting As istRegionRowChangeEventHandler
        
        Public Event istRegionRowDeleted As istRegionRowChangeEventHandler
        
        Public Event istRegionRowChanging As istRegionRowChangeEventHandler
        
        Public Event istRegionRowChanged As istRegionRowChangeEventHandler
        
        Public Overloads Sub AddistRegionRow(ByVal row As istRegionRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istRegionDataTable = CType(MyBase.Clone,istRegionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istRegionDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistRegionRow() As istRegionRow
            Return CType(Me.NewRow,istRegionRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istRegionRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istRegionRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istRegionRowChangedEvent) Is Nothing) Then
                RaiseEvent istRegionRowChanged(Me, New istRegionRowChangeEvent(CType(e.Row,istRegionRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istRegionRowChangingEvent) Is Nothing) Then
                RaiseEvent istRegionRowChanging(Me, New istRegionRowChangeEvent(CType(e.Row,istRegionRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istRegionRowDeletedEvent) Is Nothing) Then
                RaiseEvent istRegionRowDeleted(Me, New istRegionRowChangeEvent(CType(e.Row,istRegionRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istRegionRowDeletingEvent) Is Nothing) Then
                RaiseEvent istRegionRowDeleting(Me, New istRegionRowChangeEvent(CType(e.Row,istRegionRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistRegionRow(ByVal row As istRegionRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istRegionRow
        Inherits Global.System.Data.DataRow
        
        Private tableistRegion As istRegionDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistRegion = CType(Me.Table,istRegionDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istRegionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istRegionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istRegionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istRegionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationStatusDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istReservationStatus")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istReservationStatusRow
            Get
                Return CType(Me.Rows(index),istReservationStatusRow)
            End Get
        End Property
        
        Public Event istReservationStatusRowDeleting As istReservationStatusRowChangeEventHandler
        
        Public Event istReservationStatusRowDeleted As istReservationStatusRowChangeEventHandler
        
        Public Event istReservationStatusRowChanging As istReservationStatusRowChangeEventHandler
        
        Public Event istReservationStatusRowChanged As istReservationStatusRowChangeEventHandler
        
        Public Overloads Sub AddistReservationStatusRow(ByVal row As istReservationStatusRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istReservationStatusDataTable = CType(MyBase.Clone,istReservationStatusDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istReservationStatusDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistReservationStatusRow() As istReservationStatusRow
            Return CType(Me.NewRow,istReservationStatusRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istReservationStatusRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istReservationStatusRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istReservationStatusRowChangedEvent) Is Nothing) Then
                RaiseEvent istReservationStatusRowChanged(Me, New istReservationStatusRowChangeEvent(CType(e.Row,istReservationStatusRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istReservationStatusRowChangingEvent) Is Nothing) Then
                RaiseEvent istReservationStatusRowChanging(Me, New istReservationStatusRowChangeEvent(CType(e.Row,istReservationStatusRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istReservationStatusRowDeletedEvent) Is Nothing) Then
                RaiseEvent istReservationStatusRowDeleted(Me, New istReservationStatusRowChangeEvent(CType(e.Row,istReservationStatusRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istReservationStatusRowDeletingEvent) Is Nothing) Then
                RaiseEvent istReservationStatusRowDeleting(Me, New istReservationStatusRowChangeEvent(CType(e.Row,istReservationStatusRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistReservationStatusRow(ByVal row As istReservationStatusRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationStatusRow
        Inherits Global.System.Data.DataRow
        
        Private tableistReservationStatus As istReservationStatusDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistReservationStatus = CType(Me.Table,istReservationStatusDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationStatusRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istReservationStatusRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istReservationStatusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istReservationStatusRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCurrencyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istCurrency")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istCurrencyRow
            Get
                Return CType(Me.Rows(index),istCurrencyRow)
            End Get
        End Property
        
        Public Event istCurrencyRowDeleting As istCurrencyRowChangeEventHandler
        
        Public Event istCurrencyRowDeleted As istCurrencyRowChangeEventHandler
        
        Public Event istCurrencyRowChanging As istCurrencyRowChangeEventHandler
        
        Public Event istCurrencyRowChanged As istCurrencyRowChangeEventHandler
        
        Public Overloads Sub AddistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCurrencyDataTable = CType(MyBase.Clone,istCurrencyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCurrencyDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistCurrencyRow() As istCurrencyRow
            Return CType(Me.NewRow,istCurrencyRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCurrencyRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCurrencyRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istCurrencyRowChangedEvent) Is Nothing) Then
                RaiseEvent istCurrencyRowChanged(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istCurrencyRowChangingEvent) Is Nothing) Then
                RaiseEvent istCurrencyRowChanging(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istCurrencyRowDeletedEvent) Is Nothing) Then
                RaiseEvent istCurrencyRowDeleted(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istCurrencyRowDeletingEvent) Is Nothing) Then
                RaiseEvent istCurrencyRowDeleting(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCurrencyRow
        Inherits Global.System.Data.DataRow
        
        Private tableistCurrency As istCurrencyDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCurrency = CType(Me.Table,istCurrencyDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCurrencyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istCurrencyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istCurrencyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istCurrencyRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istOfficeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istOffice")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istOfficeRow
            Get
                Return CType(Me.Rows(index),istOfficeRow)
            End Get
        End Property
        
        Public Event istOfficeRowDeleting As istOfficeRowChangeEventHandler
        
        Public Event istOfficeRowDeleted As istOfficeRowChangeEventHandler
        
        Public Event istOfficeRowChanging As istOfficeRowChangeEventHandler
        
        Public Event istOfficeRowChanged As istOfficeRowChangeEventHandler
        
        Public Overloads Sub AddistOfficeRow(ByVal row As istOfficeRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istOfficeDataTable = CType(MyBase.Clone,istOfficeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istOfficeDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistOfficeRow() As istOfficeRow
            Return CType(Me.NewRow,istOfficeRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istOfficeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istOfficeRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istOfficeRowChangedEvent) Is Nothing) Then
                RaiseEvent istOfficeRowChanged(Me, New istOfficeRowChangeEvent(CType(e.Row,istOfficeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istOfficeRowChangingEvent) Is Nothing) Then
                RaiseEvent istOfficeRowChanging(Me, New istOfficeRowChangeEvent(CType(e.Row,istOfficeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istOfficeRowDeletedEvent) Is Nothing) Then
                RaiseEvent istOfficeRowDeleted(Me, New istOfficeRowChangeEvent(CType(e.Row,istOfficeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istOfficeRowDeletingEvent) Is Nothing) Then
                RaiseEvent istOfficeRowDeleting(Me, New istOfficeRowChangeEvent(CType(e.Row,istOfficeRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistOfficeRow(ByVal row As istOfficeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istOfficeRow
        Inherits Global.System.Data.DataRow
        
        Private tableistOffice As istOfficeDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistOffice = CType(Me.Table,istOfficeDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istOfficeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istOfficeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istOfficeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istOfficeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istUserDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istUser")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istUserRow
            Get
                Return CType(Me.Rows(index),istUserRow)
            End Get
        End Property
        
        Public Event istUserRowDeleting As istUserRowChangeEventHandler
        
        Public Event istUserRowDeleted As istUserRowChangeEventHandler
        
        Public Event istUserRowChanging As istUserRowChangeEventHandler
        
        Public Event istUserRowChanged As istUserRowChangeEventHandler
        
        Public Overloads Sub AddistUserRow(ByVal row As istUserRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istUserDataTable = CType(MyBase.Clone,istUserDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istUserDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistUserRow() As istUserRow
            Return CType(Me.NewRow,istUserRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istUserRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istUserRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istUserRowChangedEvent) Is Nothing) Then
                RaiseEvent istUserRowChanged(Me, New istUserRowChangeEvent(CType(e.Row,istUserRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istUserRowChangingEvent) Is Nothing) Then
                RaiseEvent istUserRowChanging(Me, New istUserRowChangeEvent(CType(e.Row,istUserRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istUserRowDeletedEvent) Is Nothing) Then
                RaiseEvent istUserRowDeleted(Me, New istUserRowChangeEvent(CType(e.Row,istUserRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istUserRowDeletingEvent) Is Nothing) Then
                RaiseEvent istUserRowDeleting(Me, New istUserRowChangeEvent(CType(e.Row,istUserRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistUserRow(ByVal row As istUserRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istUserRow
        Inherits Global.System.Data.DataRow
        
        Private tableistUser As istUserDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistUser = CType(Me.Table,istUserDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istUserRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istUserRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istUserRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istUserRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationPassengerDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istReservationPassenger")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istReservationPassengerRow
            Get
                Return CType(Me.Rows(index),istReservationPassengerRow)
            End Get
        End Property
        
        Public Event istReservationPassengerRowDeleting As istReservationPassengerRowChangeEventHandler
        
        Public Event istReservationPassengerRowDeleted As istReservationPassengerRowChangeEventHandler
        
        Public Event istReservationPassengerRowChanging As istReservationPassengerRowChangeEventHandler
        
        Public Event istReservationPassengerRowChanged As istReservationPassengerRowChangeEventHandler
        
        Public Overloads Sub AddistReservationPassengerRow(ByVal row As istReservationPassengerRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istReservationPassengerDataTable = CType(MyBase.Clone,istReservationPassengerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istReservationPassengerDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("respass_UniId", GetType(Integer))
            MyBase.Columns.Add("respass_SysActive", GetType(Boolean))
            MyBase.Columns.Add("respass_pass_TechId", GetType(Integer))
            MyBase.Columns.Add("respass_res_TechId", GetType(Integer))
            MyBase.Columns.Add("respass_Name", GetType(String))
            MyBase.Columns.Add("respass_DateOfBirth", GetType(Date))
            MyBase.Columns.Add("respass_Child", GetType(Boolean))
            MyBase.Columns.Add("respass_Main", GetType(Boolean))
            MyBase.Columns.Add("respass_mister_UniId", GetType(Integer))
            MyBase.Columns.Add("respass_accom_UniId", GetType(Integer))
            MyBase.Columns.Add("respass_insdet_UniId", GetType(Integer))
            MyBase.Columns.Add("ins_UniId", GetType(Integer))
            With MyBase.Columns("respass_UniId")
                .AutoIncrement = True
                .AutoIncrementSeed = -1
                .AutoIncrementStep = -1
            End With
            MyBase.Columns("respass_SysActive").DefaultValue = True
            MyBase.Columns("respass_Child").DefaultValue = False
            MyBase.Columns("respass_Main").DefaultValue = False
        End Sub
        
        Public Function NewistReservationPassengerRow() As istReservationPassengerRow
            Return CType(Me.NewRow,istReservationPassengerRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istReservationPassengerRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istReservationPassengerRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istReservationPassengerRowChangedEvent) Is Nothing) Then
                RaiseEvent istReservationPassengerRowChanged(Me, New istReservationPassengerRowChangeEvent(CType(e.Row,istReservationPassengerRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istReservationPassengerRowChangingEvent) Is Nothing) Then
                RaiseEvent istReservationPassengerRowChanging(Me, New istReservationPassengerRowChangeEvent(CType(e.Row,istReservationPassengerRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istReservationPassengerRowDeletedEvent) Is Nothing) Then
                RaiseEvent istReservationPassengerRowDeleted(Me, New istReservationPassengerRowChangeEvent(CType(e.Row,istReservationPassengerRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istReservationPassengerRowDeletingEvent) Is Nothing) Then
                RaiseEvent istReservationPassengerRowDeleting(Me, New istReservationPassengerRowChangeEvent(CType(e.Row,istReservationPassengerRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistReservationPassengerRow(ByVal row As istReservationPassengerRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationPassengerRow
        Inherits Global.System.Data.DataRow
        
        Private tableistReservationPassenger As istReservationPassengerDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistReservationPassenger = CType(Me.Table,istReservationPassengerDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationPassengerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istReservationPassengerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istReservationPassengerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istReservationPassengerRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istProgramDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnprog_TurnHandler As Global.System.Data.DataColumn
        
        Private columnprog_AllowMoreTurn As Global.System.Data.DataColumn
        
        Private columnprog_UniId As Global.System.Data.DataColumn
        
        Private columnprog_UniId_TO As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istProgram")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property prog_TurnHandlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_TurnHandler
            End Get
        End Property
        
        Friend ReadOnly Property prog_AllowMoreTurnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_AllowMoreTurn
            End Get
        End Property
        
        Friend ReadOnly Property prog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_UniId
            End Get
        End Property
        
        Friend ReadOnly Property prog_UniId_TOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_UniId_TO
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istProgramRow
            Get
                Return CType(Me.Rows(index),istProgramRow)
            End Get
        End Property
        
        Public Event istProgramRowDeleting As istProgramRowChangeEventHandler
        
        Public Event istProgramRowDeleted As istProgramRowChangeEventHandler
        
        Public Event istProgramRowChanging As istProgramRowChangeEventHandler
        
        Public Event istProgramRowChanged As istProgramRowChangeEventHandler
        
        Public Overloads Sub AddistProgramRow(ByVal row As istProgramRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istProgramDataTable = CType(MyBase.Clone,istProgramDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istProgramDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnprog_TurnHandler = MyBase.Columns("prog_TurnHandler")
            Me.columnprog_AllowMoreTurn = MyBase.Columns("prog_AllowMoreTurn")
            Me.columnprog_UniId = MyBase.Columns("prog_UniId")
            Me.columnprog_UniId_TO = MyBase.Columns("prog_UniId_TO")
        End Sub
        
        Private Sub InitClass()
            Me.columnprog_TurnHandler = New Global.System.Data.DataColumn("prog_TurnHandler", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_TurnHandler)
            Me.columnprog_AllowMoreTurn = New Global.System.Data.DataColumn("prog_AllowMoreTurn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_AllowMoreTurn)
            Me.columnprog_UniId = New Global.System.Data.DataColumn("prog_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_UniId)
            Me.columnprog_UniId_TO = New Global.System.Data.DataColumn("prog_UniId_TO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_UniId_TO)
        End Sub
        
        Public Function NewistProgramRow() As istProgramRow
            Return CType(Me.NewRow,istProgramRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istProgramRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istProgramRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istProgramRowChangedEvent) Is Nothing) Then
                RaiseEvent istProgramRowChanged(Me, New istProgramRowChangeEvent(CType(e.Row,istProgramRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istProgramRowChangingEvent) Is Nothing) Then
                RaiseEvent istProgramRowChanging(Me, New istProgramRowChangeEvent(CType(e.Row,istProgramRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istProgramRowDeletedEvent) Is Nothing) Then
                RaiseEvent istProgramRowDeleted(Me, New istProgramRowChangeEvent(CType(e.Row,istProgramRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istProgramRowDeletingEvent) Is Nothing) Then
                RaiseEvent istProgramRowDeleting(Me, New istProgramRowChangeEvent(CType(e.Row,istProgramRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistProgramRow(ByVal row As istProgramRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istProgramRow
        Inherits Global.System.Data.DataRow
        
        Private tableistProgram As istProgramDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistProgram = CType(Me.Table,istProgramDataTable)
        End Sub
        
        Public Property prog_TurnHandler() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgram.prog_TurnHandlerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgram.prog_TurnHandlerColumn) = value
            End Set
        End Property
        
        Public Property prog_AllowMoreTurn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgram.prog_AllowMoreTurnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgram.prog_AllowMoreTurnColumn) = value
            End Set
        End Property
        
        Public Property prog_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgram.prog_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgram.prog_UniIdColumn) = value
            End Set
        End Property
        
        Public Property prog_UniId_TO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgram.prog_UniId_TOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgram.prog_UniId_TOColumn) = value
            End Set
        End Property
        
        Public Function Isprog_TurnHandlerNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_TurnHandlerColumn)
        End Function
        
        Public Sub Setprog_TurnHandlerNull()
            Me(Me.tableistProgram.prog_TurnHandlerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_AllowMoreTurnNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_AllowMoreTurnColumn)
        End Function
        
        Public Sub Setprog_AllowMoreTurnNull()
            Me(Me.tableistProgram.prog_AllowMoreTurnColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_UniIdColumn)
        End Function
        
        Public Sub Setprog_UniIdNull()
            Me(Me.tableistProgram.prog_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_UniId_TONull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_UniId_TOColumn)
        End Function
        
        Public Sub Setprog_UniId_TONull()
            Me(Me.tableistProgram.prog_UniId_TOColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istProgramRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istProgramRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istProgramRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istProgramRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istPassengerServiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istPassengerService")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istPassengerServiceRow
            Get
                Return CType(Me.Rows(index),istPassengerServiceRow)
            End Get
        End Property
        
        Public Event istPassengerServiceRowDeleting As istPassengerServiceRowChangeEventHandler
        
        Public Event istPassengerServiceRowDeleted As istPassengerServiceRowChangeEventHandler
        
        Public Event istPassengerServiceRowChanging As istPassengerServiceRowChangeEventHandler
        
        Public Event istPassengerServiceRowChanged As istPassengerServiceRowChangeEventHandler
        
        Public Overloads Sub AddistPassengerServiceRow(ByVal row As istPassengerServiceRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istPassengerServiceDataTable = CType(MyBase.Clone,istPassengerServiceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istPassengerServiceDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistPassengerServiceRow() As istPassengerServiceRow
            Return CType(Me.NewRow,istPassengerServiceRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istPassengerServiceRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istPassengerServiceRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istPassengerServiceRowChangedEvent) Is Nothing) Then
                RaiseEvent istPassengerServiceRowChanged(Me, New istPassengerServiceRowChangeEvent(CType(e.Row,istPassengerServiceRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istPassengerServiceRowChangingEvent) Is Nothing) Then
                RaiseEvent istPassengerServiceRowChanging(Me, New istPassengerServiceRowChangeEvent(CType(e.Row,istPassengerServiceRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istPassengerServiceRowDeletedEvent) Is Nothing) Then
                RaiseEvent istPassengerServiceRowDeleted(Me, New istPassengerServiceRowChangeEvent(CType(e.Row,istPassengerServiceRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istPassengerServiceRowDeletingEvent) Is Nothing) Then
                RaiseEvent istPassengerServiceRowDeleting(Me, New istPassengerServiceRowChangeEvent(CType(e.Row,istPassengerServiceRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistPassengerServiceRow(ByVal row As istPassengerServiceRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istPassengerServiceRow
        Inherits Global.System.Data.DataRow
        
        Private tableistPassengerService As istPassengerServiceDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistPassengerService = CType(Me.Table,istPassengerServiceDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istPassengerServiceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istPassengerServiceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istPassengerServiceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istPassengerServiceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istClientAgentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istClientAgent")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istClientAgentRow
            Get
                Return CType(Me.Rows(index),istClientAgentRow)
            End Get
        End Property
        
        Public Event istClientAgentRowDeleting As istClientAgentRowChangeEventHandler
        
        Public Event istClientAgentRowDeleted As istClientAgentRowChangeEventHandler
        
        Public Event istClientAgentRowChanging As istClientAgentRowChangeEventHandler
        
        Public Event istClientAgentRowChanged As istClientAgentRowChangeEventHandler
        
        Public Overloads Sub AddistClientAgentRow(ByVal row As istClientAgentRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istClientAgentDataTable = CType(MyBase.Clone,istClientAgentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istClientAgentDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistClientAgentRow() As istClientAgentRow
            Return CType(Me.NewRow,istClientAgentRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istClientAgentRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istClientAgentRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istClientAgentRowChangedEvent) Is Nothing) Then
                RaiseEvent istClientAgentRowChanged(Me, New istClientAgentRowChangeEvent(CType(e.Row,istClientAgentRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istClientAgentRowChangingEvent) Is Nothing) Then
                RaiseEvent istClientAgentRowChanging(Me, New istClientAgentRowChangeEvent(CType(e.Row,istClientAgentRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istClientAgentRowDeletedEvent) Is Nothing) Then
                RaiseEvent istClientAgentRowDeleted(Me, New istClientAgentRowChangeEvent(CType(e.Row,istClientAgentRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istClientAgentRowDeletingEvent) Is Nothing) Then
                RaiseEvent istClientAgentRowDeleting(Me, New istClientAgentRowChangeEvent(CType(e.Row,istClientAgentRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistClientAgentRow(ByVal row As istClientAgentRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istClientAgentRow
        Inherits Global.System.Data.DataRow
        
        Private tableistClientAgent As istClientAgentDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistClientAgent = CType(Me.Table,istClientAgentDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istClientAgentRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istClientAgentRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istClientAgentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istClientAgentRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class CashReceiptDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("CashReceipt")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As CashReceiptRow
            Get
                Return CType(Me.Rows(index),CashReceiptRow)
            End Get
        End Property
        
        Public Event CashReceiptRowDeleting As CashReceiptRowChangeEventHandler
        
        Public Event CashReceiptRowDeleted As CashReceiptRowChangeEventHandler
        
        Public Event CashReceiptRowChanging As CashReceiptRowChangeEventHandler
        
        Public Event CashReceiptRowChanged As CashReceiptRowChangeEventHandler
        
        Public Overloads Sub AddCashReceiptRow(ByVal row As CashReceiptRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CashReceiptDataTable = CType(MyBase.Clone,CashReceiptDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CashReceiptDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewCashReceiptRow() As CashReceiptRow
            Return CType(Me.NewRow,CashReceiptRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CashReceiptRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CashReceiptRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CashReceiptRowChangedEvent) Is Nothing) Then
                RaiseEvent CashReceiptRowChanged(Me, New CashReceiptRowChangeEvent(CType(e.Row,CashReceiptRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CashReceiptRowChangingEvent) Is Nothing) Then
                RaiseEvent CashReceiptRowChanging(Me, New CashReceiptRowChangeEvent(CType(e.Row,CashReceiptRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CashReceiptRowDeletedEvent) Is Nothing) Then
                RaiseEvent CashReceiptRowDeleted(Me, New CashReceiptRowChangeEvent(CType(e.Row,CashReceiptRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CashReceiptRowDeletingEvent) Is Nothing) Then
                RaiseEvent CashReceiptRowDeleting(Me, New CashReceiptRowChangeEvent(CType(e.Row,CashReceiptRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveCashReceiptRow(ByVal row As CashReceiptRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class CashReceiptRow
        Inherits Global.System.Data.DataRow
        
        Private tableCashReceipt As CashReceiptDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCashReceipt = CType(Me.Table,CashReceiptDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class CashReceiptRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CashReceiptRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As CashReceiptRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As CashReceiptRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istLanguageDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istLanguage")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istLanguageRow
            Get
                Return CType(Me.Rows(index),istLanguageRow)
            End Get
        End Property
        
        Public Event istLanguageRowDeleting As istLanguageRowChangeEventHandler
        
        Public Event istLanguageRowDeleted As istLanguageRowChangeEventHandler
        
        Public Event istLanguageRowChanging As istLanguageRowChangeEventHandler
        
        Public Event istLanguageRowChanged As istLanguageRowChangeEventHandler
        
        Public Overloads Sub AddistLanguageRow(ByVal row As istLanguageRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istLanguageDataTable = CType(MyBase.Clone,istLanguageDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istLanguageDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistLanguageRow() As istLanguageRow
            Return CType(Me.NewRow,istLanguageRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istLanguageRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istLanguageRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istLanguageRowChangedEvent) Is Nothing) Then
                RaiseEvent istLanguageRowChanged(Me, New istLanguageRowChangeEvent(CType(e.Row,istLanguageRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istLanguageRowChangingEvent) Is Nothing) Then
                RaiseEvent istLanguageRowChanging(Me, New istLanguageRowChangeEvent(CType(e.Row,istLanguageRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istLanguageRowDeletedEvent) Is Nothing) Then
                RaiseEvent istLanguageRowDeleted(Me, New istLanguageRowChangeEvent(CType(e.Row,istLanguageRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istLanguageRowDeletingEvent) Is Nothing) Then
                RaiseEvent istLanguageRowDeleting(Me, New istLanguageRowChangeEvent(CType(e.Row,istLanguageRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistLanguageRow(ByVal row As istLanguageRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istLanguageRow
        Inherits Global.System.Data.DataRow
        
        Private tableistLanguage As istLanguageDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistLanguage = CType(Me.Table,istLanguageDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istLanguageRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istLanguageRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istLanguageRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istLanguageRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istClientSupplierDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istClientSupplier")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istClientSupplierRow
            Get
                Return CType(Me.Rows(index),istClientSupplierRow)
            End Get
        End Property
        
        Public Event istClientSupplierRowDeleting As istClientSupplierRowChangeEventHandler
        
        Public Event istClientSupplierRowDeleted As istClientSupplierRowChangeEventHandler
        
        Public Event istClientSupplierRowChanging As istClientSupplierRowChangeEventHandler
        
        Public Event istClientSupplierRowChanged As istClientSupplierRowChangeEventHandler
        
        Public Overloads Sub AddistClientSupplierRow(ByVal row As istClientSupplierRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istClientSupplierDataTable = CType(MyBase.Clone,istClientSupplierDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istClientSupplierDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistClientSupplierRow() As istClientSupplierRow
            Return CType(Me.NewRow,istClientSupplierRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istClientSupplierRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istClientSupplierRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istClientSupplierRowChangedEvent) Is Nothing) Then
                RaiseEvent istClientSupplierRowChanged(Me, New istClientSupplierRowChangeEvent(CType(e.Row,istClientSupplierRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istClientSupplierRowChangingEvent) Is Nothing) Then
                RaiseEvent istClientSupplierRowChanging(Me, New istClientSupplierRowChangeEvent(CType(e.Row,istClientSupplierRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istClientSupplierRowDeletedEvent) Is Nothing) Then
                RaiseEvent istClientSupplierRowDeleted(Me, New istClientSupplierRowChangeEvent(CType(e.Row,istClientSupplierRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istClientSupplierRowDeletingEvent) Is Nothing) Then
                RaiseEvent istClientSupplierRowDeleting(Me, New istClientSupplierRowChangeEvent(CType(e.Row,istClientSupplierRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistClientSupplierRow(ByVal row As istClientSupplierRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istClientSupplierRow
        Inherits Global.System.Data.DataRow
        
        Private tableistClientSupplier As istClientSupplierDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistClientSupplier = CType(Me.Table,istClientSupplierDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istClientSupplierRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istClientSupplierRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istClientSupplierRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istClientSupplierRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTravelConditionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istTravelCondition")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTravelConditionRow
            Get
                Return CType(Me.Rows(index),istTravelConditionRow)
            End Get
        End Property
        
        Public Event istTravelConditionRowDeleting As istTravelConditionRowChangeEventHandler
        
        Public Event istTravelConditionRowDeleted As istTravelConditionRowChangeEventHandler
        
        Public Event istTravelConditionRowChanging As istTravelConditionRowChangeEventHandler
        
        Public Event istTravelConditionRowChanged As istTravelConditionRowChangeEventHandler
        
        Public Overloads Sub AddistTravelConditionRow(ByVal row As istTravelConditionRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTravelConditionDataTable = CType(MyBase.Clone,istTravelConditionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTravelConditionDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistTravelConditionRow() As istTravelConditionRow
            Return CType(Me.NewRow,istTravelConditionRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTravelConditionRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTravelConditionRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istTravelConditionRowChangedEvent) Is Nothing) Then
                RaiseEvent istTravelConditionRowChanged(Me, New istTravelConditionRowChangeEvent(CType(e.Row,istTravelConditionRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istTravelConditionRowChangingEvent) Is Nothing) Then
                RaiseEvent istTravelConditionRowChanging(Me, New istTravelConditionRowChangeEvent(CType(e.Row,istTravelConditionRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istTravelConditionRowDeletedEvent) Is Nothing) Then
                RaiseEvent istTravelConditionRowDeleted(Me, New istTravelConditionRowChangeEvent(CType(e.Row,istTravelConditionRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istTravelConditionRowDeletingEvent) Is Nothing) Then
                RaiseEvent istTravelConditionRowDeleting(Me, New istTravelConditionRowChangeEvent(CType(e.Row,istTravelConditionRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistTravelConditionRow(ByVal row As istTravelConditionRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTravelConditionRow
        Inherits Global.System.Data.DataRow
        
        Private tableistTravelCondition As istTravelConditionDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTravelCondition = CType(Me.Table,istTravelConditionDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTravelConditionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istTravelConditionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istTravelConditionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istTravelConditionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class FinanceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("Finance")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As FinanceRow
            Get
                Return CType(Me.Rows(index),FinanceRow)
            End Get
        End Property
        
        Public Event FinanceRowDeleting As FinanceRowChangeEventHandler
        
        Public Event FinanceRowDeleted As FinanceRowChangeEventHandler
        
        Public Event FinanceRowChanging As FinanceRowChangeEventHandler
        
        Public Event FinanceRowChanged As FinanceRowChangeEventHandler
        
        Public Overloads Sub AddFinanceRow(ByVal row As FinanceRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FinanceDataTable = CType(MyBase.Clone,FinanceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FinanceDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewFinanceRow() As FinanceRow
            Return CType(Me.NewRow,FinanceRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FinanceRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FinanceRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FinanceRowChangedEvent) Is Nothing) Then
                RaiseEvent FinanceRowChanged(Me, New FinanceRowChangeEvent(CType(e.Row,FinanceRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FinanceRowChangingEvent) Is Nothing) Then
                RaiseEvent FinanceRowChanging(Me, New FinanceRowChangeEvent(CType(e.Row,FinanceRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FinanceRowDeletedEvent) Is Nothing) Then
                RaiseEvent FinanceRowDeleted(Me, New FinanceRowChangeEvent(CType(e.Row,FinanceRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FinanceRowDeletingEvent) Is Nothing) Then
                RaiseEvent FinanceRowDeleting(Me, New FinanceRowChangeEvent(CType(e.Row,FinanceRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveFinanceRow(ByVal row As FinanceRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class FinanceRow
        Inherits Global.System.Data.DataRow
        
        Private tableFinance As FinanceDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFinance = CType(Me.Table,FinanceDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class FinanceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FinanceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As FinanceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As FinanceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istOrganizationStatusDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istOrganizationStatus")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istOrganizationStatusRow
            Get
                Return CType(Me.Rows(index),istOrganizationStatusRow)
            End Get
        End Property
        
        Public Event istOrganizationStatusRowDeleting As istOrganizationStatusRowChangeEventHandler
        
        Public Event istOrganizationStatusRowDeleted As istOrganizationStatusRowChangeEventHandler
        
        Public Event istOrganizationStatusRowChanging As istOrganizationStatusRowChangeEventHandler
        
        Public Event istOrganizationStatusRowChanged As istOrganizationStatusRowChangeEventHandler
        
        Public Overloads Sub AddistOrganizationStatusRow(ByVal row As istOrganizationStatusRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istOrganizationStatusDataTable = CType(MyBase.Clone,istOrganizationStatusDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istOrganizationStatusDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistOrganizationStatusRow() As istOrganizationStatusRow
            Return CType(Me.NewRow,istOrganizationStatusRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istOrganizationStatusRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istOrganizationStatusRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istOrganizationStatusRowChangedEvent) Is Nothing) Then
                RaiseEvent istOrganizationStatusRowChanged(Me, New istOrganizationStatusRowChangeEvent(CType(e.Row,istOrganizationStatusRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istOrganizationStatusRowChangingEvent) Is Nothing) Then
                RaiseEvent istOrganizationStatusRowChanging(Me, New istOrganizationStatusRowChangeEvent(CType(e.Row,istOrganizationStatusRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istOrganizationStatusRowDeletedEvent) Is Nothing) Then
                RaiseEvent istOrganizationStatusRowDeleted(Me, New istOrganizationStatusRowChangeEvent(CType(e.Row,istOrganizationStatusRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istOrganizationStatusRowDeletingEvent) Is Nothing) Then
                RaiseEvent istOrganizationStatusRowDeleting(Me, New istOrganizationStatusRowChangeEvent(CType(e.Row,istOrganizationStatusRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistOrganizationStatusRow(ByVal row As istOrganizationStatusRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istOrganizationStatusRow
        Inherits Global.System.Data.DataRow
        
        Private tableistOrganizationStatus As istOrganizationStatusDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistOrganizationStatus = CType(Me.Table,istOrganizationStatusDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istOrganizationStatusRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istOrganizationStatusRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istOrganizationStatusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istOrganizationStatusRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        Partial Public Class istReservationDetailContDataTable
        Private columnresdetcont_UniId As Global.System.Data.DataColumn
        Private columnresdetcont_SysActive As Global.System.Data.DataColumn
        Private columnresdetcont_resdet_UniId As Global.System.Data.DataColumn
        Private columnresdetcont_transcont_UniId As Global.System.Data.DataColumn
        Private columnresdetcont_transstage_UniId As Global.System.Data.DataColumn
        Private columnresdetcont_HeadCount As Global.System.Data.DataColumn
        Private columnresdetcont_accomcont_UniId As Global.System.Data.DataColumn
        Private columnresdetcont_Amount As Global.System.Data.DataColumn
        Private columnresdetcont_Status As Global.System.Data.DataColumn
        Private columnresdet_res_TechId As Global.System.Data.DataColumn
        Private columnresdetcont_headcont_UniId As Global.System.Data.DataColumn
        Private columnresdetcont_Request As Global.System.Data.DataColumn
        Private columnresdetcont_Requested As Global.System.Data.DataColumn
        Private columnaccomcont_Date As Global.System.Data.DataColumn
        Private columnaccomcont_Deleted As Global.System.Data.DataColumn
        Private columnaccomroomtype_accom_UniId As Global.System.Data.DataColumn
        Private columntranscont_DateTimeFrom As Global.System.Data.DataColumn
        Private columntranscont_DateTimeTo As Global.System.Data.DataColumn
        Private columncity_Name_StageDeparture As Global.System.Data.DataColumn
        Private columncity_Name_StageArrival As Global.System.Data.DataColumn
        Private columntransline_Number As Global.System.Data.DataColumn
        Private columnheadcount_Name As Global.System.Data.DataColumn
        Private columnaccomroomtype_UniId As Global.System.Data.DataColumn
        Private columnresdetcont_Deleted As Global.System.Data.DataColumn
        Friend Sub New()
            MyBase.New("istReservationDetailCont")
            Me.InitClass
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Friend ReadOnly Property resdetcont_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_UniId
            End Get
        End Property
        Friend ReadOnly Property resdetcont_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_SysActive
            End Get
        End Property
        Friend ReadOnly Property resdetcont_resdet_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_resdet_UniId
            End Get
        End Property
        Friend ReadOnly Property resdetcont_transcont_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_transcont_UniId
            End Get
        End Property
        Friend ReadOnly Property resdetcont_transstage_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_transstage_UniId
            End Get
        End Property
        Friend ReadOnly Property resdetcont_HeadCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_HeadCount
            End Get
        End Property
        Friend ReadOnly Property resdetcont_accomcont_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_accomcont_UniId
            End Get
        End Property
        Friend ReadOnly Property resdetcont_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_Amount
            End Get
        End Property
        Friend ReadOnly Property resdetcont_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_Status
            End Get
        End Property
        Friend ReadOnly Property resdet_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_res_TechId
            End Get
        End Property
        Friend ReadOnly Property resdetcont_headcont_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_headcont_UniId
            End Get
        End Property
        Friend ReadOnly Property resdetcont_RequestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_Request
            End Get
        End Property
        Friend ReadOnly Property resdetcont_RequestedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_Requested
            End Get
        End Property
        Friend ReadOnly Property accomcont_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_Date
            End Get
        End Property
        Friend ReadOnly Property accomcont_DeletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_Deleted
            End Get
        End Property
        Friend ReadOnly Property accomroomtype_accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_accom_UniId
            End Get
        End Property
        Friend ReadOnly Property transcont_DateTimeFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranscont_DateTimeFrom
            End Get
        End Property
        Friend ReadOnly Property transcont_DateTimeToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranscont_DateTimeTo
            End Get
        End Property
        Friend ReadOnly Property city_Name_StageDepartureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_Name_StageDeparture
            End Get
        End Property
        Friend ReadOnly Property city_Name_StageArrivalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_Name_StageArrival
            End Get
        End Property
        Friend ReadOnly Property transline_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_Number
            End Get
        End Property
        Friend ReadOnly Property headcount_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheadcount_Name
            End Get
        End Property
        Friend ReadOnly Property accomroomtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_UniId
            End Get
        End Property
        Friend ReadOnly Property resdetcont_DeletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_Deleted
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As istReservationDetailContRow
            Get
                Return CType(Me.Rows(index),istReservationDetailContRow)
            End Get
        End Property
        Public Event istReservationDetailContRowDeleting As istReservationDetailContRowChangeEventHandler
        Public Event istReservationDetailContRowDeleted As istReservationDetailContRowChangeEventHandler
        Public Event istReservationDetailContRowChanging As istReservationDetailContRowChangeEventHandler
        Public Event istReservationDetailContRowChanged As istReservationDetailContRowChangeEventHandler
        Public Overloads Sub AddistReservationDetailContRow(ByVal row As istReservationDetailContRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByresdetcont_UniId(ByVal resdetcont_UniId As Integer) As istReservationDetailContRow
            Return CType(Me.Rows.Find(New Object() {resdetcont_UniId}),istReservationDetailContRow)
        End Function
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istReservationDetailContDataTable = CType(MyBase.Clone,istReservationDetailContDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istReservationDetailContDataTable
        End Function
        Friend Sub InitVars()
            Me.columnresdetcont_UniId = MyBase.Columns("resdetcont_UniId")
            Me.columnresdetcont_SysActive = MyBase.Columns("resdetcont_SysActive")
            Me.columnresdetcont_resdet_UniId = MyBase.Columns("resdetcont_resdet_UniId")
            Me.columnresdetcont_transcont_UniId = MyBase.Columns("resdetcont_transcont_UniId")
            Me.columnresdetcont_transstage_UniId = MyBase.Columns("resdetcont_transstage_UniId")
            Me.columnresdetcont_HeadCount = MyBase.Columns("resdetcont_HeadCount")
            Me.columnresdetcont_accomcont_UniId = MyBase.Columns("resdetcont_accomcont_UniId")
            Me.columnresdetcont_Amount = MyBase.Columns("resdetcont_Amount")
            Me.columnresdetcont_Status = MyBase.Columns("resdetcont_Status")
            Me.columnresdet_res_TechId = MyBase.Columns("resdet_res_TechId")
            Me.columnresdetcont_headcont_UniId = MyBase.Columns("resdetcont_headcont_UniId")
            Me.columnresdetcont_Request = MyBase.Columns("resdetcont_Request")
            Me.columnresdetcont_Requested = MyBase.Columns("resdetcont_Requested")
            Me.columnaccomcont_Date = MyBase.Columns("accomcont_Date")
            Me.columnaccomcont_Deleted = MyBase.Columns("accomcont_Deleted")
            Me.columnaccomroomtype_accom_UniId = MyBase.Columns("accomroomtype_accom_UniId")
            Me.columntranscont_DateTimeFrom = MyBase.Columns("transcont_DateTimeFrom")
            Me.columntranscont_DateTimeTo = MyBase.Columns("transcont_DateTimeTo")
            Me.columncity_Name_StageDeparture = MyBase.Columns("city_Name_StageDeparture")
            Me.columncity_Name_StageArrival = MyBase.Columns("city_Name_StageArrival")
            Me.columntransline_Number = MyBase.Columns("transline_Number")
            Me.columnheadcount_Name = MyBase.Columns("headcount_Name")
            Me.columnaccomroomtype_UniId = MyBase.Columns("accomroomtype_UniId")
            Me.columnresdetcont_Deleted = MyBase.Columns("resdetcont_Deleted")
        End Sub
    End Class

    Partial Public Class istReservationDetailContRow
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationDetailContRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istReservationDetailContRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istReservationDetailContRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istReservationDetailContRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istMisterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istMister")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istMisterRow
            Get
                Return CType(Me.Rows(index),istMisterRow)
            End Get
        End Property
        
        Public Event istMisterRowDeleting As istMisterRowChangeEventHandler
        
        Public Event istMisterRowDeleted As istMisterRowChangeEventHandler
        
        Public Event istMisterRowChanging As istMisterRowChangeEventHandler
        
        Public Event istMisterRowChanged As istMisterRowChangeEventHandler
        
        Public Overloads Sub AddistMisterRow(ByVal row As istMisterRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istMisterDataTable = CType(MyBase.Clone,istMisterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istMisterDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistMisterRow() As istMisterRow
            Return CType(Me.NewRow,istMisterRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istMisterRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istMisterRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istMisterRowChangedEvent) Is Nothing) Then
                RaiseEvent istMisterRowChanged(Me, New istMisterRowChangeEvent(CType(e.Row,istMisterRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istMisterRowChangingEvent) Is Nothing) Then
                RaiseEvent istMisterRowChanging(Me, New istMisterRowChangeEvent(CType(e.Row,istMisterRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istMisterRowDeletedEvent) Is Nothing) Then
                RaiseEvent istMisterRowDeleted(Me, New istMisterRowChangeEvent(CType(e.Row,istMisterRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istMisterRowDeletingEvent) Is Nothing) Then
                RaiseEvent istMisterRowDeleting(Me, New istMisterRowChangeEvent(CType(e.Row,istMisterRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistMisterRow(ByVal row As istMisterRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istMisterRow
        Inherits Global.System.Data.DataRow
        
        Private tableistMister As istMisterDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistMister = CType(Me.Table,istMisterDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istMisterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istMisterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istMisterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istMisterRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        Partial Public Class istReservationDetailDataTable
        Private columnclient_TechIdSupplier As Global.System.Data.DataColumn
        Private columnclient_Name As Global.System.Data.DataColumn
        Private columnsupply_NameHun As Global.System.Data.DataColumn
        Private columnsupply_NameEng As Global.System.Data.DataColumn
        Private columnresdetcont_Amount As Global.System.Data.DataColumn
        Private columnroomtype_Name As Global.System.Data.DataColumn
        Private columnroomtype_ForeignName As Global.System.Data.DataColumn
        Private columntransgroup_Name As Global.System.Data.DataColumn
        Private columnunittype_Name As Global.System.Data.DataColumn
        Private columnunittype_Unit As Global.System.Data.DataColumn
        Private columnunittype_Person As Global.System.Data.DataColumn
        Private columnresturn_Name As Global.System.Data.DataColumn
        Private columnsupply_Name As Global.System.Data.DataColumn
        Private columnaccomroomtype_Bed As Global.System.Data.DataColumn
        Private columnaccomroomtype_ExtraBed As Global.System.Data.DataColumn
        Private columnservrule_UniId As Global.System.Data.DataColumn
        Private columnservrule_servruletype_UniId As Global.System.Data.DataColumn
        Private columnservrule_AdultNumber As Global.System.Data.DataColumn
        Private columnservrule_ChildNumber As Global.System.Data.DataColumn
        Private columnservrule_ChildCounter As Global.System.Data.DataColumn
        Private columnservrule_ExtraBed As Global.System.Data.DataColumn
        Private columnservrule_MainBed As Global.System.Data.DataColumn
        Private columnservrule_EachBedWithParent As Global.System.Data.DataColumn
        Private columnservrule_Other As Global.System.Data.DataColumn
        Private columnresdet_supplycurr_UniId As Global.System.Data.DataColumn
        Private columnrealserv_orig_TechId As Global.System.Data.DataColumn
        Private columnprogserv_Comment As Global.System.Data.DataColumn
        Private columnresdet_UniId As Global.System.Data.DataColumn
        Private columnresdet_SysActive As Global.System.Data.DataColumn
        Private columnresdet_res_TechId As Global.System.Data.DataColumn
        Private columnresdet_progserv_UniId As Global.System.Data.DataColumn
        Private columnresdet_accom_UniId As Global.System.Data.DataColumn
        Private columnresdet_transgroup_UniId As Global.System.Data.DataColumn
        Private columnresdet_client_TechId As Global.System.Data.DataColumn
        Private columnresdet_unittype_UniId As Global.System.Data.DataColumn
        Private columnresdet_realizeservice_TechId As Global.System.Data.DataColumn
        Private columnresdet_Name As Global.System.Data.DataColumn
        Private columnresdet_PriceGross As Global.System.Data.DataColumn
        Private columnresdet_Margin As Global.System.Data.DataColumn
        Private columnresdet_PriceVAT As Global.System.Data.DataColumn
        Private columnresdet_Brokerage As Global.System.Data.DataColumn
        Private columnresdet_Discount As Global.System.Data.DataColumn
        Private columnresdet_Person As Global.System.Data.DataColumn
        Private columnresdet_Amount As Global.System.Data.DataColumn
        Private columnresdet_PriceSum As Global.System.Data.DataColumn
        Private columnresdet_DateFrom As Global.System.Data.DataColumn
        Private columnresdet_DateTo As Global.System.Data.DataColumn
        Private columnresdet_UniId_DataSet As Global.System.Data.DataColumn
        Private columnresdet_DiscountPercent As Global.System.Data.DataColumn
        Private columnresdet_DiscountPercentBit As Global.System.Data.DataColumn
        Private columnresdet_BrokeragePercent As Global.System.Data.DataColumn
        Private columnresdet_BrokeragePercentBit As Global.System.Data.DataColumn
        Private columnresdet_SupplyPrice As Global.System.Data.DataColumn
        Private columnresdet_servprice_UniId As Global.System.Data.DataColumn
        Private columnresdet_ForeignName As Global.System.Data.DataColumn
        Private columnresdet_Invoiceable As Global.System.Data.DataColumn
        Private columnresdet_Insured As Global.System.Data.DataColumn
        Private columnresdet_Generated As Global.System.Data.DataColumn
        Private columnresdet_supply_UniId As Global.System.Data.DataColumn
        Private columnresdet_Room As Global.System.Data.DataColumn
        Private columnresdet_accomroomtype_UniId As Global.System.Data.DataColumn
        Private columnresdet_resturn_UniId As Global.System.Data.DataColumn
        Private columnaccom_Name As Global.System.Data.DataColumn
        Private columnaccom_Code As Global.System.Data.DataColumn
        Private columnaccom_PostCode As Global.System.Data.DataColumn
        Private columnaccom_Address As Global.System.Data.DataColumn
        Private columnaccom_Phone As Global.System.Data.DataColumn
        Private columnprogserv_Name As Global.System.Data.DataColumn
        Private columnprogserv_client_TechId As Global.System.Data.DataColumn
        Private columnprogserv_client_TechIdAccomodation As Global.System.Data.DataColumn
        Private columnprogserv_client_TechIdTransThere As Global.System.Data.DataColumn
        Private columnprogserv_client_TechIdTransBack As Global.System.Data.DataColumn
        Friend Sub New()
            MyBase.New("istReservationDetail")
            Me.InitClass
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Friend ReadOnly Property client_TechIdSupplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_TechIdSupplier
            End Get
        End Property
        Friend ReadOnly Property client_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Name
            End Get
        End Property
        Friend ReadOnly Property supply_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupply_NameHun
            End Get
        End Property
        Friend ReadOnly Property supply_NameEngColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupply_NameEng
            End Get
        End Property
        Friend ReadOnly Property resdetcont_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_Amount
            End Get
        End Property
        Friend ReadOnly Property roomtype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroomtype_Name
            End Get
        End Property
        Friend ReadOnly Property roomtype_ForeignNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroomtype_ForeignName
            End Get
        End Property
        Friend ReadOnly Property transgroup_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransgroup_Name
            End Get
        End Property
        Friend ReadOnly Property unittype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunittype_Name
            End Get
        End Property
        Friend ReadOnly Property unittype_UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunittype_Unit
            End Get
        End Property
        Friend ReadOnly Property unittype_PersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunittype_Person
            End Get
        End Property
        Friend ReadOnly Property resturn_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_Name
            End Get
        End Property
        Friend ReadOnly Property supply_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupply_Name
            End Get
        End Property
        Friend ReadOnly Property accomroomtype_BedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_Bed
            End Get
        End Property
        Friend ReadOnly Property accomroomtype_ExtraBedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_ExtraBed
            End Get
        End Property
        Friend ReadOnly Property servrule_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_UniId
            End Get
        End Property
        Friend ReadOnly Property servrule_servruletype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_servruletype_UniId
            End Get
        End Property
        Friend ReadOnly Property servrule_AdultNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_AdultNumber
            End Get
        End Property
        Friend ReadOnly Property servrule_ChildNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_ChildNumber
            End Get
        End Property
        Friend ReadOnly Property servrule_ChildCounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_ChildCounter
            End Get
        End Property
        Friend ReadOnly Property servrule_ExtraBedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_ExtraBed
            End Get
        End Property
        Friend ReadOnly Property servrule_MainBedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_MainBed
            End Get
        End Property
        Friend ReadOnly Property servrule_EachBedWithParentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_EachBedWithParent
            End Get
        End Property
        Friend ReadOnly Property servrule_OtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_Other
            End Get
        End Property
        Friend ReadOnly Property resdet_supplycurr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_supplycurr_UniId
            End Get
        End Property
        Friend ReadOnly Property realserv_orig_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_orig_TechId
            End Get
        End Property
        Friend ReadOnly Property progserv_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_Comment
            End Get
        End Property
        Friend ReadOnly Property resdet_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_UniId
            End Get
        End Property
        Friend ReadOnly Property resdet_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_SysActive
            End Get
        End Property
        Friend ReadOnly Property resdet_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_res_TechId
            End Get
        End Property
        Friend ReadOnly Property resdet_progserv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_progserv_UniId
            End Get
        End Property
        Friend ReadOnly Property resdet_accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_accom_UniId
            End Get
        End Property
        Friend ReadOnly Property resdet_transgroup_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_transgroup_UniId
            End Get
        End Property
        Friend ReadOnly Property resdet_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_client_TechId
            End Get
        End Property
        Friend ReadOnly Property resdet_unittype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_unittype_UniId
            End Get
        End Property
        Friend ReadOnly Property resdet_realizeservice_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_realizeservice_TechId
            End Get
        End Property
        Friend ReadOnly Property resdet_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Name
            End Get
        End Property
        Friend ReadOnly Property resdet_PriceGrossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_PriceGross
            End Get
        End Property
        Friend ReadOnly Property resdet_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Margin
            End Get
        End Property
        Friend ReadOnly Property resdet_PriceVATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_PriceVAT
            End Get
        End Property
        Friend ReadOnly Property resdet_BrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Brokerage
            End Get
        End Property
        Friend ReadOnly Property resdet_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Discount
            End Get
        End Property
        Friend ReadOnly Property resdet_PersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Person
            End Get
        End Property
        Friend ReadOnly Property resdet_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Amount
            End Get
        End Property
        Friend ReadOnly Property resdet_PriceSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_PriceSum
            End Get
        End Property
        Friend ReadOnly Property resdet_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_DateFrom
            End Get
        End Property
        Friend ReadOnly Property resdet_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_DateTo
            End Get
        End Property
        Friend ReadOnly Property resdet_UniId_DataSetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_UniId_DataSet
            End Get
        End Property
        Friend ReadOnly Property resdet_DiscountPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_DiscountPercent
            End Get
        End Property
        Friend ReadOnly Property resdet_DiscountPercentBitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_DiscountPercentBit
            End Get
        End Property
        Friend ReadOnly Property resdet_BrokeragePercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_BrokeragePercent
            End Get
        End Property
        Friend ReadOnly Property resdet_BrokeragePercentBitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_BrokeragePercentBit
            End Get
        End Property
        Friend ReadOnly Property resdet_SupplyPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_SupplyPrice
            End Get
        End Property
        Friend ReadOnly Property resdet_servprice_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_servprice_UniId
            End Get
        End Property
        Friend ReadOnly Property resdet_ForeignNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_ForeignName
            End Get
        End Property
        Friend ReadOnly Property resdet_InvoiceableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Invoiceable
            End Get
        End Property
        Friend ReadOnly Property resdet_InsuredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Insured
            End Get
        End Property
        Friend ReadOnly Property resdet_GeneratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Generated
            End Get
        End Property
        Friend ReadOnly Property resdet_supply_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_supply_UniId
            End Get
        End Property
        Friend ReadOnly Property resdet_RoomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Room
            End Get
        End Property
        Friend ReadOnly Property resdet_accomroomtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_accomroomtype_UniId
            End Get
        End Property
        Friend ReadOnly Property resdet_resturn_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_resturn_UniId
            End Get
        End Property
        Friend ReadOnly Property accom_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_Name
            End Get
        End Property
        Friend ReadOnly Property accom_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_Code
            End Get
        End Property
        Friend ReadOnly Property accom_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_PostCode
            End Get
        End Property
        Friend ReadOnly Property accom_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_Address
            End Get
        End Property
        Friend ReadOnly Property accom_PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_Phone
            End Get
        End Property
        Friend ReadOnly Property progserv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_Name
            End Get
        End Property
        Friend ReadOnly Property progserv_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_client_TechId
            End Get
        End Property
        Friend ReadOnly Property progserv_client_TechIdAccomodationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_client_TechIdAccomodation
            End Get
        End Property
        Friend ReadOnly Property progserv_client_TechIdTransThereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_client_TechIdTransThere
            End Get
        End Property
        Friend ReadOnly Property progserv_client_TechIdTransBackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_client_TechIdTransBack
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As istReservationDetailRow
            Get
                Return CType(Me.Rows(index),istReservationDetailRow)
            End Get
        End Property
        Public Event istReservationDetailRowChanged As istReservationDetailRowChangeEventHandler
        Public Sub AddistReservationDetailRow(ByVal row As istReservationDetailRow)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class istReservationDetailRow
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istReservationDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istReservationDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istReservationDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        Partial Public Class istProgramServiceDataTable
        Private columnprogserv_UniId As Global.System.Data.DataColumn
        Private columnprogserv_Name As Global.System.Data.DataColumn
        Private columnprogserv_client_TechId As Global.System.Data.DataColumn
        Private columnprogserv_transgroup_UniId As Global.System.Data.DataColumn
        Private columnprogserv_Required As Global.System.Data.DataColumn
        Private columnaccomroomtype_ExtraBed As Global.System.Data.DataColumn
        Private columnaccomroomtype_DateHandler As Global.System.Data.DataColumn
        Private columntransgroup_Name As Global.System.Data.DataColumn
        Private columnaccomcont_Free As Global.System.Data.DataColumn
        Private columnheadcount_Free As Global.System.Data.DataColumn
        Private columnheadcont_UniId As Global.System.Data.DataColumn
        Private columnunittype_UniId As Global.System.Data.DataColumn
        Private columnunittype_Name As Global.System.Data.DataColumn
        Private columnunittype_Night As Global.System.Data.DataColumn
        Private columnunittype_Unit As Global.System.Data.DataColumn
        Private columnunittype_Day As Global.System.Data.DataColumn
        Private columnunittype_Trip As Global.System.Data.DataColumn
        Private columnunittype_Person As Global.System.Data.DataColumn
        Private columnsupply_Name As Global.System.Data.DataColumn
        Private columnroomtype_Name As Global.System.Data.DataColumn
        Private columnclient_Name As Global.System.Data.DataColumn
        Private columnSumPrice As Global.System.Data.DataColumn
        Private columnAmount As Global.System.Data.DataColumn
        Private columnSelected As Global.System.Data.DataColumn
        Private columnservprice_supplycurr_UniId As Global.System.Data.DataColumn
        Private columnrealservtype_UniId As Global.System.Data.DataColumn
        Private columnprogserv_realizeservice_TechId As Global.System.Data.DataColumn
        Private columnprogserv_Group As Global.System.Data.DataColumn
        Private columnprogserv_SubGroup As Global.System.Data.DataColumn
        Private columnprogserv_NonGroup As Global.System.Data.DataColumn
        Private columnprogserv_Invoiceable As Global.System.Data.DataColumn
        Private columnprogserv_supply_UniId As Global.System.Data.DataColumn
        Private columnprogserv_headcount_UniId As Global.System.Data.DataColumn
        Private columnprogserv_Insured As Global.System.Data.DataColumn
        Private columnservprice_DateFrom As Global.System.Data.DataColumn
        Private columnservprice_DateTo As Global.System.Data.DataColumn
        Private columnservprice_brokzonename_UniId As Global.System.Data.DataColumn
        Private columnservprice_brokerage As Global.System.Data.DataColumn
        Private columnservprice_brokeragepercentbit As Global.System.Data.DataColumn
        Private columnservprice_brokeragepercent As Global.System.Data.DataColumn
        Private columnservprice_SupplyPrice As Global.System.Data.DataColumn
        Private columnservprice_UniId As Global.System.Data.DataColumn
        Private columnservprice_PricePercentBit As Global.System.Data.DataColumn
        Private columnservprice_PricePercent As Global.System.Data.DataColumn
        Private columnservprice_PriceGross As Global.System.Data.DataColumn
        Private columnservprice_Monday As Global.System.Data.DataColumn
        Private columnservprice_Tuesday As Global.System.Data.DataColumn
        Private columnservprice_Wednesday As Global.System.Data.DataColumn
        Private columnservprice_Thursday As Global.System.Data.DataColumn
        Private columnservprice_Friday As Global.System.Data.DataColumn
        Private columnservprice_Saturday As Global.System.Data.DataColumn
        Private columnservprice_Sunday As Global.System.Data.DataColumn
        Private columnservprice_Margin As Global.System.Data.DataColumn
        Private columnservprice_PriceVAT As Global.System.Data.DataColumn
        Private columnservprice_ExtensionFrom As Global.System.Data.DataColumn
        Private columnservprice_ExtensionTo As Global.System.Data.DataColumn
        Private columnservprice_pricecurr_UniId As Global.System.Data.DataColumn
        Private columnservrule_UniId As Global.System.Data.DataColumn
        Private columnservrule_Name As Global.System.Data.DataColumn
        Private columnservrule_MainBed As Global.System.Data.DataColumn
        Private columnservrule_ExtraBed As Global.System.Data.DataColumn
        Private columnservrule_servruletype_UniId As Global.System.Data.DataColumn
        Private columnservrule_Day As Global.System.Data.DataColumn
        Private columnservrule_WeekDays As Global.System.Data.DataColumn
        Private columnservrule_Other As Global.System.Data.DataColumn
        Private columnservrule_AdultNumber As Global.System.Data.DataColumn
        Private columnservrule_ChildNumber As Global.System.Data.DataColumn
        Private columnservrule_ChildCounter As Global.System.Data.DataColumn
        Private columnservrule_EachBedWithParent As Global.System.Data.DataColumn
        Private columnaccom_UniId As Global.System.Data.DataColumn
        Private columnaccom_Name As Global.System.Data.DataColumn
        Private columnaccom_Code As Global.System.Data.DataColumn
        Private columnaccomroomtype_UniId As Global.System.Data.DataColumn
        Private columnaccomroomtype_Bed As Global.System.Data.DataColumn
        Friend Sub New()
            MyBase.New("istProgramService")
            Me.InitClass
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Friend ReadOnly Property progserv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_UniId
            End Get
        End Property
        Friend ReadOnly Property progserv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_Name
            End Get
        End Property
        Friend ReadOnly Property progserv_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_client_TechId
            End Get
        End Property
        Friend ReadOnly Property progserv_transgroup_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_transgroup_UniId
            End Get
        End Property
        Friend ReadOnly Property progserv_RequiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_Required
            End Get
        End Property
        Friend ReadOnly Property accomroomtype_ExtraBedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_ExtraBed
            End Get
        End Property
        Friend ReadOnly Property accomroomtype_DateHandlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_DateHandler
            End Get
        End Property
        Friend ReadOnly Property transgroup_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransgroup_Name
            End Get
        End Property
        Friend ReadOnly Property accomcont_FreeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_Free
            End Get
        End Property
        Friend ReadOnly Property headcount_FreeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheadcount_Free
            End Get
        End Property
        Friend ReadOnly Property headcont_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheadcont_UniId
            End Get
        End Property
        Friend ReadOnly Property unittype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunittype_UniId
            End Get
        End Property
        Friend ReadOnly Property unittype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunittype_Name
            End Get
        End Property
        Friend ReadOnly Property unittype_NightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunittype_Night
            End Get
        End Property
        Friend ReadOnly Property unittype_UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunittype_Unit
            End Get
        End Property
        Friend ReadOnly Property unittype_DayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunittype_Day
            End Get
        End Property
        Friend ReadOnly Property unittype_TripColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunittype_Trip
            End Get
        End Property
        Friend ReadOnly Property unittype_PersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunittype_Person
            End Get
        End Property
        Friend ReadOnly Property supply_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupply_Name
            End Get
        End Property
        Friend ReadOnly Property roomtype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroomtype_Name
            End Get
        End Property
        Friend ReadOnly Property client_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Name
            End Get
        End Property
        Friend ReadOnly Property SumPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumPrice
            End Get
        End Property
        Friend ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        Friend ReadOnly Property SelectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelected
            End Get
        End Property
        Friend ReadOnly Property servprice_supplycurr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_supplycurr_UniId
            End Get
        End Property
        Friend ReadOnly Property realservtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealservtype_UniId
            End Get
        End Property
        Friend ReadOnly Property progserv_realizeservice_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_realizeservice_TechId
            End Get
        End Property
        Friend ReadOnly Property progserv_GroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_Group
            End Get
        End Property
        Friend ReadOnly Property progserv_SubGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_SubGroup
            End Get
        End Property
        Friend ReadOnly Property progserv_NonGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_NonGroup
            End Get
        End Property
        Friend ReadOnly Property progserv_InvoiceableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_Invoiceable
            End Get
        End Property
        Friend ReadOnly Property progserv_supply_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_supply_UniId
            End Get
        End Property
        Friend ReadOnly Property progserv_headcount_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_headcount_UniId
            End Get
        End Property
        Friend ReadOnly Property progserv_InsuredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_Insured
            End Get
        End Property
        Friend ReadOnly Property servprice_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_DateFrom
            End Get
        End Property
        Friend ReadOnly Property servprice_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_DateTo
            End Get
        End Property
        Friend ReadOnly Property servprice_brokzonename_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_brokzonename_UniId
            End Get
        End Property
        Friend ReadOnly Property servprice_brokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_brokerage
            End Get
        End Property
        Friend ReadOnly Property servprice_brokeragepercentbitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_brokeragepercentbit
            End Get
        End Property
        Friend ReadOnly Property servprice_brokeragepercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_brokeragepercent
            End Get
        End Property
        Friend ReadOnly Property servprice_SupplyPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_SupplyPrice
            End Get
        End Property
        Friend ReadOnly Property servprice_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_UniId
            End Get
        End Property
        Friend ReadOnly Property servprice_PricePercentBitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_PricePercentBit
            End Get
        End Property
        Friend ReadOnly Property servprice_PricePercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_PricePercent
            End Get
        End Property
        Friend ReadOnly Property servprice_PriceGrossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_PriceGross
            End Get
        End Property
        Friend ReadOnly Property servprice_MondayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_Monday
            End Get
        End Property
        Friend ReadOnly Property servprice_TuesdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_Tuesday
            End Get
        End Property
        Friend ReadOnly Property servprice_WednesdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_Wednesday
            End Get
        End Property
        Friend ReadOnly Property servprice_ThursdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_Thursday
            End Get
        End Property
        Friend ReadOnly Property servprice_FridayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_Friday
            End Get
        End Property
        Friend ReadOnly Property servprice_SaturdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_Saturday
            End Get
        End Property
        Friend ReadOnly Property servprice_SundayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_Sunday
            End Get
        End Property
        Friend ReadOnly Property servprice_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_Margin
            End Get
        End Property
        Friend ReadOnly Property servprice_PriceVATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_PriceVAT
            End Get
        End Property
        Friend ReadOnly Property servprice_ExtensionFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_ExtensionFrom
            End Get
        End Property
        Friend ReadOnly Property servprice_ExtensionToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_ExtensionTo
            End Get
        End Property
        Friend ReadOnly Property servprice_pricecurr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_pricecurr_UniId
            End Get
        End Property
        Friend ReadOnly Property servrule_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_UniId
            End Get
        End Property
        Friend ReadOnly Property servrule_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_Name
            End Get
        End Property
        Friend ReadOnly Property servrule_MainBedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_MainBed
            End Get
        End Property
        Friend ReadOnly Property servrule_ExtraBedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_ExtraBed
            End Get
        End Property
        Friend ReadOnly Property servrule_servruletype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_servruletype_UniId
            End Get
        End Property
        Friend ReadOnly Property servrule_DayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_Day
            End Get
        End Property
        Friend ReadOnly Property servrule_WeekDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_WeekDays
            End Get
        End Property
        Friend ReadOnly Property servrule_OtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_Other
            End Get
        End Property
        Friend ReadOnly Property servrule_AdultNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_AdultNumber
            End Get
        End Property
        Friend ReadOnly Property servrule_ChildNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_ChildNumber
            End Get
        End Property
        Friend ReadOnly Property servrule_ChildCounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_ChildCounter
            End Get
        End Property
        Friend ReadOnly Property servrule_EachBedWithParentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_EachBedWithParent
            End Get
        End Property
        Friend ReadOnly Property accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_UniId
            End Get
        End Property
        Friend ReadOnly Property accom_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_Name
            End Get
        End Property
        Friend ReadOnly Property accom_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_Code
            End Get
        End Property
        Friend ReadOnly Property accomroomtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_UniId
            End Get
        End Property
        Friend ReadOnly Property accomroomtype_BedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_Bed
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As istProgramServiceRow
            Get
                Return CType(Me.Rows(index),istProgramServiceRow)
            End Get
        End Property
        Public Event istProgramServiceRowDeleting As istProgramServiceRowChangeEventHandler
        Public Event istProgramServiceRowDeleted As istProgramServiceRowChangeEventHandler
        Public Event istProgramServiceRowChanging As istProgramServiceRowChangeEventHandler
        Public Event istProgramServiceRowChanged As istProgramServiceRowChangeEventHandler
        Public Sub AddistProgramServiceRow(ByVal row As istProgramServiceRow)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class istProgramServiceRow
        Public Property progserv_realizeservice_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.progserv_realizeservice_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.progserv_realizeservice_TechIdColumn) = value
            End Set
        End Property
        Public Property progserv_Group() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.progserv_GroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.progserv_GroupColumn) = value
            End Set
        End Property
        Public Property progserv_SubGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.progserv_SubGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.progserv_SubGroupColumn) = value
            End Set
        End Property
        Public Property progserv_NonGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.progserv_NonGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.progserv_NonGroupColumn) = value
            End Set
        End Property
        Public Property progserv_Invoiceable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.progserv_InvoiceableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.progserv_InvoiceableColumn) = value
            End Set
        End Property
        Public Property progserv_supply_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.progserv_supply_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.progserv_supply_UniIdColumn) = value
            End Set
        End Property
        Public Property progserv_headcount_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.progserv_headcount_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.progserv_headcount_UniIdColumn) = value
            End Set
        End Property
        Public Property progserv_Insured() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.progserv_InsuredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.progserv_InsuredColumn) = value
            End Set
        End Property
        Public Property servprice_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_DateFromColumn) = value
            End Set
        End Property
        Public Property servprice_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_DateToColumn) = value
            End Set
        End Property
        Public Property servprice_brokzonename_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_brokzonename_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_brokzonename_UniIdColumn) = value
            End Set
        End Property
        Public Property servprice_brokerage() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_brokerageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_brokerageColumn) = value
            End Set
        End Property
        Public Property servprice_brokeragepercentbit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_brokeragepercentbitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_brokeragepercentbitColumn) = value
            End Set
        End Property
        Public Property servprice_brokeragepercent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_brokeragepercentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_brokeragepercentColumn) = value
            End Set
        End Property
        Public Property servprice_SupplyPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_SupplyPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_SupplyPriceColumn) = value
            End Set
        End Property
        Public Property servprice_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_UniIdColumn) = value
            End Set
        End Property
        Public Property servprice_PricePercentBit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_PricePercentBitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_PricePercentBitColumn) = value
            End Set
        End Property
        Public Property servprice_PricePercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_PricePercentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_PricePercentColumn) = value
            End Set
        End Property
        Public Property servprice_PriceGross() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_PriceGrossColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_PriceGrossColumn) = value
            End Set
        End Property
        Public Property servprice_Monday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_MondayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_MondayColumn) = value
            End Set
        End Property
        Public Property servprice_Tuesday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_TuesdayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_TuesdayColumn) = value
            End Set
        End Property
        Public Property servprice_Wednesday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_WednesdayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_WednesdayColumn) = value
            End Set
        End Property
        Public Property servprice_Thursday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_ThursdayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_ThursdayColumn) = value
            End Set
        End Property
        Public Property servprice_Friday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_FridayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_FridayColumn) = value
            End Set
        End Property
        Public Property servprice_Saturday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_SaturdayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_SaturdayColumn) = value
            End Set
        End Property
        Public Property servprice_Sunday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_SundayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_SundayColumn) = value
            End Set
        End Property
        Public Property servprice_Margin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_MarginColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_MarginColumn) = value
            End Set
        End Property
        Public Property servprice_PriceVAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_PriceVATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_PriceVATColumn) = value
            End Set
        End Property
        Public Property servprice_ExtensionFrom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_ExtensionFromColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_ExtensionFromColumn) = value
            End Set
        End Property
        Public Property servprice_ExtensionTo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_ExtensionToColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_ExtensionToColumn) = value
            End Set
        End Property
        Public Property servprice_pricecurr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_pricecurr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_pricecurr_UniIdColumn) = value
            End Set
        End Property
        Public Property servrule_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servrule_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servrule_UniIdColumn) = value
            End Set
        End Property
        Public Property servrule_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servrule_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servrule_NameColumn) = value
            End Set
        End Property
        Public Property servrule_MainBed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servrule_MainBedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servrule_MainBedColumn) = value
            End Set
        End Property
        Public Property servrule_ExtraBed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servrule_ExtraBedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servrule_ExtraBedColumn) = value
            End Set
        End Property
        Public Property servrule_servruletype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servrule_servruletype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servrule_servruletype_UniIdColumn) = value
            End Set
        End Property
        Public Property servrule_Day() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servrule_DayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servrule_DayColumn) = value
            End Set
        End Property
        Public Property servrule_WeekDays() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servrule_WeekDaysColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servrule_WeekDaysColumn) = value
            End Set
        End Property
        Public Property servrule_Other() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servrule_OtherColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servrule_OtherColumn) = value
            End Set
        End Property
        Public Property servrule_AdultNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servrule_AdultNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servrule_AdultNumberColumn) = value
            End Set
        End Property
        Public Property servrule_ChildNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servrule_ChildNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servrule_ChildNumberColumn) = value
            End Set
        End Property
        Public Property servrule_ChildCounter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servrule_ChildCounterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servrule_ChildCounterColumn) = value
            End Set
        End Property
        Public Property servrule_EachBedWithParent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servrule_EachBedWithParentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servrule_EachBedWithParentColumn) = value
            End Set
        End Property
        Public Property accom_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.accom_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.accom_UniIdColumn) = value
            End Set
        End Property
        Public Property accom_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.accom_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.accom_NameColumn) = value
            End Set
        End Property
        Public Property accom_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.accom_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.accom_CodeColumn) = value
            End Set
        End Property
        Public Property accomroomtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.accomroomtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.accomroomtype_UniIdColumn) = value
            End Set
        End Property
        Public Property accomroomtype_Bed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.accomroomtype_BedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.accomroomtype_BedColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istProgramServiceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istProgramServiceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istProgramServiceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istProgramServiceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istDateIntervalDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istDateInterval")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istDateIntervalRow
            Get
                Return CType(Me.Rows(index),istDateIntervalRow)
            End Get
        End Property
        
        Public Event istDateIntervalRowDeleting As istDateIntervalRowChangeEventHandler
        
        Public Event istDateIntervalRowDeleted As istDateIntervalRowChangeEventHandler
        
        Public Event istDateIntervalRowChanging As istDateIntervalRowChangeEventHandler
        
        Public Event istDateIntervalRowChanged As istDateIntervalRowChangeEventHandler
        
        Public Overloads Sub AddistDateIntervalRow(ByVal row As istDateIntervalRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istDateIntervalDataTable = CType(MyBase.Clone,istDateIntervalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istDateIntervalDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistDateIntervalRow() As istDateIntervalRow
            Return CType(Me.NewRow,istDateIntervalRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istDateIntervalRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istDateIntervalRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istDateIntervalRowChangedEvent) Is Nothing) Then
                RaiseEvent istDateIntervalRowChanged(Me, New istDateIntervalRowChangeEvent(CType(e.Row,istDateIntervalRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istDateIntervalRowChangingEvent) Is Nothing) Then
                RaiseEvent istDateIntervalRowChanging(Me, New istDateIntervalRowChangeEvent(CType(e.Row,istDateIntervalRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istDateIntervalRowDeletedEvent) Is Nothing) Then
                RaiseEvent istDateIntervalRowDeleted(Me, New istDateIntervalRowChangeEvent(CType(e.Row,istDateIntervalRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istDateIntervalRowDeletingEvent) Is Nothing) Then
                RaiseEvent istDateIntervalRowDeleting(Me, New istDateIntervalRowChangeEvent(CType(e.Row,istDateIntervalRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistDateIntervalRow(ByVal row As istDateIntervalRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istDateIntervalRow
        Inherits Global.System.Data.DataRow
        
        Private tableistDateInterval As istDateIntervalDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistDateInterval = CType(Me.Table,istDateIntervalDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istDateIntervalRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istDateIntervalRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istDateIntervalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istDateIntervalRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istPositionNumberOptionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istPositionNumberOption")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istPositionNumberOptionRow
            Get
                Return CType(Me.Rows(index),istPositionNumberOptionRow)
            End Get
        End Property
        
        Public Event istPositionNumberOptionRowDeleting As istPositionNumberOptionRowChangeEventHandler
        
        Public Event istPositionNumberOptionRowDeleted As istPositionNumberOptionRowChangeEventHandler
        
        Public Event istPositionNumberOptionRowChanging As istPositionNumberOptionRowChangeEventHandler
        
        Public Event istPositionNumberOptionRowChanged As istPositionNumberOptionRowChangeEventHandler
        
        Public Overloads Sub AddistPositionNumberOptionRow(ByVal row As istPositionNumberOptionRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istPositionNumberOptionDataTable = CType(MyBase.Clone,istPositionNumberOptionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istPositionNumberOptionDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistPositionNumberOptionRow() As istPositionNumberOptionRow
            Return CType(Me.NewRow,istPositionNumberOptionRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istPositionNumberOptionRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istPositionNumberOptionRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istPositionNumberOptionRowChangedEvent) Is Nothing) Then
                RaiseEvent istPositionNumberOptionRowChanged(Me, New istPositionNumberOptionRowChangeEvent(CType(e.Row,istPositionNumberOptionRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istPositionNumberOptionRowChangingEvent) Is Nothing) Then
                RaiseEvent istPositionNumberOptionRowChanging(Me, New istPositionNumberOptionRowChangeEvent(CType(e.Row,istPositionNumberOptionRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istPositionNumberOptionRowDeletedEvent) Is Nothing) Then
                RaiseEvent istPositionNumberOptionRowDeleted(Me, New istPositionNumberOptionRowChangeEvent(CType(e.Row,istPositionNumberOptionRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istPositionNumberOptionRowDeletingEvent) Is Nothing) Then
                RaiseEvent istPositionNumberOptionRowDeleting(Me, New istPositionNumberOptionRowChangeEvent(CType(e.Row,istPositionNumberOptionRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistPositionNumberOptionRow(ByVal row As istPositionNumberOptionRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istPositionNumberOptionRow
        Inherits Global.System.Data.DataRow
        
        Private tableistPositionNumberOption As istPositionNumberOptionDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistPositionNumberOption = CType(Me.Table,istPositionNumberOptionDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istPositionNumberOptionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istPositionNumberOptionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istPositionNumberOptionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istPositionNumberOptionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportGroupDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istTransportGroup")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTransportGroupRow
            Get
                Return CType(Me.Rows(index),istTransportGroupRow)
            End Get
        End Property
        
        Public Event istTransportGroupRowDeleting As istTransportGroupRowChangeEventHandler
        
        Public Event istTransportGroupRowDeleted As istTransportGroupRowChangeEventHandler
        
        Public Event istTransportGroupRowChanging As istTransportGroupRowChangeEventHandler
        
        Public Event istTransportGroupRowChanged As istTransportGroupRowChangeEventHandler
        
        Public Overloads Sub AddistTransportGroupRow(ByVal row As istTransportGroupRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTransportGroupDataTable = CType(MyBase.Clone,istTransportGroupDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTransportGroupDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistTransportGroupRow() As istTransportGroupRow
            Return CType(Me.NewRow,istTransportGroupRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTransportGroupRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTransportGroupRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istTransportGroupRowChangedEvent) Is Nothing) Then
                RaiseEvent istTransportGroupRowChanged(Me, New istTransportGroupRowChangeEvent(CType(e.Row,istTransportGroupRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istTransportGroupRowChangingEvent) Is Nothing) Then
                RaiseEvent istTransportGroupRowChanging(Me, New istTransportGroupRowChangeEvent(CType(e.Row,istTransportGroupRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istTransportGroupRowDeletedEvent) Is Nothing) Then
                RaiseEvent istTransportGroupRowDeleted(Me, New istTransportGroupRowChangeEvent(CType(e.Row,istTransportGroupRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istTransportGroupRowDeletingEvent) Is Nothing) Then
                RaiseEvent istTransportGroupRowDeleting(Me, New istTransportGroupRowChangeEvent(CType(e.Row,istTransportGroupRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistTransportGroupRow(ByVal row As istTransportGroupRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportGroupRow
        Inherits Global.System.Data.DataRow
        
        Private tableistTransportGroup As istTransportGroupDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTransportGroup = CType(Me.Table,istTransportGroupDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportGroupRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istTransportGroupRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istTransportGroupRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istTransportGroupRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        Partial Public Class isvTransportContDataTable
        Private columntransheadcount_UniId As Global.System.Data.DataColumn
        Private columntranscont_UniId As Global.System.Data.DataColumn
        Private columntransstage_UniId As Global.System.Data.DataColumn
        Private columntransline_UniId As Global.System.Data.DataColumn
        Private columntranstype_UniId As Global.System.Data.DataColumn
        Private columnJaratszam As Global.System.Data.DataColumn
        Private columntransline_Name As Global.System.Data.DataColumn
        Private columntranstype_Name As Global.System.Data.DataColumn
        Private columncity_Name_LineDeparture As Global.System.Data.DataColumn
        Private columncity_Name_LineArrival As Global.System.Data.DataColumn
        Private columncity_UniId_LineDeparture As Global.System.Data.DataColumn
        Private columncity_UniId_LineArrival As Global.System.Data.DataColumn
        Private columntransline_Active As Global.System.Data.DataColumn
        Private columncity_Name_StageDeparture As Global.System.Data.DataColumn
        Private columncity_Name_StageArrival As Global.System.Data.DataColumn
        Private columnIndulas As Global.System.Data.DataColumn
        Private columntranscont_DateTimeTo As Global.System.Data.DataColumn
        Private columntranscont_Amount As Global.System.Data.DataColumn
        Private columntranscont_B2B As Global.System.Data.DataColumn
        Private columntranscont_B2C As Global.System.Data.DataColumn
        Private columntranscont_Free As Global.System.Data.DataColumn
        Private columntransheadcount_Booked As Global.System.Data.DataColumn
        Private columntransheadcount_Conditional As Global.System.Data.DataColumn
        Private columntranscont_Rate As Global.System.Data.DataColumn
        Private columnPerson As Global.System.Data.DataColumn
        Private columnPersonMax As Global.System.Data.DataColumn
        Private columntransstage_Number As Global.System.Data.DataColumn
        Private columncenter_UniId As Global.System.Data.DataColumn
        Private columncity_UniId_StageDeparture As Global.System.Data.DataColumn
        Private columncity_UniId_StageArrival As Global.System.Data.DataColumn
        Private columntranscont_DateTimeFrom As Global.System.Data.DataColumn
        Private columntransgroup_UniId As Global.System.Data.DataColumn
        Private columntransgroup_Name As Global.System.Data.DataColumn
        Private columntramscont_Rate As Global.System.Data.DataColumn
        Friend Sub New()
            MyBase.New("isvTransportCont")
            Me.InitClass
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Friend ReadOnly Property transheadcount_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransheadcount_UniId
            End Get
        End Property
        Friend ReadOnly Property transcont_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranscont_UniId
            End Get
        End Property
        Friend ReadOnly Property transstage_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstage_UniId
            End Get
        End Property
        Friend ReadOnly Property transline_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_UniId
            End Get
        End Property
        Friend ReadOnly Property transtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranstype_UniId
            End Get
        End Property
        Friend ReadOnly Property JaratszamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJaratszam
            End Get
        End Property
        Friend ReadOnly Property transline_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_Name
            End Get
        End Property
        Friend ReadOnly Property transtype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranstype_Name
            End Get
        End Property
        Friend ReadOnly Property city_Name_LineDepartureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_Name_LineDeparture
            End Get
        End Property
        Friend ReadOnly Property city_Name_LineArrivalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_Name_LineArrival
            End Get
        End Property
        Friend ReadOnly Property city_UniId_LineDepartureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_UniId_LineDeparture
            End Get
        End Property
        Friend ReadOnly Property city_UniId_LineArrivalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_UniId_LineArrival
            End Get
        End Property
        Friend ReadOnly Property transline_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_Active
            End Get
        End Property
        Friend ReadOnly Property city_Name_StageDepartureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_Name_StageDeparture
            End Get
        End Property
        Friend ReadOnly Property city_Name_StageArrivalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_Name_StageArrival
            End Get
        End Property
        Friend ReadOnly Property IndulasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndulas
            End Get
        End Property
        Friend ReadOnly Property transcont_DateTimeToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranscont_DateTimeTo
            End Get
        End Property
        Friend ReadOnly Property transcont_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranscont_Amount
            End Get
        End Property
        Friend ReadOnly Property transcont_B2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranscont_B2B
            End Get
        End Property
        Friend ReadOnly Property transcont_B2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranscont_B2C
            End Get
        End Property
        Friend ReadOnly Property transcont_FreeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranscont_Free
            End Get
        End Property
        Friend ReadOnly Property transheadcount_BookedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransheadcount_Booked
            End Get
        End Property
        Friend ReadOnly Property transheadcount_ConditionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransheadcount_Conditional
            End Get
        End Property
        Friend ReadOnly Property transcont_RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranscont_Rate
            End Get
        End Property
        Friend ReadOnly Property PersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerson
            End Get
        End Property
        Friend ReadOnly Property PersonMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonMax
            End Get
        End Property
        Friend ReadOnly Property transstage_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstage_Number
            End Get
        End Property
        Friend ReadOnly Property center_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_UniId
            End Get
        End Property
        Friend ReadOnly Property city_UniId_StageDepartureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_UniId_StageDeparture
            End Get
        End Property
        Friend ReadOnly Property city_UniId_StageArrivalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_UniId_StageArrival
            End Get
        End Property
        Friend ReadOnly Property transcont_DateTimeFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranscont_DateTimeFrom
            End Get
        End Property
        Friend ReadOnly Property transgroup_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransgroup_UniId
            End Get
        End Property
        Friend ReadOnly Property transgroup_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransgroup_Name
            End Get
        End Property
        Friend ReadOnly Property tramscont_RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntramscont_Rate
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As isvTransportContRow
            Get
                Return CType(Me.Rows(index),isvTransportContRow)
            End Get
        End Property
        Public Event isvTransportContRowDeleting As isvTransportContRowChangeEventHandler
        Public Event isvTransportContRowDeleted As isvTransportContRowChangeEventHandler
        Public Event isvTransportContRowChanging As isvTransportContRowChangeEventHandler
        Public Event isvTransportContRowChanged As isvTransportContRowChangeEventHandler
        Public Overloads Sub AddisvTransportContRow(ByVal row As isvTransportContRow)
            Me.Rows.Add(row)
        End Sub
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
    End Class

    Partial Public Class isvTransportContRow
        Public Property transgroup_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.transgroup_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.transgroup_NameColumn) = value
            End Set
        End Property
        Public Property tramscont_Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.tramscont_RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.tramscont_RateColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class isvTransportContRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvTransportContRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvTransportContRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As isvTransportContRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istGroupDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istGroup")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istGroupRow
            Get
                Return CType(Me.Rows(index),istGroupRow)
            End Get
        End Property
        
        Public Event istGroupRowDeleting As istGroupRowChangeEventHandler
        
        Public Event istGroupRowDeleted As istGroupRowChangeEventHandler
        
        Public Event istGroupRowChanging As istGroupRowChangeEventHandler
        
        Public Event istGroupRowChanged As istGroupRowChangeEventHandler
        
        Public Overloads Sub AddistGroupRow(ByVal row As istGroupRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istGroupDataTable = CType(MyBase.Clone,istGroupDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istGroupDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistGroupRow() As istGroupRow
            Return CType(Me.NewRow,istGroupRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istGroupRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istGroupRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istGroupRowChangedEvent) Is Nothing) Then
                RaiseEvent istGroupRowChanged(Me, New istGroupRowChangeEvent(CType(e.Row,istGroupRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istGroupRowChangingEvent) Is Nothing) Then
                RaiseEvent istGroupRowChanging(Me, New istGroupRowChangeEvent(CType(e.Row,istGroupRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istGroupRowDeletedEvent) Is Nothing) Then
                RaiseEvent istGroupRowDeleted(Me, New istGroupRowChangeEvent(CType(e.Row,istGroupRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istGroupRowDeletingEvent) Is Nothing) Then
                RaiseEvent istGroupRowDeleting(Me, New istGroupRowChangeEvent(CType(e.Row,istGroupRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistGroupRow(ByVal row As istGroupRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istGroupRow
        Inherits Global.System.Data.DataRow
        
        Private tableistGroup As istGroupDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistGroup = CType(Me.Table,istGroupDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istGroupRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istGroupRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istGroupRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istGroupRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istGroupsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istGroups")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istGroupsRow
            Get
                Return CType(Me.Rows(index),istGroupsRow)
            End Get
        End Property
        
        Public Event istGroupsRowDeleting As istGroupsRowChangeEventHandler
        
        Public Event istGroupsRowDeleted As istGroupsRowChangeEventHandler
        
        Public Event istGroupsRowChanging As istGroupsRowChangeEventHandler
        
        Public Event istGroupsRowChanged As istGroupsRowChangeEventHandler
        
        Public Overloads Sub AddistGroupsRow(ByVal row As istGroupsRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istGroupsDataTable = CType(MyBase.Clone,istGroupsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istGroupsDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistGroupsRow() As istGroupsRow
            Return CType(Me.NewRow,istGroupsRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istGroupsRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istGroupsRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istGroupsRowChangedEvent) Is Nothing) Then
                RaiseEvent istGroupsRowChanged(Me, New istGroupsRowChangeEvent(CType(e.Row,istGroupsRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istGroupsRowChangingEvent) Is Nothing) Then
                RaiseEvent istGroupsRowChanging(Me, New istGroupsRowChangeEvent(CType(e.Row,istGroupsRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istGroupsRowDeletedEvent) Is Nothing) Then
                RaiseEvent istGroupsRowDeleted(Me, New istGroupsRowChangeEvent(CType(e.Row,istGroupsRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istGroupsRowDeletingEvent) Is Nothing) Then
                RaiseEvent istGroupsRowDeleting(Me, New istGroupsRowChangeEvent(CType(e.Row,istGroupsRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistGroupsRow(ByVal row As istGroupsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istGroupsRow
        Inherits Global.System.Data.DataRow
        
        Private tableistGroups As istGroupsDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistGroups = CType(Me.Table,istGroupsDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istGroupsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istGroupsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istGroupsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istGroupsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istMediaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istMedia")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istMediaRow
            Get
                Return CType(Me.Rows(index),istMediaRow)
            End Get
        End Property
        
        Public Event istMediaRowDeleting As istMediaRowChangeEventHandler
        
        Public Event istMediaRowDeleted As istMediaRowChangeEventHandler
        
        Public Event istMediaRowChanging As istMediaRowChangeEventHandler
        
        Public Event istMediaRowChanged As istMediaRowChangeEventHandler
        
        Public Overloads Sub AddistMediaRow(ByVal row As istMediaRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istMediaDataTable = CType(MyBase.Clone,istMediaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istMediaDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistMediaRow() As istMediaRow
            Return CType(Me.NewRow,istMediaRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istMediaRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istMediaRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istMediaRowChangedEvent) Is Nothing) Then
                RaiseEvent istMediaRowChanged(Me, New istMediaRowChangeEvent(CType(e.Row,istMediaRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istMediaRowChangingEvent) Is Nothing) Then
                RaiseEvent istMediaRowChanging(Me, New istMediaRowChangeEvent(CType(e.Row,istMediaRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istMediaRowDeletedEvent) Is Nothing) Then
                RaiseEvent istMediaRowDeleted(Me, New istMediaRowChangeEvent(CType(e.Row,istMediaRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istMediaRowDeletingEvent) Is Nothing) Then
                RaiseEvent istMediaRowDeleting(Me, New istMediaRowChangeEvent(CType(e.Row,istMediaRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistMediaRow(ByVal row As istMediaRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istMediaRow
        Inherits Global.System.Data.DataRow
        
        Private tableistMedia As istMediaDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistMedia = CType(Me.Table,istMediaDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istMediaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istMediaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istMediaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istMediaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomodationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istAccomodation")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAccomodationRow
            Get
                Return CType(Me.Rows(index),istAccomodationRow)
            End Get
        End Property
        
        Public Event istAccomodationRowDeleting As istAccomodationRowChangeEventHandler
        
        Public Event istAccomodationRowDeleted As istAccomodationRowChangeEventHandler
        
        Public Event istAccomodationRowChanging As istAccomodationRowChangeEventHandler
        
        Public Event istAccomodationRowChanged As istAccomodationRowChangeEventHandler
        
        Public Overloads Sub AddistAccomodationRow(ByVal row As istAccomodationRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAccomodationDataTable = CType(MyBase.Clone,istAccomodationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAccomodationDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistAccomodationRow() As istAccomodationRow
            Return CType(Me.NewRow,istAccomodationRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAccomodationRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAccomodationRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istAccomodationRowChangedEvent) Is Nothing) Then
                RaiseEvent istAccomodationRowChanged(Me, New istAccomodationRowChangeEvent(CType(e.Row,istAccomodationRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istAccomodationRowChangingEvent) Is Nothing) Then
                RaiseEvent istAccomodationRowChanging(Me, New istAccomodationRowChangeEvent(CType(e.Row,istAccomodationRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istAccomodationRowDeletedEvent) Is Nothing) Then
                RaiseEvent istAccomodationRowDeleted(Me, New istAccomodationRowChangeEvent(CType(e.Row,istAccomodationRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istAccomodationRowDeletingEvent) Is Nothing) Then
                RaiseEvent istAccomodationRowDeleting(Me, New istAccomodationRowChangeEvent(CType(e.Row,istAccomodationRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistAccomodationRow(ByVal row As istAccomodationRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomodationRow
        Inherits Global.System.Data.DataRow
        
        Private tableistAccomodation As istAccomodationDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAccomodation = CType(Me.Table,istAccomodationDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomodationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istAccomodationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istAccomodationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istAccomodationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCenterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istCenter")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istCenterRow
            Get
                Return CType(Me.Rows(index),istCenterRow)
            End Get
        End Property
        
        Public Event istCenterRowDeleting As istCenterRowChangeEventHandler
        
        Public Event istCenterRowDeleted As istCenterRowChangeEventHandler
        
        Public Event istCenterRowChanging As istCenterRowChangeEventHandler
        
        Public Event istCenterRowChanged As istCenterRowChangeEventHandler
        
        Public Overloads Sub AddistCenterRow(ByVal row As istCenterRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCenterDataTable = CType(MyBase.Clone,istCenterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCenterDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistCenterRow() As istCenterRow
            Return CType(Me.NewRow,istCenterRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCenterRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCenterRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istCenterRowChangedEvent) Is Nothing) Then
                RaiseEvent istCenterRowChanged(Me, New istCenterRowChangeEvent(CType(e.Row,istCenterRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istCenterRowChangingEvent) Is Nothing) Then
                RaiseEvent istCenterRowChanging(Me, New istCenterRowChangeEvent(CType(e.Row,istCenterRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istCenterRowDeletedEvent) Is Nothing) Then
                RaiseEvent istCenterRowDeleted(Me, New istCenterRowChangeEvent(CType(e.Row,istCenterRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istCenterRowDeletingEvent) Is Nothing) Then
                RaiseEvent istCenterRowDeleting(Me, New istCenterRowChangeEvent(CType(e.Row,istCenterRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistCenterRow(ByVal row As istCenterRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCenterRow
        Inherits Global.System.Data.DataRow
        
        Private tableistCenter As istCenterDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCenter = CType(Me.Table,istCenterDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCenterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istCenterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istCenterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istCenterRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationTurnDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnresturn_DateFrom As Global.System.Data.DataColumn
        
        Private columnresturn_DateTo As Global.System.Data.DataColumn
        
        Private columnresturn_SysActive As Global.System.Data.DataColumn
        
        Private columnresturn_Name As Global.System.Data.DataColumn
        
        Private columnresturn_res_TechId As Global.System.Data.DataColumn
        
        Private columnresturn_UniId As Global.System.Data.DataColumn
        
        Private columnresturn_UniId_DataSet As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istReservationTurn")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property resturn_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property resturn_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property resturn_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property resturn_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_Name
            End Get
        End Property
        
        Friend ReadOnly Property resturn_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property resturn_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_UniId
            End Get
        End Property
        
        Friend ReadOnly Property resturn_UniId_DataSetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_UniId_DataSet
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istReservationTurnRow
            Get
                Return CType(Me.Rows(index),istReservationTurnRow)
            End Get
        End Property
        
        Public Event istReservationTurnRowDeleting As istReservationTurnRowChangeEventHandler
        
        Public Event istReservationTurnRowDeleted As istReservationTurnRowChangeEventHandler
        
        Public Event istReservationTurnRowChanging As istReservationTurnRowChangeEventHandler
        
        Public Event istReservationTurnRowChanged As istReservationTurnRowChangeEventHandler
        
        Public Overloads Sub AddistReservationTurnRow(ByVal row As istReservationTurnRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istReservationTurnDataTable = CType(MyBase.Clone,istReservationTurnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istReservationTurnDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnresturn_DateFrom = MyBase.Columns("resturn_DateFrom")
            Me.columnresturn_DateTo = MyBase.Columns("resturn_DateTo")
            Me.columnresturn_SysActive = MyBase.Columns("resturn_SysActive")
            Me.columnresturn_Name = MyBase.Columns("resturn_Name")
            Me.columnresturn_res_TechId = MyBase.Columns("resturn_res_TechId")
            Me.columnresturn_UniId = MyBase.Columns("resturn_UniId")
            Me.columnresturn_UniId_DataSet = MyBase.Columns("resturn_UniId_DataSet")
        End Sub
        
        Private Sub InitClass()
            Me.columnresturn_DateFrom = New Global.System.Data.DataColumn("resturn_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_DateFrom)
            Me.columnresturn_DateTo = New Global.System.Data.DataColumn("resturn_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_DateTo)
            Me.columnresturn_SysActive = New Global.System.Data.DataColumn("resturn_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_SysActive)
            Me.columnresturn_Name = New Global.System.Data.DataColumn("resturn_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_Name)
            Me.columnresturn_res_TechId = New Global.System.Data.DataColumn("resturn_res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_res_TechId)
            Me.columnresturn_UniId = New Global.System.Data.DataColumn("resturn_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_UniId)
            Me.columnresturn_UniId.AutoIncrement = True
            Me.columnresturn_UniId.AutoIncrementSeed = -1
            Me.columnresturn_UniId.AutoIncrementStep = -1
            Me.columnresturn_UniId_DataSet = New Global.System.Data.DataColumn("resturn_UniId_DataSet", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_UniId_DataSet)
            MyBase.Columns.Add(New Global.System.Data.DataColumn("resturn_HeadCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element) With {.DefaultValue = 0})
        End Sub
        
        Public Function NewistReservationTurnRow() As istReservationTurnRow
            Return CType(Me.NewRow,istReservationTurnRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istReservationTurnRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istReservationTurnRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istReservationTurnRowChangedEvent) Is Nothing) Then
                RaiseEvent istReservationTurnRowChanged(Me, New istReservationTurnRowChangeEvent(CType(e.Row,istReservationTurnRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istReservationTurnRowChangingEvent) Is Nothing) Then
                RaiseEvent istReservationTurnRowChanging(Me, New istReservationTurnRowChangeEvent(CType(e.Row,istReservationTurnRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istReservationTurnRowDeletedEvent) Is Nothing) Then
                RaiseEvent istReservationTurnRowDeleted(Me, New istReservationTurnRowChangeEvent(CType(e.Row,istReservationTurnRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istReservationTurnRowDeletingEvent) Is Nothing) Then
                RaiseEvent istReservationTurnRowDeleting(Me, New istReservationTurnRowChangeEvent(CType(e.Row,istReservationTurnRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistReservationTurnRow(ByVal row As istReservationTurnRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationTurnRow
        Inherits Global.System.Data.DataRow
        
        Private tableistReservationTurn As istReservationTurnDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistReservationTurn = CType(Me.Table,istReservationTurnDataTable)
        End Sub
        
        Public Property resturn_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistReservationTurn.resturn_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationTurn.resturn_DateFromColumn) = value
            End Set
        End Property
        
        Public Property resturn_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistReservationTurn.resturn_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationTurn.resturn_DateToColumn) = value
            End Set
        End Property
        
        Public Property resturn_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservationTurn.resturn_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationTurn.resturn_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property resturn_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationTurn.resturn_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationTurn.resturn_NameColumn) = value
            End Set
        End Property
        
        Public Property resturn_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationTurn.resturn_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationTurn.resturn_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property resturn_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationTurn.resturn_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationTurn.resturn_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resturn_UniId_DataSet() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationTurn.resturn_UniId_DataSetColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationTurn.resturn_UniId_DataSetColumn) = value
            End Set
        End Property
        
        Public Function Isresturn_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableistReservationTurn.resturn_DateFromColumn)
        End Function
        
        Public Sub Setresturn_DateFromNull()
            Me(Me.tableistReservationTurn.resturn_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_DateToNull() As Boolean
            Return Me.IsNull(Me.tableistReservationTurn.resturn_DateToColumn)
        End Function
        
        Public Sub Setresturn_DateToNull()
            Me(Me.tableistReservationTurn.resturn_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistReservationTurn.resturn_SysActiveColumn)
        End Function
        
        Public Sub Setresturn_SysActiveNull()
            Me(Me.tableistReservationTurn.resturn_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_NameNull() As Boolean
            Return Me.IsNull(Me.tableistReservationTurn.resturn_NameColumn)
        End Function
        
        Public Sub Setresturn_NameNull()
            Me(Me.tableistReservationTurn.resturn_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationTurn.resturn_res_TechIdColumn)
        End Function
        
        Public Sub Setresturn_res_TechIdNull()
            Me(Me.tableistReservationTurn.resturn_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationTurn.resturn_UniIdColumn)
        End Function
        
        Public Sub Setresturn_UniIdNull()
            Me(Me.tableistReservationTurn.resturn_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_UniId_DataSetNull() As Boolean
            Return Me.IsNull(Me.tableistReservationTurn.resturn_UniId_DataSetColumn)
        End Function
        
        Public Sub Setresturn_UniId_DataSetNull()
            Me(Me.tableistReservationTurn.resturn_UniId_DataSetColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationTurnRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istReservationTurnRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istReservationTurnRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istReservationTurnRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationPassengerTurnDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnrespassturn_resturn_UniId As Global.System.Data.DataColumn
        
        Private columnrespassturn_respass_UniId As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istReservationPassengerTurn")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_resturn_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_resturn_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_respass_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_respass_UniId
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istReservationPassengerTurnRow
            Get
                Return CType(Me.Rows(index),istReservationPassengerTurnRow)
            End Get
        End Property
        
        Public Event istReservationPassengerTurnRowDeleting As istReservationPassengerTurnRowChangeEventHandler
        
        Public Event istReservationPassengerTurnRowDeleted As istReservationPassengerTurnRowChangeEventHandler
        
        Public Event istReservationPassengerTurnRowChanging As istReservationPassengerTurnRowChangeEventHandler
        
        Public Event istReservationPassengerTurnRowChanged As istReservationPassengerTurnRowChangeEventHandler
        
        Public Overloads Sub AddistReservationPassengerTurnRow(ByVal row As istReservationPassengerTurnRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istReservationPassengerTurnDataTable = CType(MyBase.Clone,istReservationPassengerTurnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istReservationPassengerTurnDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnrespassturn_resturn_UniId = MyBase.Columns("respassturn_resturn_UniId")
            Me.columnrespassturn_respass_UniId = MyBase.Columns("respassturn_respass_UniId")
        End Sub
        
        Private Sub InitClass()
            Me.columnrespassturn_resturn_UniId = New Global.System.Data.DataColumn("respassturn_resturn_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_resturn_UniId)
            Me.columnrespassturn_respass_UniId = New Global.System.Data.DataColumn("respassturn_respass_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_respass_UniId)
            MyBase.Columns.Add("respassturn_UniId", GetType(Integer))
            MyBase.Columns.Add("respassturn_SysActive", GetType(Boolean))
            MyBase.Columns.Add("respassturn_res_TechId", GetType(Integer))
            MyBase.Columns("respassturn_UniId").AutoIncrement = True
            MyBase.Columns("respassturn_UniId").AutoIncrementSeed = -1
            MyBase.Columns("respassturn_UniId").AutoIncrementStep = -1
        End Sub
        
        Public Function NewistReservationPassengerTurnRow() As istReservationPassengerTurnRow
            Return CType(Me.NewRow,istReservationPassengerTurnRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istReservationPassengerTurnRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istReservationPassengerTurnRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istReservationPassengerTurnRowChangedEvent) Is Nothing) Then
                RaiseEvent istReservationPassengerTurnRowChanged(Me, New istReservationPassengerTurnRowChangeEvent(CType(e.Row,istReservationPassengerTurnRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istReservationPassengerTurnRowChangingEvent) Is Nothing) Then
                RaiseEvent istReservationPassengerTurnRowChanging(Me, New istReservationPassengerTurnRowChangeEvent(CType(e.Row,istReservationPassengerTurnRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istReservationPassengerTurnRowDeletedEvent) Is Nothing) Then
                RaiseEvent istReservationPassengerTurnRowDeleted(Me, New istReservationPassengerTurnRowChangeEvent(CType(e.Row,istReservationPassengerTurnRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istReservationPassengerTurnRowDeletingEvent) Is Nothing) Then
                RaiseEvent istReservationPassengerTurnRowDeleting(Me, New istReservationPassengerTurnRowChangeEvent(CType(e.Row,istReservationPassengerTurnRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistReservationPassengerTurnRow(ByVal row As istReservationPassengerTurnRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationPassengerTurnRow
        Inherits Global.System.Data.DataRow
        
        Private tableistReservationPassengerTurn As istReservationPassengerTurnDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistReservationPassengerTurn = CType(Me.Table,istReservationPassengerTurnDataTable)
        End Sub
        
        Public Property respassturn_resturn_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationPassengerTurn.respassturn_resturn_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationPassengerTurn.respassturn_resturn_UniIdColumn) = value
            End Set
        End Property
        
        Public Property respassturn_respass_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationPassengerTurn.respassturn_respass_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationPassengerTurn.respassturn_respass_UniIdColumn) = value
            End Set
        End Property
        
        Public Function Isrespassturn_resturn_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassengerTurn.respassturn_resturn_UniIdColumn)
        End Function
        
        Public Sub Setrespassturn_resturn_UniIdNull()
            Me(Me.tableistReservationPassengerTurn.respassturn_resturn_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespassturn_respass_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassengerTurn.respassturn_respass_UniIdColumn)
        End Function
        
        Public Sub Setrespassturn_respass_UniIdNull()
            Me(Me.tableistReservationPassengerTurn.respassturn_respass_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationPassengerTurnRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istReservationPassengerTurnRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istReservationPassengerTurnRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istReservationPassengerTurnRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istTransportType")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTransportTypeRow
            Get
                Return CType(Me.Rows(index),istTransportTypeRow)
            End Get
        End Property
        
        Public Event istTransportTypeRowDeleting As istTransportTypeRowChangeEventHandler
        
        Public Event istTransportTypeRowDeleted As istTransportTypeRowChangeEventHandler
        
        Public Event istTransportTypeRowChanging As istTransportTypeRowChangeEventHandler
        
        Public Event istTransportTypeRowChanged As istTransportTypeRowChangeEventHandler
        
        Public Overloads Sub AddistTransportTypeRow(ByVal row As istTransportTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTransportTypeDataTable = CType(MyBase.Clone,istTransportTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTransportTypeDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistTransportTypeRow() As istTransportTypeRow
            Return CType(Me.NewRow,istTransportTypeRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTransportTypeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTransportTypeRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istTransportTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent istTransportTypeRowChanged(Me, New istTransportTypeRowChangeEvent(CType(e.Row,istTransportTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istTransportTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent istTransportTypeRowChanging(Me, New istTransportTypeRowChangeEvent(CType(e.Row,istTransportTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istTransportTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent istTransportTypeRowDeleted(Me, New istTransportTypeRowChangeEvent(CType(e.Row,istTransportTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istTransportTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent istTransportTypeRowDeleting(Me, New istTransportTypeRowChangeEvent(CType(e.Row,istTransportTypeRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistTransportTypeRow(ByVal row As istTransportTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableistTransportType As istTransportTypeDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTransportType = CType(Me.Table,istTransportTypeDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istTransportTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istTransportTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istTransportTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomodationSupplyTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istAccomodationSupplyType")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAccomodationSupplyTypeRow
            Get
                Return CType(Me.Rows(index),istAccomodationSupplyTypeRow)
            End Get
        End Property
        
        Public Event istAccomodationSupplyTypeRowDeleting As istAccomodationSupplyTypeRowChangeEventHandler
        
        Public Event istAccomodationSupplyTypeRowDeleted As istAccomodationSupplyTypeRowChangeEventHandler
        
        Public Event istAccomodationSupplyTypeRowChanging As istAccomodationSupplyTypeRowChangeEventHandler
        
        Public Event istAccomodationSupplyTypeRowChanged As istAccomodationSupplyTypeRowChangeEventHandler
        
        Public Overloads Sub AddistAccomodationSupplyTypeRow(ByVal row As istAccomodationSupplyTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAccomodationSupplyTypeDataTable = CType(MyBase.Clone,istAccomodationSupplyTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAccomodationSupplyTypeDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistAccomodationSupplyTypeRow() As istAccomodationSupplyTypeRow
            Return CType(Me.NewRow,istAccomodationSupplyTypeRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAccomodationSupplyTypeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAccomodationSupplyTypeRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istAccomodationSupplyTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent istAccomodationSupplyTypeRowChanged(Me, New istAccomodationSupplyTypeRowChangeEvent(CType(e.Row,istAccomodationSupplyTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istAccomodationSupplyTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent istAccomodationSupplyTypeRowChanging(Me, New istAccomodationSupplyTypeRowChangeEvent(CType(e.Row,istAccomodationSupplyTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istAccomodationSupplyTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent istAccomodationSupplyTypeRowDeleted(Me, New istAccomodationSupplyTypeRowChangeEvent(CType(e.Row,istAccomodationSupplyTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istAccomodationSupplyTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent istAccomodationSupplyTypeRowDeleting(Me, New istAccomodationSupplyTypeRowChangeEvent(CType(e.Row,istAccomodationSupplyTypeRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistAccomodationSupplyTypeRow(ByVal row As istAccomodationSupplyTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomodationSupplyTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableistAccomodationSupplyType As istAccomodationSupplyTypeDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAccomodationSupplyType = CType(Me.Table,istAccomodationSupplyTypeDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomodationSupplyTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istAccomodationSupplyTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istAccomodationSupplyTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istAccomodationSupplyTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomodationRoomTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istAccomodationRoomType")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAccomodationRoomTypeRow
            Get
                Return CType(Me.Rows(index),istAccomodationRoomTypeRow)
            End Get
        End Property
        
        Public Event istAccomodationRoomTypeRowDeleting As istAccomodationRoomTypeRowChangeEventHandler
        
        Public Event istAccomodationRoomTypeRowDeleted As istAccomodationRoomTypeRowChangeEventHandler
        
        Public Event istAccomodationRoomTypeRowChanging As istAccomodationRoomTypeRowChangeEventHandler
        
        Public Event istAccomodationRoomTypeRowChanged As istAccomodationRoomTypeRowChangeEventHandler
        
        Public Overloads Sub AddistAccomodationRoomTypeRow(ByVal row As istAccomodationRoomTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAccomodationRoomTypeDataTable = CType(MyBase.Clone,istAccomodationRoomTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAccomodationRoomTypeDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistAccomodationRoomTypeRow() As istAccomodationRoomTypeRow
            Return CType(Me.NewRow,istAccomodationRoomTypeRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAccomodationRoomTypeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAccomodationRoomTypeRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istAccomodationRoomTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent istAccomodationRoomTypeRowChanged(Me, New istAccomodationRoomTypeRowChangeEvent(CType(e.Row,istAccomodationRoomTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istAccomodationRoomTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent istAccomodationRoomTypeRowChanging(Me, New istAccomodationRoomTypeRowChangeEvent(CType(e.Row,istAccomodationRoomTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istAccomodationRoomTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent istAccomodationRoomTypeRowDeleted(Me, New istAccomodationRoomTypeRowChangeEvent(CType(e.Row,istAccomodationRoomTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istAccomodationRoomTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent istAccomodationRoomTypeRowDeleting(Me, New istAccomodationRoomTypeRowChangeEvent(CType(e.Row,istAccomodationRoomTypeRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistAccomodationRoomTypeRow(ByVal row As istAccomodationRoomTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomodationRoomTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableistAccomodationRoomType As istAccomodationRoomTypeDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAccomodationRoomType = CType(Me.Table,istAccomodationRoomTypeDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomodationRoomTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istAccomodationRoomTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istAccomodationRoomTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istAccomodationRoomTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istUnitTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istUnitType")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istUnitTypeRow
            Get
                Return CType(Me.Rows(index),istUnitTypeRow)
            End Get
        End Property
        
        Public Event istUnitTypeRowDeleting As istUnitTypeRowChangeEventHandler
        
        Public Event istUnitTypeRowDeleted As istUnitTypeRowChangeEventHandler
        
        Public Event istUnitTypeRowChanging As istUnitTypeRowChangeEventHandler
        
        Public Event istUnitTypeRowChanged As istUnitTypeRowChangeEventHandler
        
        Public Overloads Sub AddistUnitTypeRow(ByVal row As istUnitTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istUnitTypeDataTable = CType(MyBase.Clone,istUnitTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istUnitTypeDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistUnitTypeRow() As istUnitTypeRow
            Return CType(Me.NewRow,istUnitTypeRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istUnitTypeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istUnitTypeRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istUnitTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent istUnitTypeRowChanged(Me, New istUnitTypeRowChangeEvent(CType(e.Row,istUnitTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istUnitTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent istUnitTypeRowChanging(Me, New istUnitTypeRowChangeEvent(CType(e.Row,istUnitTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istUnitTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent istUnitTypeRowDeleted(Me, New istUnitTypeRowChangeEvent(CType(e.Row,istUnitTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istUnitTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent istUnitTypeRowDeleting(Me, New istUnitTypeRowChangeEvent(CType(e.Row,istUnitTypeRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistUnitTypeRow(ByVal row As istUnitTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istUnitTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableistUnitType As istUnitTypeDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistUnitType = CType(Me.Table,istUnitTypeDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istUnitTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istUnitTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istUnitTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istUnitTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomContAccomDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istAccomContAccom")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAccomContAccomRow
            Get
                Return CType(Me.Rows(index),istAccomContAccomRow)
            End Get
        End Property
        
        Public Event istAccomContAccomRowDeleting As istAccomContAccomRowChangeEventHandler
        
        Public Event istAccomContAccomRowDeleted As istAccomContAccomRowChangeEventHandler
        
        Public Event istAccomContAccomRowChanging As istAccomContAccomRowChangeEventHandler
        
        Public Event istAccomContAccomRowChanged As istAccomContAccomRowChangeEventHandler
        
        Public Overloads Sub AddistAccomContAccomRow(ByVal row As istAccomContAccomRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAccomContAccomDataTable = CType(MyBase.Clone,istAccomContAccomDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAccomContAccomDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistAccomContAccomRow() As istAccomContAccomRow
            Return CType(Me.NewRow,istAccomContAccomRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAccomContAccomRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAccomContAccomRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istAccomContAccomRowChangedEvent) Is Nothing) Then
                RaiseEvent istAccomContAccomRowChanged(Me, New istAccomContAccomRowChangeEvent(CType(e.Row,istAccomContAccomRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istAccomContAccomRowChangingEvent) Is Nothing) Then
                RaiseEvent istAccomContAccomRowChanging(Me, New istAccomContAccomRowChangeEvent(CType(e.Row,istAccomContAccomRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istAccomContAccomRowDeletedEvent) Is Nothing) Then
                RaiseEvent istAccomContAccomRowDeleted(Me, New istAccomContAccomRowChangeEvent(CType(e.Row,istAccomContAccomRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istAccomContAccomRowDeletingEvent) Is Nothing) Then
                RaiseEvent istAccomContAccomRowDeleting(Me, New istAccomContAccomRowChangeEvent(CType(e.Row,istAccomContAccomRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistAccomContAccomRow(ByVal row As istAccomContAccomRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomContAccomRow
        Inherits Global.System.Data.DataRow
        
        Private tableistAccomContAccom As istAccomContAccomDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAccomContAccom = CType(Me.Table,istAccomContAccomDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomContAccomRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istAccomContAccomRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istAccomContAccomRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istAccomContAccomRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomContRoomDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istAccomContRoom")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAccomContRoomRow
            Get
                Return CType(Me.Rows(index),istAccomContRoomRow)
            End Get
        End Property
        
        Public Event istAccomContRoomRowDeleting As istAccomContRoomRowChangeEventHandler
        
        Public Event istAccomContRoomRowDeleted As istAccomContRoomRowChangeEventHandler
        
        Public Event istAccomContRoomRowChanging As istAccomContRoomRowChangeEventHandler
        
        Public Event istAccomContRoomRowChanged As istAccomContRoomRowChangeEventHandler
        
        Public Overloads Sub AddistAccomContRoomRow(ByVal row As istAccomContRoomRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAccomContRoomDataTable = CType(MyBase.Clone,istAccomContRoomDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAccomContRoomDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistAccomContRoomRow() As istAccomContRoomRow
            Return CType(Me.NewRow,istAccomContRoomRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAccomContRoomRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAccomContRoomRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istAccomContRoomRowChangedEvent) Is Nothing) Then
                RaiseEvent istAccomContRoomRowChanged(Me, New istAccomContRoomRowChangeEvent(CType(e.Row,istAccomContRoomRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istAccomContRoomRowChangingEvent) Is Nothing) Then
                RaiseEvent istAccomContRoomRowChanging(Me, New istAccomContRoomRowChangeEvent(CType(e.Row,istAccomContRoomRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istAccomContRoomRowDeletedEvent) Is Nothing) Then
                RaiseEvent istAccomContRoomRowDeleted(Me, New istAccomContRoomRowChangeEvent(CType(e.Row,istAccomContRoomRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istAccomContRoomRowDeletingEvent) Is Nothing) Then
                RaiseEvent istAccomContRoomRowDeleting(Me, New istAccomContRoomRowChangeEvent(CType(e.Row,istAccomContRoomRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistAccomContRoomRow(ByVal row As istAccomContRoomRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomContRoomRow
        Inherits Global.System.Data.DataRow
        
        Private tableistAccomContRoom As istAccomContRoomDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAccomContRoom = CType(Me.Table,istAccomContRoomDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomContRoomRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istAccomContRoomRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istAccomContRoomRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istAccomContRoomRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istRealizeServiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("istRealizeService")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istRealizeServiceRow
            Get
                Return CType(Me.Rows(index),istRealizeServiceRow)
            End Get
        End Property
        
        Public Event istRealizeServiceRowDeleting As istRealizeServiceRowChangeEventHandler
        
        Public Event istRealizeServiceRowDeleted As istRealizeServiceRowChangeEventHandler
        
        Public Event istRealizeServiceRowChanging As istRealizeServiceRowChangeEventHandler
        
        Public Event istRealizeServiceRowChanged As istRealizeServiceRowChangeEventHandler
        
        Public Overloads Sub AddistRealizeServiceRow(ByVal row As istRealizeServiceRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istRealizeServiceDataTable = CType(MyBase.Clone,istRealizeServiceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istRealizeServiceDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Public Function NewistRealizeServiceRow() As istRealizeServiceRow
            Return CType(Me.NewRow,istRealizeServiceRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istRealizeServiceRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istRealizeServiceRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istRealizeServiceRowChangedEvent) Is Nothing) Then
                RaiseEvent istRealizeServiceRowChanged(Me, New istRealizeServiceRowChangeEvent(CType(e.Row,istRealizeServiceRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istRealizeServiceRowChangingEvent) Is Nothing) Then
                RaiseEvent istRealizeServiceRowChanging(Me, New istRealizeServiceRowChangeEvent(CType(e.Row,istRealizeServiceRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istRealizeServiceRowDeletedEvent) Is Nothing) Then
                RaiseEvent istRealizeServiceRowDeleted(Me, New istRealizeServiceRowChangeEvent(CType(e.Row,istRealizeServiceRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istRealizeServiceRowDeletingEvent) Is Nothing) Then
                RaiseEvent istRealizeServiceRowDeleting(Me, New istRealizeServiceRowChangeEvent(CType(e.Row,istRealizeServiceRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistRealizeServiceRow(ByVal row As istRealizeServiceRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istRealizeServiceRow
        Inherits Global.System.Data.DataRow
        
        Private tableistRealizeService As istRealizeServiceDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistRealizeService = CType(Me.Table,istRealizeServiceDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istRealizeServiceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istRealizeServiceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istRealizeServiceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istRealizeServiceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class isvResTicketDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIndulasIdeje As Global.System.Data.DataColumn
        
        Private columnErkezesIdeje As Global.System.Data.DataColumn
        
        Private columntranscont_DateTimeFrom As Global.System.Data.DataColumn
        
        Private columntranscont_DateTimeTo As Global.System.Data.DataColumn
        
        Private columnresdet_res_TechId As Global.System.Data.DataColumn
        
        Private columntransstation_UniId_Arrival As Global.System.Data.DataColumn
        
        Private columnTalalkozasIdeje As Global.System.Data.DataColumn
        
        Private columnairport_Name_Departure As Global.System.Data.DataColumn
        
        Private columnairport_Name_Arrival As Global.System.Data.DataColumn
        
        Private columntransline_transtype_UniId As Global.System.Data.DataColumn
        
        Private columntransline_Name As Global.System.Data.DataColumn
        
        Private columntransline_Number As Global.System.Data.DataColumn
        
        Private columnIndulasHelye As Global.System.Data.DataColumn
        
        Private columnErkezesHelye As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("isvResTicket")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property IndulasIdejeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndulasIdeje
            End Get
        End Property
        
        Friend ReadOnly Property ErkezesIdejeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErkezesIdeje
            End Get
        End Property
        
        Friend ReadOnly Property transcont_DateTimeFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranscont_DateTimeFrom
            End Get
        End Property
        
        Friend ReadOnly Property transcont_DateTimeToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranscont_DateTimeTo
            End Get
        End Property
        
        Friend ReadOnly Property resdet_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property transstation_UniId_ArrivalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstation_UniId_Arrival
            End Get
        End Property
        
        Friend ReadOnly Property TalalkozasIdejeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalalkozasIdeje
            End Get
        End Property
        
        Friend ReadOnly Property airport_Name_DepartureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairport_Name_Departure
            End Get
        End Property
        
        Friend ReadOnly Property airport_Name_ArrivalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairport_Name_Arrival
            End Get
        End Property
        
        Friend ReadOnly Property transline_transtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_transtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property transline_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_Name
            End Get
        End Property
        
        Friend ReadOnly Property transline_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_Number
            End Get
        End Property
        
        Friend ReadOnly Property IndulasHelyeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndulasHelye
            End Get
        End Property
        
        Friend ReadOnly Property ErkezesHelyeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErkezesHelye
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As isvResTicketRow
            Get
                Return CType(Me.Rows(index),isvResTicketRow)
            End Get
        End Property
        
        Public Event isvResTicketRowDeleting As isvResTicketRowChangeEventHandler
        
        Public Event isvResTicketRowDeleted As isvResTicketRowChangeEventHandler
        
        Public Event isvResTicketRowChanging As isvResTicketRowChangeEventHandler
        
        Public Event isvResTicketRowChanged As isvResTicketRowChangeEventHandler
        
        Public Overloads Sub AddisvResTicketRow(ByVal row As isvResTicketRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvResTicketDataTable = CType(MyBase.Clone,isvResTicketDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvResTicketDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnIndulasIdeje = MyBase.Columns("IndulasIdeje")
            Me.columnErkezesIdeje = MyBase.Columns("ErkezesIdeje")
            Me.columntranscont_DateTimeFrom = MyBase.Columns("transcont_DateTimeFrom")
            Me.columntranscont_DateTimeTo = MyBase.Columns("transcont_DateTimeTo")
            Me.columnresdet_res_TechId = MyBase.Columns("resdet_res_TechId")
            Me.columntransstation_UniId_Arrival = MyBase.Columns("transstation_UniId_Arrival")
            Me.columnTalalkozasIdeje = MyBase.Columns("TalalkozasIdeje")
            Me.columnairport_Name_Departure = MyBase.Columns("airport_Name_Departure")
            Me.columnairport_Name_Arrival = MyBase.Columns("airport_Name_Arrival")
            Me.columntransline_transtype_UniId = MyBase.Columns("transline_transtype_UniId")
            Me.columntransline_Name = MyBase.Columns("transline_Name")
            Me.columntransline_Number = MyBase.Columns("transline_Number")
            Me.columnIndulasHelye = MyBase.Columns("IndulasHelye")
            Me.columnErkezesHelye = MyBase.Columns("ErkezesHelye")
        End Sub
        
        Private Sub InitClass()
            Me.columnIndulasIdeje = New Global.System.Data.DataColumn("IndulasIdeje", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndulasIdeje)
            Me.columnErkezesIdeje = New Global.System.Data.DataColumn("ErkezesIdeje", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErkezesIdeje)
            Me.columntranscont_DateTimeFrom = New Global.System.Data.DataColumn("transcont_DateTimeFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_DateTimeFrom)
            Me.columntranscont_DateTimeTo = New Global.System.Data.DataColumn("transcont_DateTimeTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_DateTimeTo)
            Me.columnresdet_res_TechId = New Global.System.Data.DataColumn("resdet_res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_res_TechId)
            Me.columntransstation_UniId_Arrival = New Global.System.Data.DataColumn("transstation_UniId_Arrival", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstation_UniId_Arrival)
            Me.columnTalalkozasIdeje = New Global.System.Data.DataColumn("TalalkozasIdeje", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTalalkozasIdeje)
            Me.columnairport_Name_Departure = New Global.System.Data.DataColumn("airport_Name_Departure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairport_Name_Departure)
            Me.columnairport_Name_Arrival = New Global.System.Data.DataColumn("airport_Name_Arrival", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairport_Name_Arrival)
            Me.columntransline_transtype_UniId = New Global.System.Data.DataColumn("transline_transtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_transtype_UniId)
            Me.columntransline_Name = New Global.System.Data.DataColumn("transline_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_Name)
            Me.columntransline_Number = New Global.System.Data.DataColumn("transline_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_Number)
            Me.columnIndulasHelye = New Global.System.Data.DataColumn("IndulasHelye", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndulasHelye)
            Me.columnErkezesHelye = New Global.System.Data.DataColumn("ErkezesHelye", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErkezesHelye)
        End Sub
        
        Public Function NewisvResTicketRow() As isvResTicketRow
            Return CType(Me.NewRow,isvResTicketRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvResTicketRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvResTicketRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.isvResTicketRowChangedEvent) Is Nothing) Then
                RaiseEvent isvResTicketRowChanged(Me, New isvResTicketRowChangeEvent(CType(e.Row,isvResTicketRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.isvResTicketRowChangingEvent) Is Nothing) Then
                RaiseEvent isvResTicketRowChanging(Me, New isvResTicketRowChangeEvent(CType(e.Row,isvResTicketRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.isvResTicketRowDeletedEvent) Is Nothing) Then
                RaiseEvent isvResTicketRowDeleted(Me, New isvResTicketRowChangeEvent(CType(e.Row,isvResTicketRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.isvResTicketRowDeletingEvent) Is Nothing) Then
                RaiseEvent isvResTicketRowDeleting(Me, New isvResTicketRowChangeEvent(CType(e.Row,isvResTicketRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveisvResTicketRow(ByVal row As isvResTicketRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    Partial Public Class isvResTicketRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvResTicket = CType(Me.Table,isvResTicketDataTable)
        End Sub
        Public Property IndulasIdeje() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvResTicket.IndulasIdejeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvResTicket.IndulasIdejeColumn) = value
            End Set
        End Property
        Public Property ErkezesIdeje() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvResTicket.ErkezesIdejeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvResTicket.ErkezesIdejeColumn) = value
            End Set
        End Property
        Public Property transcont_DateTimeFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvResTicket.transcont_DateTimeFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvResTicket.transcont_DateTimeFromColumn) = value
            End Set
        End Property
        Public Property transcont_DateTimeTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvResTicket.transcont_DateTimeToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvResTicket.transcont_DateTimeToColumn) = value
            End Set
        End Property
        Public Property resdet_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvResTicket.resdet_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvResTicket.resdet_res_TechIdColumn) = value
            End Set
        End Property
        Public Property transstation_UniId_Arrival() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvResTicket.transstation_UniId_ArrivalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvResTicket.transstation_UniId_ArrivalColumn) = value
            End Set
        End Property
        Public Property transline_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvResTicket.transline_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvResTicket.transline_NameColumn) = value
            End Set
        End Property
        Public Property transline_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvResTicket.transline_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvResTicket.transline_NumberColumn) = value
            End Set
        End Property
        Public Property IndulasHelye() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvResTicket.IndulasHelyeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvResTicket.IndulasHelyeColumn) = value
            End Set
        End Property
        Public Property ErkezesHelye() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvResTicket.ErkezesHelyeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvResTicket.ErkezesHelyeColumn) = value
            End Set
        End Property
    End Class

End Class
