Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvInvoiceTopCustomerDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event isvInvoiceTopCustomerRowChanged As isvInvoiceTopCustomerRowChangeEventHandler
        
        Public Event isvInvoiceTopCustomerRowChanging As isvInvoiceTopCustomerRowChangeEventHandler
        
        Public Event isvInvoiceTopCustomerRowDeleted As isvInvoiceTopCustomerRowChangeEventHandler
        
        Public Event isvInvoiceTopCustomerRowDeleting As isvInvoiceTopCustomerRowChangeEventHandler
        
        Private columninv_UniId As Global.System.Data.DataColumn
        
        Private columninv_Number As Global.System.Data.DataColumn
        
        Private columninv_Name As Global.System.Data.DataColumn
        
        Private columninv_client_UniId As Global.System.Data.DataColumn
        
        Private columninv_PriceHUF As Global.System.Data.DataColumn
        
        Private columninv_ContractPrice As Global.System.Data.DataColumn
        
        Private columninv_MakeOutDate As Global.System.Data.DataColumn
        
        Private columninv_FulFilmentDate As Global.System.Data.DataColumn
        
        Private columninv_PaymentDate As Global.System.Data.DataColumn
        
        Private columninv_curr_UniId As Global.System.Data.DataColumn
        
        Private columncurr_Name As Global.System.Data.DataColumn
        
        Private columninv_invtype_UniId As Global.System.Data.DataColumn
        
        Private columninvtype_Name As Global.System.Data.DataColumn
        
        Private columnclient_UniId As Global.System.Data.DataColumn
        
        Private columnclient_Name As Global.System.Data.DataColumn
        
        Private columninv_office_UniId As Global.System.Data.DataColumn
        
        Private columnclient_TechId As Global.System.Data.DataColumn
        
        Private columnBelfoldi As Global.System.Data.DataColumn
        
        Private Sub InitClass()
            Me.columninv_UniId = New Global.System.Data.DataColumn("inv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_UniId)
            Me.columninv_Number = New Global.System.Data.DataColumn("inv_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Number)
            Me.columninv_Name = New Global.System.Data.DataColumn("inv_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Name)
            Me.columninv_client_UniId = New Global.System.Data.DataColumn("inv_client_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_client_UniId)
            Me.columninv_PriceHUF = New Global.System.Data.DataColumn("inv_PriceHUF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PriceHUF)
            Me.columninv_ContractPrice = New Global.System.Data.DataColumn("inv_ContractPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_ContractPrice)
            Me.columninv_MakeOutDate = New Global.System.Data.DataColumn("inv_MakeOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_MakeOutDate)
            Me.columninv_FulFilmentDate = New Global.System.Data.DataColumn("inv_FulFilmentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_FulFilmentDate)
            Me.columninv_PaymentDate = New Global.System.Data.DataColumn("inv_PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PaymentDate)
            Me.columninv_curr_UniId = New Global.System.Data.DataColumn("inv_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_curr_UniId)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
            Me.columninv_invtype_UniId = New Global.System.Data.DataColumn("inv_invtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_invtype_UniId)
            Me.columninvtype_Name = New Global.System.Data.DataColumn("invtype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvtype_Name)
            Me.columnclient_UniId = New Global.System.Data.DataColumn("client_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_UniId)
            Me.columnclient_Name = New Global.System.Data.DataColumn("client_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Name)
            Me.columninv_office_UniId = New Global.System.Data.DataColumn("inv_office_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_office_UniId)
            Me.columnclient_TechId = New Global.System.Data.DataColumn("client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_TechId)
            Me.columnBelfoldi = New Global.System.Data.DataColumn("Belfoldi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBelfoldi)
            Me.columninv_UniId.AllowDBNull = false
            Me.columnclient_UniId.AllowDBNull = false
            Me.columnBelfoldi.ReadOnly = true
        End Sub
        
        Public Function NewisvInvoiceTopCustomerRow() As isvInvoiceTopCustomerRow
            Return CType(Me.NewRow,isvInvoiceTopCustomerRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvInvoiceTopCustomerRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvInvoiceTopCustomerRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvInvoiceTopCustomerRowChanged(Me, New isvInvoiceTopCustomerRowChangeEvent(CType(e.Row,isvInvoiceTopCustomerRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvInvoiceTopCustomerRowChanging(Me, New isvInvoiceTopCustomerRowChangeEvent(CType(e.Row,isvInvoiceTopCustomerRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvInvoiceTopCustomerRowDeleted(Me, New isvInvoiceTopCustomerRowChangeEvent(CType(e.Row,isvInvoiceTopCustomerRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvInvoiceTopCustomerRowDeleting(Me, New isvInvoiceTopCustomerRowChangeEvent(CType(e.Row,isvInvoiceTopCustomerRow), e.Action))
        End Sub
        
        Public Sub RemoveisvInvoiceTopCustomerRow(ByVal row As isvInvoiceTopCustomerRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class isvInvoiceTopCustomerRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvInvoiceTopCustomer As isvInvoiceTopCustomerDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvInvoiceTopCustomer = CType(Me.Table,isvInvoiceTopCustomerDataTable)
        End Sub
        
        Public Property inv_UniId As Integer
            Get
                Return CType(Me(Me.tableisvInvoiceTopCustomer.inv_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvInvoiceTopCustomer.inv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_Number As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceTopCustomer.inv_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceTopCustomer.inv_NumberColumn) = value
            End Set
        End Property
        
        Public Property inv_Name As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceTopCustomer.inv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceTopCustomer.inv_NameColumn) = value
            End Set
        End Property
        
        Public Property inv_client_UniId As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceTopCustomer.inv_client_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceTopCustomer.inv_client_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_PriceHUF As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceTopCustomer.inv_PriceHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceTopCustomer.inv_PriceHUFColumn) = value
            End Set
        End Property
        
        Public Property inv_ContractPrice As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceTopCustomer.inv_ContractPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceTopCustomer.inv_ContractPriceColumn) = value
            End Set
        End Property
        
        Public Property inv_MakeOutDate As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceTopCustomer.inv_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceTopCustomer.inv_MakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property inv_FulFilmentDate As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceTopCustomer.inv_FulFilmentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceTopCustomer.inv_FulFilmentDateColumn) = value
            End Set
        End Property
        
        Public Property inv_PaymentDate As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceTopCustomer.inv_PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceTopCustomer.inv_PaymentDateColumn) = value
            End Set
        End Property
        
        Public Property inv_curr_UniId As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceTopCustomer.inv_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceTopCustomer.inv_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property curr_Name As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceTopCustomer.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceTopCustomer.curr_NameColumn) = value
            End Set
        End Property
        
        Public Property inv_invtype_UniId As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceTopCustomer.inv_invtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceTopCustomer.inv_invtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property invtype_Name As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceTopCustomer.invtype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceTopCustomer.invtype_NameColumn) = value
            End Set
        End Property
        
        Public Property client_UniId As Integer
            Get
                Return CType(Me(Me.tableisvInvoiceTopCustomer.client_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvInvoiceTopCustomer.client_UniIdColumn) = value
            End Set
        End Property
        
        Public Property client_Name As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceTopCustomer.client_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceTopCustomer.client_NameColumn) = value
            End Set
        End Property
        
        Public Property inv_office_UniId As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceTopCustomer.inv_office_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceTopCustomer.inv_office_UniIdColumn) = value
            End Set
        End Property
        
        Public Property client_TechId As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceTopCustomer.client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceTopCustomer.client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property Belfoldi As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceTopCustomer.BelfoldiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceTopCustomer.BelfoldiColumn) = value
            End Set
        End Property
        
        Public Function Isinv_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceTopCustomer.inv_NumberColumn)
        End Function
        
        Public Sub Setinv_NumberNull()
            Me(Me.tableisvInvoiceTopCustomer.inv_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceTopCustomer.inv_NameColumn)
        End Function
        
        Public Sub Setinv_NameNull()
            Me(Me.tableisvInvoiceTopCustomer.inv_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_client_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceTopCustomer.inv_client_UniIdColumn)
        End Function
        
        Public Sub Setinv_client_UniIdNull()
            Me(Me.tableisvInvoiceTopCustomer.inv_client_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceTopCustomer.inv_PriceHUFColumn)
        End Function
        
        Public Sub Setinv_PriceHUFNull()
            Me(Me.tableisvInvoiceTopCustomer.inv_PriceHUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ContractPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceTopCustomer.inv_ContractPriceColumn)
        End Function
        
        Public Sub Setinv_ContractPriceNull()
            Me(Me.tableisvInvoiceTopCustomer.inv_ContractPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceTopCustomer.inv_MakeOutDateColumn)
        End Function
        
        Public Sub Setinv_MakeOutDateNull()
            Me(Me.tableisvInvoiceTopCustomer.inv_MakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_FulFilmentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceTopCustomer.inv_FulFilmentDateColumn)
        End Function
        
        Public Sub Setinv_FulFilmentDateNull()
            Me(Me.tableisvInvoiceTopCustomer.inv_FulFilmentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceTopCustomer.inv_PaymentDateColumn)
        End Function
        
        Public Sub Setinv_PaymentDateNull()
            Me(Me.tableisvInvoiceTopCustomer.inv_PaymentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceTopCustomer.inv_curr_UniIdColumn)
        End Function
        
        Public Sub Setinv_curr_UniIdNull()
            Me(Me.tableisvInvoiceTopCustomer.inv_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceTopCustomer.curr_NameColumn)
        End Function
        
        Public Sub Setcurr_NameNull()
            Me(Me.tableisvInvoiceTopCustomer.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_invtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceTopCustomer.inv_invtype_UniIdColumn)
        End Function
        
        Public Sub Setinv_invtype_UniIdNull()
            Me(Me.tableisvInvoiceTopCustomer.inv_invtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinvtype_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceTopCustomer.invtype_NameColumn)
        End Function
        
        Public Sub Setinvtype_NameNull()
            Me(Me.tableisvInvoiceTopCustomer.invtype_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceTopCustomer.client_NameColumn)
        End Function
        
        Public Sub Setclient_NameNull()
            Me(Me.tableisvInvoiceTopCustomer.client_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_office_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceTopCustomer.inv_office_UniIdColumn)
        End Function
        
        Public Sub Setinv_office_UniIdNull()
            Me(Me.tableisvInvoiceTopCustomer.inv_office_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceTopCustomer.client_TechIdColumn)
        End Function
        
        Public Sub Setclient_TechIdNull()
            Me(Me.tableisvInvoiceTopCustomer.client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBelfoldiNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceTopCustomer.BelfoldiColumn)
        End Function
        
        Public Sub SetBelfoldiNull()
            Me(Me.tableisvInvoiceTopCustomer.BelfoldiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class isvInvoiceTopCustomerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvInvoiceTopCustomerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvInvoiceTopCustomerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row As isvInvoiceTopCustomerRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
