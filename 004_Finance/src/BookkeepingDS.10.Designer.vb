Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_InsuranceInvoiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub InitVars()
            Me.columninsinv_UniId = MyBase.Columns("insinv_UniId")
            Me.columninsinv_SysActive = MyBase.Columns("insinv_SysActive")
            Me.columninsinv_Name = MyBase.Columns("insinv_Name")
            Me.columninsinv_Postcode = MyBase.Columns("insinv_Postcode")
            Me.columninsinv_City = MyBase.Columns("insinv_City")
            Me.columninsinv_Address = MyBase.Columns("insinv_Address")
            Me.columninsinv_country_UniId = MyBase.Columns("insinv_country_UniId")
            Me.columninsinv_MakeOutDate = MyBase.Columns("insinv_MakeOutDate")
            Me.columninsinv_FulfilmentDateFrom = MyBase.Columns("insinv_FulfilmentDateFrom")
            Me.columninsinv_FulfilmentDateTo = MyBase.Columns("insinv_FulfilmentDateTo")
            Me.columninsinv_DeadlineDate = MyBase.Columns("insinv_DeadlineDate")
            Me.columninsinv_PaymentDate = MyBase.Columns("insinv_PaymentDate")
            Me.columninsinv_StornoDate = MyBase.Columns("insinv_StornoDate")
            Me.columninsinv_Printed = MyBase.Columns("insinv_Printed")
            Me.columninsinv_PrintCount = MyBase.Columns("insinv_PrintCount")
            Me.columninsinv_Storno = MyBase.Columns("insinv_Storno")
            Me.columninsinv_Comment = MyBase.Columns("insinv_Comment")
            Me.columninsinv_StornoNumber = MyBase.Columns("insinv_StornoNumber")
            Me.columninsinv_Number = MyBase.Columns("insinv_Number")
            Me.columninsinv_office_TechId = MyBase.Columns("insinv_office_TechId")
            Me.columninsinv_user_TechId = MyBase.Columns("insinv_user_TechId")
            Me.columninsinv_payment_UniId = MyBase.Columns("insinv_payment_UniId")
            Me.columninsinv_Price = MyBase.Columns("insinv_Price")
            Me.columninsinv_insco_TechId = MyBase.Columns("insinv_insco_TechId")
            Me.columninsinv_Paid = MyBase.Columns("insinv_Paid")
            Me.columninsinv_curr_UniId = MyBase.Columns("insinv_curr_UniId")
            Me.columninsinv_Delivered = MyBase.Columns("insinv_Delivered")
            Me.columninsinv_DeliveredDate = MyBase.Columns("insinv_DeliveredDate")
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
            Me.columninsco_UniId = MyBase.Columns("insco_UniId")
            Me.columninsco_TechId = MyBase.Columns("insco_TechId")
            Me.columninsco_SysActive = MyBase.Columns("insco_SysActive")
            Me.columninsco_Name = MyBase.Columns("insco_Name")
            Me.columninsco_CompanyName = MyBase.Columns("insco_CompanyName")
            Me.columninsco_PostCode = MyBase.Columns("insco_PostCode")
            Me.columninsco_city_UniId = MyBase.Columns("insco_city_UniId")
            Me.columninsco_Address = MyBase.Columns("insco_Address")
            Me.columninsco_Email = MyBase.Columns("insco_Email")
            Me.columninsco_Fax = MyBase.Columns("insco_Fax")
            Me.columninsco_Telephone = MyBase.Columns("insco_Telephone")
            Me.columninsco_Active = MyBase.Columns("insco_Active")
            Me.columninsco_InvoiceEnabled = MyBase.Columns("insco_InvoiceEnabled")
            Me.columninsco_InvoiceStorno = MyBase.Columns("insco_InvoiceStorno")
            Me.columninsco_CenterCode = MyBase.Columns("insco_CenterCode")
            Me.columninsco_TAXNumber = MyBase.Columns("insco_TAXNumber")
            Me.columninsinvdet_UniId = MyBase.Columns("insinvdet_UniId")
            Me.columninsinvdet_TechId = MyBase.Columns("insinvdet_TechId")
            Me.columninsinvdet_SysActive = MyBase.Columns("insinvdet_SysActive")
            Me.columninsinvdet_insinv_UniId = MyBase.Columns("insinvdet_insinv_UniId")
            Me.columninsinvdet_InsNumber = MyBase.Columns("insinvdet_InsNumber")
            Me.columninsinvdet_Price = MyBase.Columns("insinvdet_Price")
            Me.columninsinvdet_Amount = MyBase.Columns("insinvdet_Amount")
            Me.columninsinvdet_Name = MyBase.Columns("insinvdet_Name")
            Me.columninsinvdet_SumPrice = MyBase.Columns("insinvdet_SumPrice")
            Me.columninsinvdet_Constant = MyBase.Columns("insinvdet_Constant")
            Me.columninsinvdet_ins_UniId = MyBase.Columns("insinvdet_ins_UniId")
        End Sub

        Private Sub InitClass()
            Me.columninsinv_UniId = New Global.System.Data.DataColumn("insinv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_UniId)
            Me.columninsinv_SysActive = New Global.System.Data.DataColumn("insinv_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_SysActive)
            Me.columninsinv_Name = New Global.System.Data.DataColumn("insinv_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Name)
            Me.columninsinv_Postcode = New Global.System.Data.DataColumn("insinv_Postcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Postcode)
            Me.columninsinv_City = New Global.System.Data.DataColumn("insinv_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_City)
            Me.columninsinv_Address = New Global.System.Data.DataColumn("insinv_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Address)
            Me.columninsinv_country_UniId = New Global.System.Data.DataColumn("insinv_country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_country_UniId)
            Me.columninsinv_MakeOutDate = New Global.System.Data.DataColumn("insinv_MakeOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_MakeOutDate)
            Me.columninsinv_FulfilmentDateFrom = New Global.System.Data.DataColumn("insinv_FulfilmentDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_FulfilmentDateFrom)
            Me.columninsinv_FulfilmentDateTo = New Global.System.Data.DataColumn("insinv_FulfilmentDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_FulfilmentDateTo)
            Me.columninsinv_DeadlineDate = New Global.System.Data.DataColumn("insinv_DeadlineDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_DeadlineDate)
            Me.columninsinv_PaymentDate = New Global.System.Data.DataColumn("insinv_PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_PaymentDate)
            Me.columninsinv_StornoDate = New Global.System.Data.DataColumn("insinv_StornoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_StornoDate)
            Me.columninsinv_Printed = New Global.System.Data.DataColumn("insinv_Printed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Printed)
            Me.columninsinv_PrintCount = New Global.System.Data.DataColumn("insinv_PrintCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_PrintCount)
            Me.columninsinv_Storno = New Global.System.Data.DataColumn("insinv_Storno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Storno)
            Me.columninsinv_Comment = New Global.System.Data.DataColumn("insinv_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Comment)
            Me.columninsinv_StornoNumber = New Global.System.Data.DataColumn("insinv_StornoNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_StornoNumber)
            Me.columninsinv_Number = New Global.System.Data.DataColumn("insinv_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Number)
            Me.columninsinv_office_TechId = New Global.System.Data.DataColumn("insinv_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_office_TechId)
            Me.columninsinv_user_TechId = New Global.System.Data.DataColumn("insinv_user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_user_TechId)
            Me.columninsinv_payment_UniId = New Global.System.Data.DataColumn("insinv_payment_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_payment_UniId)
            Me.columninsinv_Price = New Global.System.Data.DataColumn("insinv_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Price)
            Me.columninsinv_insco_TechId = New Global.System.Data.DataColumn("insinv_insco_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_insco_TechId)
            Me.columninsinv_Paid = New Global.System.Data.DataColumn("insinv_Paid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Paid)
            Me.columninsinv_curr_UniId = New Global.System.Data.DataColumn("insinv_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_curr_UniId)
            Me.columninsinv_Delivered = New Global.System.Data.DataColumn("insinv_Delivered", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Delivered)
            Me.columninsinv_DeliveredDate = New Global.System.Data.DataColumn("insinv_DeliveredDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_DeliveredDate)
            Me.columncurr_UniId = New Global.System.Data.DataColumn("curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_UniId)
            Me.columncurr_SysActive = New Global.System.Data.DataColumn("curr_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_SysActive)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
            Me.columncurr_LongName = New Global.System.Data.DataColumn("curr_LongName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_LongName)
            Me.columncurr_Cent = New Global.System.Data.DataColumn("curr_Cent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Cent)
            Me.columncurrrate_UniId = New Global.System.Data.DataColumn("currrate_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrrate_UniId)
            Me.columncurrrate_SysActive = New Global.System.Data.DataColumn("currrate_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrrate_SysActive)
            Me.columncurrrate_curr_UniId = New Global.System.Data.DataColumn("currrate_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrrate_curr_UniId)
            Me.columncurrrate_Date = New Global.System.Data.DataColumn("currrate_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrrate_Date)
            Me.columncurrrate_Rate = New Global.System.Data.DataColumn("currrate_Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrrate_Rate)
            Me.columncurrrate_Amount = New Global.System.Data.DataColumn("currrate_Amount", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrrate_Amount)
            Me.columninsco_UniId = New Global.System.Data.DataColumn("insco_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_UniId)
            Me.columninsco_TechId = New Global.System.Data.DataColumn("insco_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_TechId)
            Me.columninsco_SysActive = New Global.System.Data.DataColumn("insco_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_SysActive)
            Me.columninsco_Name = New Global.System.Data.DataColumn("insco_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_Name)
            Me.columninsco_CompanyName = New Global.System.Data.DataColumn("insco_CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_CompanyName)
            Me.columninsco_PostCode = New Global.System.Data.DataColumn("insco_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_PostCode)
            Me.columninsco_city_UniId = New Global.System.Data.DataColumn("insco_city_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_city_UniId)
            Me.columninsco_Address = New Global.System.Data.DataColumn("insco_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_Address)
            Me.columninsco_Email = New Global.System.Data.DataColumn("insco_Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_Email)
            Me.columninsco_Fax = New Global.System.Data.DataColumn("insco_Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_Fax)
            Me.columninsco_Telephone = New Global.System.Data.DataColumn("insco_Telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_Telephone)
            Me.columninsco_Active = New Global.System.Data.DataColumn("insco_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_Active)
            Me.columninsco_InvoiceEnabled = New Global.System.Data.DataColumn("insco_InvoiceEnabled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_InvoiceEnabled)
            Me.columninsco_InvoiceStorno = New Global.System.Data.DataColumn("insco_InvoiceStorno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_InvoiceStorno)
            Me.columninsco_CenterCode = New Global.System.Data.DataColumn("insco_CenterCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_CenterCode)
            Me.columninsco_TAXNumber = New Global.System.Data.DataColumn("insco_TAXNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_TAXNumber)
            Me.columninsinvdet_UniId = New Global.System.Data.DataColumn("insinvdet_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_UniId)
            Me.columninsinvdet_TechId = New Global.System.Data.DataColumn("insinvdet_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_TechId)
            Me.columninsinvdet_SysActive = New Global.System.Data.DataColumn("insinvdet_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_SysActive)
            Me.columninsinvdet_insinv_UniId = New Global.System.Data.DataColumn("insinvdet_insinv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_insinv_UniId)
            Me.columninsinvdet_InsNumber = New Global.System.Data.DataColumn("insinvdet_InsNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_InsNumber)
            Me.columninsinvdet_Price = New Global.System.Data.DataColumn("insinvdet_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_Price)
            Me.columninsinvdet_Amount = New Global.System.Data.DataColumn("insinvdet_Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_Amount)
            Me.columninsinvdet_Name = New Global.System.Data.DataColumn("insinvdet_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_Name)
            Me.columninsinvdet_SumPrice = New Global.System.Data.DataColumn("insinvdet_SumPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_SumPrice)
            Me.columninsinvdet_Constant = New Global.System.Data.DataColumn("insinvdet_Constant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_Constant)
            Me.columninsinvdet_ins_UniId = New Global.System.Data.DataColumn("insinvdet_ins_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_ins_UniId)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("BookkeepingDSKey16", New Global.System.Data.DataColumn() {Me.columninsinv_UniId, Me.columncurr_UniId, Me.columncurrrate_UniId, Me.columninsco_UniId, Me.columninsinvdet_UniId}, false))
            Me.columninsinv_UniId.AllowDBNull = false
        End Sub
        
        Public Function NewisvBookkeeping_InsuranceInvoiceRow() As isvBookkeeping_InsuranceInvoiceRow
            Return CType(Me.NewRow,isvBookkeeping_InsuranceInvoiceRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvBookkeeping_InsuranceInvoiceRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvBookkeeping_InsuranceInvoiceRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.isvBookkeeping_InsuranceInvoiceRowChangedEvent) Is Nothing) Then
                RaiseEvent isvBookkeeping_InsuranceInvoiceRowChanged(Me, New isvBookkeeping_InsuranceInvoiceRowChangeEvent(CType(e.Row,isvBookkeeping_InsuranceInvoiceRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.isvBookkeeping_InsuranceInvoiceRowChangingEvent) Is Nothing) Then
                RaiseEvent isvBookkeeping_InsuranceInvoiceRowChanging(Me, New isvBookkeeping_InsuranceInvoiceRowChangeEvent(CType(e.Row,isvBookkeeping_InsuranceInvoiceRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.isvBookkeeping_InsuranceInvoiceRowDeletedEvent) Is Nothing) Then
                RaiseEvent isvBookkeeping_InsuranceInvoiceRowDeleted(Me, New isvBookkeeping_InsuranceInvoiceRowChangeEvent(CType(e.Row,isvBookkeeping_InsuranceInvoiceRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.isvBookkeeping_InsuranceInvoiceRowDeletingEvent) Is Nothing) Then
                RaiseEvent isvBookkeeping_InsuranceInvoiceRowDeleting(Me, New isvBookkeeping_InsuranceInvoiceRowChangeEvent(CType(e.Row,isvBookkeeping_InsuranceInvoiceRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveisvBookkeeping_InsuranceInvoiceRow(ByVal row As isvBookkeeping_InsuranceInvoiceRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvBookkeeping_InsuranceInvoiceRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvBookkeeping_InsuranceInvoice As isvBookkeeping_InsuranceInvoiceDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvBookkeeping_InsuranceInvoice = CType(Me.Table,isvBookkeeping_InsuranceInvoiceDataTable)
        End Sub
        
        Public Property insinv_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property insinv_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property insinv_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_NameColumn) = value
            End Set
        End Property
        
        Public Property insinv_Postcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_PostcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_PostcodeColumn) = value
            End Set
        End Property
        
        Public Property insinv_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_CityColumn) = value
            End Set
        End Property
        
        Public Property insinv_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_AddressColumn) = value
            End Set
        End Property
        
        Public Property insinv_country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property insinv_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_MakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property insinv_FulfilmentDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_FulfilmentDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_FulfilmentDateFromColumn) = value
            End Set
        End Property
        
        Public Property insinv_FulfilmentDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_FulfilmentDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_FulfilmentDateToColumn) = value
            End Set
        End Property
        
        Public Property insinv_DeadlineDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_DeadlineDateColumn) = value
            End Set
        End Property
        
        Public Property insinv_PaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_PaymentDateColumn) = value
            End Set
        End Property
        
        Public Property insinv_StornoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_StornoDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_StornoDateColumn) = value
            End Set
        End Property
        
        Public Property insinv_Printed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_PrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_PrintedColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
