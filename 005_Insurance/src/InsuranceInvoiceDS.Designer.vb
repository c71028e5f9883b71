Partial Public Class InsuranceInvoiceDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvInsuranceInvoiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            Me.columninsinv_res_TechId = New Global.System.Data.DataColumn("insinv_res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_res_TechId)
            Me.columnKiallitasEv = New Global.System.Data.DataColumn("KiallitasEv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiallitasEv)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columninsinv_UniId}, true))
            Me.columninsinv_UniId.AutoIncrement = true
            Me.columninsinv_UniId.AutoIncrementSeed = -1
            Me.columninsinv_UniId.AutoIncrementStep = -1
            Me.columninsinv_UniId.AllowDBNull = false
            Me.columninsinv_UniId.ReadOnly = true
            Me.columninsinv_UniId.Unique = true
            Me.columninsinv_SysActive.DefaultValue = CType(true,Boolean)
            Me.columninsinv_Name.DefaultValue = CType("",String)
            Me.columninsinv_Postcode.DefaultValue = CType("",String)
            Me.columninsinv_City.DefaultValue = CType("",String)
            Me.columninsinv_Address.DefaultValue = CType("",String)
            Me.columninsinv_country_UniId.DefaultValue = CType(0,Integer)
            Me.columninsinv_Printed.DefaultValue = CType(false,Boolean)
            Me.columninsinv_PrintCount.DefaultValue = CType(0,Integer)
            Me.columninsinv_Storno.DefaultValue = CType(false,Boolean)
            Me.columninsinv_Comment.DefaultValue = CType("",String)
            Me.columninsinv_StornoNumber.DefaultValue = CType("",String)
            Me.columninsinv_Number.DefaultValue = CType("",String)
            Me.columninsinv_office_TechId.DefaultValue = CType(0,Integer)
            Me.columninsinv_user_TechId.DefaultValue = CType(0,Integer)
            Me.columninsinv_payment_UniId.DefaultValue = CType(0,Integer)
            Me.columninsinv_Price.DefaultValue = CType(0,Decimal)
            Me.columninsinv_insco_TechId.DefaultValue = CType(0,Integer)
            Me.columninsinv_Paid.DefaultValue = CType(false,Boolean)
            Me.columninsinv_curr_UniId.DefaultValue = CType(1,Integer)
            Me.columninsinv_Delivered.DefaultValue = CType(false,Boolean)
            Me.columninsinv_res_TechId.DefaultValue = CType(0,Integer)
        End Sub
        
        Public Function NewisvInsuranceInvoiceRow() As isvInsuranceInvoiceRow
            Return CType(Me.NewRow,isvInsuranceInvoiceRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvInsuranceInvoiceRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvInsuranceInvoiceRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvInsuranceInvoiceRowChanged(Me, New isvInsuranceInvoiceRowChangeEvent(CType(e.Row,isvInsuranceInvoiceRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvInsuranceInvoiceRowChanging(Me, New isvInsuranceInvoiceRowChangeEvent(CType(e.Row,isvInsuranceInvoiceRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvInsuranceInvoiceRowDeleted(Me, New isvInsuranceInvoiceRowChangeEvent(CType(e.Row,isvInsuranceInvoiceRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvInsuranceInvoiceRowDeleting(Me, New isvInsuranceInvoiceRowChangeEvent(CType(e.Row,isvInsuranceInvoiceRow), e.Action))
        End Sub
        
        Public Sub RemoveisvInsuranceInvoiceRow(ByVal row As isvInsuranceInvoiceRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class isvInsuranceInvoiceRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvInsuranceInvoice As isvInsuranceInvoiceDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvInsuranceInvoice = CType(Me.Table,isvInsuranceInvoiceDataTable)
        End Sub
        
        Public Property insinv_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvInsuranceInvoice.insinv_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property insinv_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property insinv_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_NameColumn) = value
            End Set
        End Property
        
        Public Property insinv_Postcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_PostcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_PostcodeColumn) = value
            End Set
        End Property
        
        Public Property insinv_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_CityColumn) = value
            End Set
        End Property
        
        Public Property insinv_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_AddressColumn) = value
            End Set
        End Property
        
        Public Property insinv_country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property insinv_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_MakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property insinv_FulfilmentDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_FulfilmentDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_FulfilmentDateFromColumn) = value
            End Set
        End Property
        
        Public Property insinv_FulfilmentDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_FulfilmentDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_FulfilmentDateToColumn) = value
            End Set
        End Property
        
        Public Property insinv_DeadlineDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_DeadlineDateColumn) = value
            End Set
        End Property
        
        Public Property insinv_PaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_PaymentDateColumn) = value
            End Set
        End Property
        
        Public Property insinv_StornoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_StornoDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_StornoDateColumn) = value
            End Set
        End Property
        
        Public Property insinv_Printed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_PrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_PrintedColumn) = value
            End Set
        End Property
        
        Public Property insinv_PrintCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_PrintCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_PrintCountColumn) = value
            End Set
        End Property
        
        Public Property insinv_Storno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_StornoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_StornoColumn) = value
            End Set
        End Property
        
        Public Property insinv_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_CommentColumn) = value
            End Set
        End Property
        
        Public Property insinv_StornoNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_StornoNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_StornoNumberColumn) = value
            End Set
        End Property
        
        Public Property insinv_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_NumberColumn) = value
            End Set
        End Property
        
        Public Property insinv_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property insinv_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property insinv_payment_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_payment_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_payment_UniIdColumn) = value
            End Set
        End Property
        
        Public Property insinv_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_PriceColumn) = value
            End Set
        End Property
        
        Public Property insinv_insco_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_insco_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_insco_TechIdColumn) = value
            End Set
        End Property
        
        Public Property insinv_Paid() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_PaidColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_PaidColumn) = value
            End Set
        End Property
        
        Public Property insinv_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property insinv_Delivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_DeliveredColumn) = value
            End Set
        End Property
        
        Public Property insinv_DeliveredDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_DeliveredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_DeliveredDateColumn) = value
            End Set
        End Property
        
        Public Property insinv_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property KiallitasEv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.KiallitasEvColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.KiallitasEvColumn) = value
            End Set
        End Property
        
        Public Function Isinsinv_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_SysActiveColumn)
        End Function
        
        Public Sub Setinsinv_SysActiveNull()
            Me(Me.tableisvInsuranceInvoice.insinv_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsinv_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_NameColumn)
        End Function
        
    End Class
    
End Class
