Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvFapadTicketDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columnfp_UniId = New Global.System.Data.DataColumn("fp_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_UniId)
            Me.columnfp_SysActive = New Global.System.Data.DataColumn("fp_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_SysActive)
            Me.columnfp_paymode_UniId = New Global.System.Data.DataColumn("fp_paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_paymode_UniId)
            Me.columnfp_TrId = New Global.System.Data.DataColumn("fp_TrId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_TrId)
            Me.columnfp_Auth = New Global.System.Data.DataColumn("fp_Auth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_Auth)
            Me.columnfp_Approve = New Global.System.Data.DataColumn("fp_Approve", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_Approve)
            Me.columnfp_airline_UniId = New Global.System.Data.DataColumn("fp_airline_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_airline_UniId)
            Me.columnfp_BookDate = New Global.System.Data.DataColumn("fp_BookDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_BookDate)
            Me.columnfp_curr_UniId = New Global.System.Data.DataColumn("fp_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_curr_UniId)
            Me.columnfp_GTotal = New Global.System.Data.DataColumn("fp_GTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_GTotal)
            Me.columnfp_TAX = New Global.System.Data.DataColumn("fp_TAX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_TAX)
            Me.columnfp_ServiceFee = New Global.System.Data.DataColumn("fp_ServiceFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_ServiceFee)
            Me.columnfp_ForeignGTotal = New Global.System.Data.DataColumn("fp_ForeignGTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_ForeignGTotal)
            Me.columnfp_curr_UniId_Foreign = New Global.System.Data.DataColumn("fp_curr_UniId_Foreign", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_curr_UniId_Foreign)
            Me.columnfp_Route = New Global.System.Data.DataColumn("fp_Route", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_Route)
            Me.columnfp_Comment = New Global.System.Data.DataColumn("fp_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_Comment)
            Me.columnfp_Segments = New Global.System.Data.DataColumn("fp_Segments", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_Segments)
            Me.columnfp_ImportDate = New Global.System.Data.DataColumn("fp_ImportDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_ImportDate)
            Me.columnfp_NotInvoice = New Global.System.Data.DataColumn("fp_NotInvoice", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_NotInvoice)
            Me.columnfp_RecordLocator = New Global.System.Data.DataColumn("fp_RecordLocator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_RecordLocator)
            Me.columnfp_Reference = New Global.System.Data.DataColumn("fp_Reference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_Reference)
            Me.columnfp_LCC = New Global.System.Data.DataColumn("fp_LCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_LCC)
            Me.columnfp_Way = New Global.System.Data.DataColumn("fp_Way", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_Way)
            Me.columnfp_LTkDay = New Global.System.Data.DataColumn("fp_LTkDay", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_LTkDay)
            Me.columnfp_office_TechId = New Global.System.Data.DataColumn("fp_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_office_TechId)
            Me.columnfp_ElectronicTicket = New Global.System.Data.DataColumn("fp_ElectronicTicket", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_ElectronicTicket)
            Me.columnfp_BookerName = New Global.System.Data.DataColumn("fp_BookerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_BookerName)
            Me.columnfp_BookerZip = New Global.System.Data.DataColumn("fp_BookerZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_BookerZip)
            Me.columnfp_BookerCity = New Global.System.Data.DataColumn("fp_BookerCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_BookerCity)
            Me.columnfp_BookerAddress = New Global.System.Data.DataColumn("fp_BookerAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_BookerAddress)
            Me.columnfp_BookerPhone = New Global.System.Data.DataColumn("fp_BookerPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_BookerPhone)
            Me.columnfp_BookerCell = New Global.System.Data.DataColumn("fp_BookerCell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_BookerCell)
            Me.columnfp_BookerFax = New Global.System.Data.DataColumn("fp_BookerFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_BookerFax)
            Me.columnfp_BookerEmail = New Global.System.Data.DataColumn("fp_BookerEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_BookerEmail)
            Me.columnfp_InvoiceName = New Global.System.Data.DataColumn("fp_InvoiceName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_InvoiceName)
            Me.columnfp_InvoiceZip = New Global.System.Data.DataColumn("fp_InvoiceZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_InvoiceZip)
            Me.columnfp_InvoiceCity = New Global.System.Data.DataColumn("fp_InvoiceCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_InvoiceCity)
            Me.columnfp_InvoiceAddress = New Global.System.Data.DataColumn("fp_InvoiceAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_InvoiceAddress)
            Me.columnfp_InvoicePhone = New Global.System.Data.DataColumn("fp_InvoicePhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_InvoicePhone)
            Me.columnfp_InvoiceCell = New Global.System.Data.DataColumn("fp_InvoiceCell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_InvoiceCell)
            Me.columnfp_InvoiceFax = New Global.System.Data.DataColumn("fp_InvoiceFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_InvoiceFax)
            Me.columnfp_InvoiceBill = New Global.System.Data.DataColumn("fp_InvoiceBill", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_InvoiceBill)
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
            Me.columninv_UniId = New Global.System.Data.DataColumn("inv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_UniId)
            Me.columninv_Number = New Global.System.Data.DataColumn("inv_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Number)
            Me.columninv_MakeOutDate = New Global.System.Data.DataColumn("inv_MakeOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_MakeOutDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PrintViewDSKey21", New Global.System.Data.DataColumn() {Me.columnfp_UniId, Me.columnairline_UniId, Me.columncurr_UniId}, false))
            Me.columnfp_UniId.AllowDBNull = false
            Me.columninv_UniId.ReadOnly = true
            Me.columninv_Number.ReadOnly = true
        End Sub
        
        Public Function NewisvFapadTicketRow() As isvFapadTicketRow
            Return CType(Me.NewRow,isvFapadTicketRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvFapadTicketRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvFapadTicketRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvFapadTicketRowChanged(Me, New isvFapadTicketRowChangeEvent(CType(e.Row,isvFapadTicketRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvFapadTicketRowChanging(Me, New isvFapadTicketRowChangeEvent(CType(e.Row,isvFapadTicketRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvFapadTicketRowDeleted(Me, New isvFapadTicketRowChangeEvent(CType(e.Row,isvFapadTicketRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvFapadTicketRowDeleting(Me, New isvFapadTicketRowChangeEvent(CType(e.Row,isvFapadTicketRow), e.Action))
        End Sub
        
        Public Sub RemoveisvFapadTicketRow(ByVal row As isvFapadTicketRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvFapadTicketRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvFapadTicket As isvFapadTicketDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvFapadTicket = CType(Me.Table,isvFapadTicketDataTable)
        End Sub
        
        Public Property fp_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvFapadTicket.fp_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_UniIdColumn) = value
            End Set
        End Property
        
        Public Property fp_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property fp_paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property fp_TrId() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_TrIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_TrIdColumn) = value
            End Set
        End Property
        
        Public Property fp_Auth() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_AuthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_AuthColumn) = value
            End Set
        End Property
        
        Public Property fp_Approve() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_ApproveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_ApproveColumn) = value
            End Set
        End Property
        
        Public Property fp_airline_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_airline_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_airline_UniIdColumn) = value
            End Set
        End Property
        
        Public Property fp_BookDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_BookDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_BookDateColumn) = value
            End Set
        End Property
        
        Public Property fp_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property fp_GTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_GTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_GTotalColumn) = value
            End Set
        End Property
        
        Public Property fp_TAX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_TAXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_TAXColumn) = value
            End Set
        End Property
        
        Public Property fp_ServiceFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_ServiceFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_ServiceFeeColumn) = value
            End Set
        End Property
        
        Public Property fp_ForeignGTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_ForeignGTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_ForeignGTotalColumn) = value
            End Set
        End Property
        
        Public Property fp_curr_UniId_Foreign() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_curr_UniId_ForeignColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_curr_UniId_ForeignColumn) = value
            End Set
        End Property
        
        Public Property fp_Route() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_RouteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_RouteColumn) = value
            End Set
        End Property
        
        Public Property fp_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_CommentColumn) = value
            End Set
        End Property
        
        Public Property fp_Segments() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_SegmentsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_SegmentsColumn) = value
            End Set
        End Property
        
        Public Property fp_ImportDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_ImportDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_ImportDateColumn) = value
            End Set
        End Property
        
        Public Property fp_NotInvoice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_NotInvoiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_NotInvoiceColumn) = value
            End Set
        End Property
        
        Public Property fp_RecordLocator() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_RecordLocatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_RecordLocatorColumn) = value
            End Set
        End Property
        
        Public Property fp_Reference() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_ReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_ReferenceColumn) = value
            End Set
        End Property
        
        Public Property fp_LCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_LCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_LCCColumn) = value
            End Set
        End Property
        
        Public Property fp_Way() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_WayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_WayColumn) = value
            End Set
        End Property
        
        Public Property fp_LTkDay() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_LTkDayColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_LTkDayColumn) = value
            End Set
        End Property
        
        Public Property fp_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property fp_ElectronicTicket() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_ElectronicTicketColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_ElectronicTicketColumn) = value
            End Set
        End Property
        
        Public Property fp_BookerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFapadTicket.fp_BookerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFapadTicket.fp_BookerNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
