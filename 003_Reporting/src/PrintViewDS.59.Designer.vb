Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBSPWithSupplierDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columnbsp_UniId = New Global.System.Data.DataColumn("bsp_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_UniId)
            Me.columnbsp_bsptranstype_UniId = New Global.System.Data.DataColumn("bsp_bsptranstype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_bsptranstype_UniId)
            Me.columnbsp_FlightTicketNumber = New Global.System.Data.DataColumn("bsp_FlightTicketNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_FlightTicketNumber)
            Me.columnbsp_AirlineCode = New Global.System.Data.DataColumn("bsp_AirlineCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_AirlineCode)
            Me.columnbsp_IATACode = New Global.System.Data.DataColumn("bsp_IATACode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_IATACode)
            Me.columnbsp_PriceNet = New Global.System.Data.DataColumn("bsp_PriceNet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_PriceNet)
            Me.columnbsp_PriceGross = New Global.System.Data.DataColumn("bsp_PriceGross", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_PriceGross)
            Me.columnbsp_QUALARAPriceGross = New Global.System.Data.DataColumn("bsp_QUALARAPriceGross", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_QUALARAPriceGross)
            Me.columnbsp_Tax = New Global.System.Data.DataColumn("bsp_Tax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_Tax)
            Me.columnbsp_Commission = New Global.System.Data.DataColumn("bsp_Commission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_Commission)
            Me.columnbsp_CommissionRate = New Global.System.Data.DataColumn("bsp_CommissionRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_CommissionRate)
            Me.columnbsp_MakeoutDate = New Global.System.Data.DataColumn("bsp_MakeoutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_MakeoutDate)
            Me.columnbsp_QUALARA = New Global.System.Data.DataColumn("bsp_QUALARA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_QUALARA)
            Me.columnbsp_Month = New Global.System.Data.DataColumn("bsp_Month", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_Month)
            Me.columnbsp_Line = New Global.System.Data.DataColumn("bsp_Line", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_Line)
            Me.columnbsp_CancelationPenalty = New Global.System.Data.DataColumn("bsp_CancelationPenalty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_CancelationPenalty)
            Me.columnbsp_supp_UniId = New Global.System.Data.DataColumn("bsp_supp_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_supp_UniId)
            Me.columnsupp_UniId = New Global.System.Data.DataColumn("supp_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_UniId)
            Me.columnsupp_supptype_UniId = New Global.System.Data.DataColumn("supp_supptype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_supptype_UniId)
            Me.columnsupp_paymode_UniId = New Global.System.Data.DataColumn("supp_paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_paymode_UniId)
            Me.columnsupp_curr_UniId = New Global.System.Data.DataColumn("supp_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_curr_UniId)
            Me.columnsupp_office_UniId = New Global.System.Data.DataColumn("supp_office_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_office_UniId)
            Me.columnsupp_user_UniId = New Global.System.Data.DataColumn("supp_user_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_user_UniId)
            Me.columnsupp_client_UniId = New Global.System.Data.DataColumn("supp_client_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_client_UniId)
            Me.columnsupp_res_TechId = New Global.System.Data.DataColumn("supp_res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_res_TechId)
            Me.columnsupp_supp_UniId_Storno = New Global.System.Data.DataColumn("supp_supp_UniId_Storno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_supp_UniId_Storno)
            Me.columnsupp_Number = New Global.System.Data.DataColumn("supp_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Number)
            Me.columnsupp_OriginalNumber = New Global.System.Data.DataColumn("supp_OriginalNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_OriginalNumber)
            Me.columnsupp_Name = New Global.System.Data.DataColumn("supp_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Name)
            Me.columnsupp_PostCode = New Global.System.Data.DataColumn("supp_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_PostCode)
            Me.columnsupp_City = New Global.System.Data.DataColumn("supp_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_City)
            Me.columnsupp_Address = New Global.System.Data.DataColumn("supp_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Address)
            Me.columnsupp_country_UniId = New Global.System.Data.DataColumn("supp_country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_country_UniId)
            Me.columnsupp_MakeOutDate = New Global.System.Data.DataColumn("supp_MakeOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_MakeOutDate)
            Me.columnsupp_OriginalMakeOutDate = New Global.System.Data.DataColumn("supp_OriginalMakeOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_OriginalMakeOutDate)
            Me.columnsupp_FulFilmentDate = New Global.System.Data.DataColumn("supp_FulFilmentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_FulFilmentDate)
            Me.columnsupp_DeadlineDate = New Global.System.Data.DataColumn("supp_DeadlineDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_DeadlineDate)
            Me.columnsupp_PaymentDate = New Global.System.Data.DataColumn("supp_PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_PaymentDate)
            Me.columnsupp_TripDateFrom = New Global.System.Data.DataColumn("supp_TripDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_TripDateFrom)
            Me.columnsupp_TripDateTo = New Global.System.Data.DataColumn("supp_TripDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_TripDateTo)
            Me.columnsupp_Price = New Global.System.Data.DataColumn("supp_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Price)
            Me.columnsupp_PriceHUF = New Global.System.Data.DataColumn("supp_PriceHUF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_PriceHUF)
            Me.columnsupp_CurrRateFulFill = New Global.System.Data.DataColumn("supp_CurrRateFulFill", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_CurrRateFulFill)
            Me.columnsupp_CurrRatePayment = New Global.System.Data.DataColumn("supp_CurrRatePayment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_CurrRatePayment)
            Me.columnsupp_CommentHeader = New Global.System.Data.DataColumn("supp_CommentHeader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_CommentHeader)
            Me.columnsupp_OriginalInvoicePdfFileName = New Global.System.Data.DataColumn("supp_OriginalInvoicePdfFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_OriginalInvoicePdfFileName)
            Me.columnsupp_Package = New Global.System.Data.DataColumn("supp_Package", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Package)
            Me.columnsupp_StornoDate = New Global.System.Data.DataColumn("supp_StornoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_StornoDate)
            Me.columnsupp_Delivered = New Global.System.Data.DataColumn("supp_Delivered", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Delivered)
            Me.columnsupp_DeliveredDate = New Global.System.Data.DataColumn("supp_DeliveredDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_DeliveredDate)
            Me.columnsupp_PositionNumber = New Global.System.Data.DataColumn("supp_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_PositionNumber)
            Me.columnsupp_Generated = New Global.System.Data.DataColumn("supp_Generated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Generated)
            Me.columnsupp_Premium = New Global.System.Data.DataColumn("supp_Premium", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Premium)
            Me.columnsupp_VATClosed = New Global.System.Data.DataColumn("supp_VATClosed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_VATClosed)
            Me.columnsupp_VATDate = New Global.System.Data.DataColumn("supp_VATDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_VATDate)
            Me.columnsupp_office_TechId_Cost = New Global.System.Data.DataColumn("supp_office_TechId_Cost", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_office_TechId_Cost)
            Me.columnsupp_Verified = New Global.System.Data.DataColumn("supp_Verified", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Verified)
            Me.columnsupp_pretence_UniId = New Global.System.Data.DataColumn("supp_pretence_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_pretence_UniId)
            Me.columnsupp_Detailed = New Global.System.Data.DataColumn("supp_Detailed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Detailed)
            Me.columnsupp_VAT_UniId = New Global.System.Data.DataColumn("supp_VAT_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_VAT_UniId)
            Me.columnsupp_NetPrice = New Global.System.Data.DataColumn("supp_NetPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_NetPrice)
            Me.columnsupp_VATPrice = New Global.System.Data.DataColumn("supp_VATPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_VATPrice)
            Me.columnsupp_PremiumPrice = New Global.System.Data.DataColumn("supp_PremiumPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_PremiumPrice)
            Me.columnsupp_confirmed_user_TechId = New Global.System.Data.DataColumn("supp_confirmed_user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_confirmed_user_TechId)
            Me.columnsupp_ConfirmedDate = New Global.System.Data.DataColumn("supp_ConfirmedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_ConfirmedDate)
            Me.columnsupp_MainPassanger = New Global.System.Data.DataColumn("supp_MainPassanger", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_MainPassanger)
            Me.columnsupp_ContractPrice = New Global.System.Data.DataColumn("supp_ContractPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_ContractPrice)
            Me.columnsupp_CustomerName = New Global.System.Data.DataColumn("supp_CustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_CustomerName)
            Me.columnsupp_CustomerPostCode = New Global.System.Data.DataColumn("supp_CustomerPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_CustomerPostCode)
            Me.columnsupp_CustomerCity = New Global.System.Data.DataColumn("supp_CustomerCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_CustomerCity)
            Me.columnsupp_CustomerAddress = New Global.System.Data.DataColumn("supp_CustomerAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_CustomerAddress)
            Me.columnsupp_CustomerCountry_UniId = New Global.System.Data.DataColumn("supp_CustomerCountry_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_CustomerCountry_UniId)
            Me.columnSorszam = New Global.System.Data.DataColumn("Sorszam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSorszam)
            Constraints.Add(New Global.System.Data.UniqueConstraint("PrintViewDSKey18", New Global.System.Data.DataColumn() {Me.columnbsp_UniId, Me.columnsupp_UniId}, True))
            Me.columnbsp_UniId.AllowDBNull = False
            Me.columnsupp_UniId.AllowDBNull = False
        End Sub
        
        Public Function NewisvBSPWithSupplierRow() As isvBSPWithSupplierRow
            Return CType(Me.NewRow,isvBSPWithSupplierRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvBSPWithSupplierRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvBSPWithSupplierRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvBSPWithSupplierRowChanged(Me, New isvBSPWithSupplierRowChangeEvent(CType(e.Row,isvBSPWithSupplierRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvBSPWithSupplierRowChanging(Me, New isvBSPWithSupplierRowChangeEvent(CType(e.Row,isvBSPWithSupplierRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvBSPWithSupplierRowDeleted(Me, New isvBSPWithSupplierRowChangeEvent(CType(e.Row,isvBSPWithSupplierRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvBSPWithSupplierRowDeleting(Me, New isvBSPWithSupplierRowChangeEvent(CType(e.Row,isvBSPWithSupplierRow), e.Action))
        End Sub
        
        Public Sub RemoveisvBSPWithSupplierRow(ByVal row As isvBSPWithSupplierRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvBSPWithSupplierRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvBSPWithSupplier As isvBSPWithSupplierDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvBSPWithSupplier = CType(Me.Table,isvBSPWithSupplierDataTable)
        End Sub
        
        Public Property bsp_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvBSPWithSupplier.bsp_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.bsp_UniIdColumn) = value
            End Set
        End Property
        
        Public Property bsp_bsptranstype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.bsp_bsptranstype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.bsp_bsptranstype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property bsp_FlightTicketNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.bsp_FlightTicketNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.bsp_FlightTicketNumberColumn) = value
            End Set
        End Property
        
        Public Property bsp_AirlineCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.bsp_AirlineCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.bsp_AirlineCodeColumn) = value
            End Set
        End Property
        
        Public Property bsp_IATACode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.bsp_IATACodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.bsp_IATACodeColumn) = value
            End Set
        End Property
        
        Public Property bsp_PriceNet() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.bsp_PriceNetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.bsp_PriceNetColumn) = value
            End Set
        End Property
        
        Public Property bsp_PriceGross() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.bsp_PriceGrossColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.bsp_PriceGrossColumn) = value
            End Set
        End Property
        
        Public Property bsp_QUALARAPriceGross() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.bsp_QUALARAPriceGrossColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.bsp_QUALARAPriceGrossColumn) = value
            End Set
        End Property
        
        Public Property bsp_Tax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.bsp_TaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.bsp_TaxColumn) = value
            End Set
        End Property
        
        Public Property bsp_Commission() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.bsp_CommissionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.bsp_CommissionColumn) = value
            End Set
        End Property
        
        Public Property bsp_CommissionRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.bsp_CommissionRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.bsp_CommissionRateColumn) = value
            End Set
        End Property
        
        Public Property bsp_MakeoutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.bsp_MakeoutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.bsp_MakeoutDateColumn) = value
            End Set
        End Property
        
        Public Property bsp_QUALARA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.bsp_QUALARAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.bsp_QUALARAColumn) = value
            End Set
        End Property
        
        Public Property bsp_Month() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.bsp_MonthColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.bsp_MonthColumn) = value
            End Set
        End Property
        
        Public Property bsp_Line() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.bsp_LineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.bsp_LineColumn) = value
            End Set
        End Property
        
        Public Property bsp_CancelationPenalty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.bsp_CancelationPenaltyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.bsp_CancelationPenaltyColumn) = value
            End Set
        End Property
        
        Public Property bsp_supp_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.bsp_supp_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.bsp_supp_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvBSPWithSupplier.supp_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_supptype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_supptype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_supptype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_paymode_UniIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
