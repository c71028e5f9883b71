Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvInvoiceVATDataTable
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
            Me.columninv_VATDate = New Global.System.Data.DataColumn("inv_VATDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_VATDate)
            Me.columninv_ReservationNumber = New Global.System.Data.DataColumn("inv_ReservationNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_ReservationNumber)
            Me.columninv_PremiumInvoiceReceived = New Global.System.Data.DataColumn("inv_PremiumInvoiceReceived", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PremiumInvoiceReceived)
            Me.columninv_Report = New Global.System.Data.DataColumn("inv_Report", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Report)
            Me.columninvvat_UniId = New Global.System.Data.DataColumn("invvat_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvvat_UniId)
            Me.columninvvat_inv_UniId = New Global.System.Data.DataColumn("invvat_inv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvvat_inv_UniId)
            Me.columninvvat_vat_UniId = New Global.System.Data.DataColumn("invvat_vat_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvvat_vat_UniId)
            Me.columninvvat_NetPrice = New Global.System.Data.DataColumn("invvat_NetPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvvat_NetPrice)
            Me.columninvvat_VATPrice = New Global.System.Data.DataColumn("invvat_VATPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvvat_VATPrice)
            Me.columnvat_UniId = New Global.System.Data.DataColumn("vat_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_UniId)
            Me.columnvat_TechId = New Global.System.Data.DataColumn("vat_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_TechId)
            Me.columnvat_SysActive = New Global.System.Data.DataColumn("vat_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_SysActive)
            Me.columnvat_Name = New Global.System.Data.DataColumn("vat_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_Name)
            Me.columnvat_Multiply = New Global.System.Data.DataColumn("vat_Multiply", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_Multiply)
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
            Me.columnPenznem = New Global.System.Data.DataColumn("Penznem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenznem)
            Me.columnSzamlaAzonosito = New Global.System.Data.DataColumn("SzamlaAzonosito", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSzamlaAzonosito)
            Me.columnAFA = New Global.System.Data.DataColumn("AFA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAFA)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PrintViewDSKey1", New Global.System.Data.DataColumn() {Me.columninv_UniId, Me.columninvvat_UniId, Me.columnvat_UniId, Me.columncurr_UniId}, true))
            Me.columninv_UniId.AutoIncrement = true
            Me.columninv_UniId.AllowDBNull = false
            Me.columninv_UniId.ReadOnly = true
            Me.columninvvat_UniId.AutoIncrement = true
            Me.columninvvat_UniId.AllowDBNull = false
            Me.columninvvat_UniId.ReadOnly = true
            Me.columnvat_UniId.AutoIncrement = true
            Me.columnvat_UniId.AllowDBNull = false
            Me.columnvat_UniId.ReadOnly = true
            Me.columncurr_UniId.AutoIncrement = true
            Me.columncurr_UniId.AllowDBNull = false
            Me.columncurr_UniId.ReadOnly = true
            Me.columnSzamlaAzonosito.AutoIncrement = true
            Me.columnSzamlaAzonosito.AllowDBNull = false
            Me.columnSzamlaAzonosito.ReadOnly = true
        End Sub
        
        Public Function NewisvInvoiceVATRow() As isvInvoiceVATRow
            Return CType(Me.NewRow,isvInvoiceVATRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvInvoiceVATRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvInvoiceVATRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvInvoiceVATRowChanged(Me, New isvInvoiceVATRowChangeEvent(CType(e.Row,isvInvoiceVATRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvInvoiceVATRowChanging(Me, New isvInvoiceVATRowChangeEvent(CType(e.Row,isvInvoiceVATRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvInvoiceVATRowDeleted(Me, New isvInvoiceVATRowChangeEvent(CType(e.Row,isvInvoiceVATRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvInvoiceVATRowDeleting(Me, New isvInvoiceVATRowChangeEvent(CType(e.Row,isvInvoiceVATRow), e.Action))
        End Sub
        
        Public Sub RemoveisvInvoiceVATRow(ByVal row As isvInvoiceVATRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvInvoiceVATRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvInvoiceVAT As isvInvoiceVATDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvInvoiceVAT = CType(Me.Table,isvInvoiceVATDataTable)
        End Sub
        
        Public Property inv_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvInvoiceVAT.inv_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvInvoiceVAT.inv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_invtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_invtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceVAT.inv_invtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceVAT.inv_paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceVAT.inv_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_office_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_office_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceVAT.inv_office_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_center_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_center_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceVAT.inv_center_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_user_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_user_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceVAT.inv_user_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_client_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_client_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceVAT.inv_client_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceVAT.inv_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property inv_inv_UniId_Storno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_inv_UniId_StornoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceVAT.inv_inv_UniId_StornoColumn) = value
            End Set
        End Property
        
        Public Property inv_inv_UniId_Correction() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_inv_UniId_CorrectionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceVAT.inv_inv_UniId_CorrectionColumn) = value
            End Set
        End Property
        
        Public Property inv_country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceVAT.inv_country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceVAT.inv_NumberColumn) = value
            End Set
        End Property
        
        Public Property inv_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceVAT.inv_NameColumn) = value
            End Set
        End Property
        
        Public Property inv_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceVAT.inv_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property inv_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceVAT.inv_CityColumn) = value
            End Set
        End Property
        
        Public Property inv_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceVAT.inv_AddressColumn) = value
            End Set
        End Property
        
        Public Property inv_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceVAT.inv_MakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property inv_FulFilmentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_FulFilmentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceVAT.inv_FulFilmentDateColumn) = value
            End Set
        End Property
        
        Public Property inv_DeadlineDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceVAT.inv_DeadlineDateColumn) = value
            End Set
        End Property
        
        Public Property inv_PaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceVAT.inv_PaymentDateColumn) = value
            End Set
        End Property
        
        Public Property inv_TripDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_TripDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceVAT.inv_TripDateFromColumn) = value
            End Set
        End Property
        
        Public Property inv_TripDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_TripDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceVAT.inv_TripDateToColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
