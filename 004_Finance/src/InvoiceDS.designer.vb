Option Strict Off
Option Explicit On

Partial Public Class InvoiceDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istInvoiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columninv_UniId = New Global.System.Data.DataColumn("inv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_UniId)
            Me.columninv_invtype_UniId = New Global.System.Data.DataColumn("inv_invtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_invtype_UniId)
            Me.columninv_paymode_UniId = New Global.System.Data.DataColumn("inv_paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_paymode_UniId)
            Me.columninv_curr_UniId = New Global.System.Data.DataColumn("inv_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_curr_UniId)
            Me.columninv_office_UniId = New Global.System.Data.DataColumn("inv_office_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_office_UniId)
            Me.columninv_center_UniId = New Global.System.Data.DataColumn("inv_center_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_center_UniId)
            Me.columninv_user_UniId = New Global.System.Data.DataColumn("inv_user_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_user_UniId)
            Me.columninv_client_UniId = New Global.System.Data.DataColumn("inv_client_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_client_UniId)
            Me.columninv_res_TechId = New Global.System.Data.DataColumn("inv_res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_res_TechId)
            Me.columninv_inv_UniId_Storno = New Global.System.Data.DataColumn("inv_inv_UniId_Storno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_inv_UniId_Storno)
            Me.columninv_inv_UniId_Correction = New Global.System.Data.DataColumn("inv_inv_UniId_Correction", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_inv_UniId_Correction)
            Me.columninv_country_UniId = New Global.System.Data.DataColumn("inv_country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_country_UniId)
            Me.columninv_Number = New Global.System.Data.DataColumn("inv_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Number)
            Me.columninv_Name = New Global.System.Data.DataColumn("inv_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Name)
            Me.columninv_PostCode = New Global.System.Data.DataColumn("inv_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PostCode)
            Me.columninv_City = New Global.System.Data.DataColumn("inv_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_City)
            Me.columninv_Address = New Global.System.Data.DataColumn("inv_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Address)
            Me.columninv_MakeOutDate = New Global.System.Data.DataColumn("inv_MakeOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_MakeOutDate)
            Me.columninv_FulFilmentDate = New Global.System.Data.DataColumn("inv_FulFilmentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_FulFilmentDate)
            Me.columninv_DeadlineDate = New Global.System.Data.DataColumn("inv_DeadlineDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_DeadlineDate)
            Me.columninv_PaymentDate = New Global.System.Data.DataColumn("inv_PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PaymentDate)
            Me.columninv_TripDateFrom = New Global.System.Data.DataColumn("inv_TripDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_TripDateFrom)
            Me.columninv_TripDateTo = New Global.System.Data.DataColumn("inv_TripDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_TripDateTo)
            Me.columninv_Price = New Global.System.Data.DataColumn("inv_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Price)
            Me.columninv_PriceHUF = New Global.System.Data.DataColumn("inv_PriceHUF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PriceHUF)
            Me.columninv_CurrRateFulFill = New Global.System.Data.DataColumn("inv_CurrRateFulFill", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_CurrRateFulFill)
            Me.columninv_CurrRatePayment = New Global.System.Data.DataColumn("inv_CurrRatePayment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_CurrRatePayment)
            Me.columninv_CommentHeader = New Global.System.Data.DataColumn("inv_CommentHeader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_CommentHeader)
            Me.columninv_CommentFooter = New Global.System.Data.DataColumn("inv_CommentFooter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_CommentFooter)
            Me.columninv_Printed = New Global.System.Data.DataColumn("inv_Printed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Printed)
            Me.columninv_PrintCount = New Global.System.Data.DataColumn("inv_PrintCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PrintCount)
            Me.columninv_Package = New Global.System.Data.DataColumn("inv_Package", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Package)
            Me.columninv_StornoDate = New Global.System.Data.DataColumn("inv_StornoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_StornoDate)
            Me.columninv_Delivered = New Global.System.Data.DataColumn("inv_Delivered", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Delivered)
            Me.columninv_DeliveredDate = New Global.System.Data.DataColumn("inv_DeliveredDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_DeliveredDate)
            Me.columninv_ContractPrice = New Global.System.Data.DataColumn("inv_ContractPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_ContractPrice)
            Me.columninv_PositionNumber = New Global.System.Data.DataColumn("inv_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PositionNumber)
            Me.columninv_Generated = New Global.System.Data.DataColumn("inv_Generated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Generated)
            Me.columninv_ReportFile = New Global.System.Data.DataColumn("inv_ReportFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_ReportFile)
            Me.columninv_Premium = New Global.System.Data.DataColumn("inv_Premium", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Premium)
            Me.columninv_lang_UniId = New Global.System.Data.DataColumn("inv_lang_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_lang_UniId)
            Me.columninv_client_UniId_Agent = New Global.System.Data.DataColumn("inv_client_UniId_Agent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_client_UniId_Agent)
            Me.columninv_VATClosed = New Global.System.Data.DataColumn("inv_VATClosed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_VATClosed)
            Me.columninv_ReservationNumber = New Global.System.Data.DataColumn("inv_ReservationNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_ReservationNumber)
            Me.columninv_PremiumInvoiceReceived = New Global.System.Data.DataColumn("inv_PremiumInvoiceReceived", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PremiumInvoiceReceived)
            Me.columnClientAgentName = New Global.System.Data.DataColumn("ClientAgentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientAgentName)
            Me.columninv_VATDate = New Global.System.Data.DataColumn("inv_VATDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_VATDate)
            Me.columninv_Ts = New Global.System.Data.DataColumn("inv_Ts", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Ts)
            Me.columnKiallitoNeve = New Global.System.Data.DataColumn("KiallitoNeve", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiallitoNeve)
            Me.columninv_AdvanceSum = New Global.System.Data.DataColumn("inv_AdvanceSum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_AdvanceSum)
            Me.columninv_Discount = New Global.System.Data.DataColumn("inv_Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Discount)
            Me.columninv_Exported = New Global.System.Data.DataColumn("inv_Exported", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Exported)
            Me.columninv_bankacc_UniId = New Global.System.Data.DataColumn("inv_bankacc_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_bankacc_UniId)
            Me.columninv_Penalty = New Global.System.Data.DataColumn("inv_Penalty", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Penalty)
            Me.columninv_GrossMargin = New Global.System.Data.DataColumn("inv_GrossMargin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_GrossMargin)
            Me.columninv_UniId.AutoIncrement = true
            Me.columninv_UniId.AutoIncrementSeed = -1
            Me.columninv_UniId.AutoIncrementStep = -1
            Me.columninv_UniId.AllowDBNull = false
            Me.columninv_UniId.ReadOnly = true
            Me.columninv_paymode_UniId.DefaultValue = CType(1,Integer)
            Me.columninv_center_UniId.AllowDBNull = false
            Me.columninv_client_UniId.DefaultValue = CType(0,Integer)
            Me.columninv_res_TechId.DefaultValue = CType(0,Integer)
            Me.columninv_inv_UniId_Storno.DefaultValue = CType(0,Integer)
            Me.columninv_inv_UniId_Correction.DefaultValue = CType(0,Integer)
            Me.columninv_country_UniId.DefaultValue = CType(1,Integer)
            Me.columninv_Name.DefaultValue = CType("",String)
            Me.columninv_PostCode.DefaultValue = CType("",String)
            Me.columninv_City.DefaultValue = CType("",String)
            Me.columninv_Address.DefaultValue = CType("",String)
            Me.columninv_Price.DefaultValue = CType(0,Decimal)
            Me.columninv_PriceHUF.DefaultValue = CType(0,Decimal)
            Me.columninv_CurrRateFulFill.DefaultValue = CType(1,Decimal)
            Me.columninv_CommentHeader.DefaultValue = CType("",String)
            Me.columninv_CommentFooter.DefaultValue = CType("",String)
            Me.columninv_Printed.DefaultValue = CType(false,Boolean)
            Me.columninv_PrintCount.DefaultValue = CType(0,Integer)
            Me.columninv_Package.DefaultValue = CType(false,Boolean)
            Me.columninv_Delivered.DefaultValue = CType(false,Boolean)
            Me.columninv_ContractPrice.DefaultValue = CType(0,Decimal)
            Me.columninv_PositionNumber.DefaultValue = CType("",String)
            Me.columninv_Generated.DefaultValue = CType(false,Boolean)
            Me.columninv_ReportFile.DefaultValue = CType("",String)
            Me.columninv_Premium.DefaultValue = CType(false,Boolean)
            Me.columninv_lang_UniId.DefaultValue = CType(1,Integer)
            Me.columninv_client_UniId_Agent.DefaultValue = CType(0,Integer)
            Me.columninv_VATClosed.DefaultValue = CType(false,Boolean)
            Me.columninv_ReservationNumber.DefaultValue = CType("",String)
            Me.columninv_PremiumInvoiceReceived.DefaultValue = CType(false,Boolean)
            Me.columninv_AdvanceSum.DefaultValue = CType(0,Decimal)
            Me.columninv_Discount.DefaultValue = CType(0,Decimal)
            Me.columninv_Exported.DefaultValue = CType(false,Boolean)
            Me.columninv_bankacc_UniId.DefaultValue = CType(0,Integer)
            Me.columninv_Penalty.DefaultValue = CType(false,Boolean)
            Me.columninv_GrossMargin.DefaultValue = CType(0,Decimal)
        End Sub
        
        Public Function NewistInvoiceRow() As istInvoiceRow
            Return CType(Me.NewRow,istInvoiceRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istInvoiceRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istInvoiceRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istInvoiceRowChanged(Me, New istInvoiceRowChangeEvent(CType(e.Row,istInvoiceRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istInvoiceRowChanging(Me, New istInvoiceRowChangeEvent(CType(e.Row,istInvoiceRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istInvoiceRowDeleted(Me, New istInvoiceRowChangeEvent(CType(e.Row,istInvoiceRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istInvoiceRowDeleting(Me, New istInvoiceRowChangeEvent(CType(e.Row,istInvoiceRow), e.Action))
        End Sub
        
        Public Sub RemoveistInvoiceRow(ByVal row As istInvoiceRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class istInvoiceRow
        Inherits Global.System.Data.DataRow
        
        Private tableistInvoice As istInvoiceDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistInvoice = CType(Me.Table,istInvoiceDataTable)
        End Sub
        
        Public Property inv_UniId() As Integer
            Get
                Return CType(Me(Me.tableistInvoice.inv_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistInvoice.inv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_invtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_invtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_invtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_office_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_office_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_office_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_center_UniId() As Integer
            Get
                Return CType(Me(Me.tableistInvoice.inv_center_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistInvoice.inv_center_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_user_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_user_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_user_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_client_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_client_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_client_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property inv_inv_UniId_Storno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_inv_UniId_StornoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_inv_UniId_StornoColumn) = value
            End Set
        End Property
        
        Public Property inv_inv_UniId_Correction() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_inv_UniId_CorrectionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_inv_UniId_CorrectionColumn) = value
            End Set
        End Property
        
        Public Property inv_country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_NumberColumn) = value
            End Set
        End Property
        
        Public Property inv_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_NameColumn) = value
            End Set
        End Property
        
        Public Property inv_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property inv_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_CityColumn) = value
            End Set
        End Property
        
        Public Property inv_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_AddressColumn) = value
            End Set
        End Property
        
        Public Property inv_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_MakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property inv_FulFilmentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_FulFilmentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_FulFilmentDateColumn) = value
            End Set
        End Property
        
        Public Property inv_DeadlineDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_DeadlineDateColumn) = value
            End Set
        End Property
        
        Public Property inv_PaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_PaymentDateColumn) = value
            End Set
        End Property
        
        Public Property inv_TripDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_TripDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_TripDateFromColumn) = value
            End Set
        End Property
        
        Public Property inv_TripDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_TripDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_TripDateToColumn) = value
            End Set
        End Property
        
        Public Property inv_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_PriceColumn) = value
            End Set
        End Property
        
        Public Property inv_PriceHUF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_PriceHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_PriceHUFColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
