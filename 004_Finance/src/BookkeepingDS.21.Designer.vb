Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_SupplierDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event isvBookkeeping_SupplierRowChanged As isvBookkeeping_SupplierRowChangeEventHandler
        
        Public Event isvBookkeeping_SupplierRowChanging As isvBookkeeping_SupplierRowChangeEventHandler
        
        Public Event isvBookkeeping_SupplierRowDeleted As isvBookkeeping_SupplierRowChangeEventHandler
        
        Public Event isvBookkeeping_SupplierRowDeleting As isvBookkeeping_SupplierRowChangeEventHandler
        
        Public Overloads Function NewisvBookkeeping_SupplierRow() As isvBookkeeping_SupplierRow
            Return CType(Me.NewRow,isvBookkeeping_SupplierRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvBookkeeping_SupplierRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvBookkeeping_SupplierRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvBookkeeping_SupplierRowChanged(Me, New isvBookkeeping_SupplierRowChangeEvent(CType(e.Row,isvBookkeeping_SupplierRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvBookkeeping_SupplierRowChanging(Me, New isvBookkeeping_SupplierRowChangeEvent(CType(e.Row,isvBookkeeping_SupplierRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvBookkeeping_SupplierRowDeleted(Me, New isvBookkeeping_SupplierRowChangeEvent(CType(e.Row,isvBookkeeping_SupplierRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvBookkeeping_SupplierRowDeleting(Me, New isvBookkeeping_SupplierRowChangeEvent(CType(e.Row,isvBookkeeping_SupplierRow), e.Action))
        End Sub
        
        Public Sub RemoveisvBookkeeping_SupplierRow(ByVal row As isvBookkeeping_SupplierRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvBookkeeping_SupplierRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvBookkeeping_Supplier As isvBookkeeping_SupplierDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvBookkeeping_Supplier = CType(Me.Table,isvBookkeeping_SupplierDataTable)
        End Sub
        
        Public Property supp_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_NumberColumn) = value
            End Set
        End Property
        
        Public Property supp_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_NameColumn) = value
            End Set
        End Property
        
        Public Property supp_OriginalNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_OriginalNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_OriginalNumberColumn) = value
            End Set
        End Property
        
        Public Property supp_supptype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_supptype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_supptype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_office_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_office_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_office_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_client_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_client_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_client_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property supp_supp_UniId_Storno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_supp_UniId_StornoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_supp_UniId_StornoColumn) = value
            End Set
        End Property
        
        Public Property supp_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property supp_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_CityColumn) = value
            End Set
        End Property
        
        Public Property supp_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_AddressColumn) = value
            End Set
        End Property
        
        Public Property supp_country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_FulFilmentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_FulFilmentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_FulFilmentDateColumn) = value
            End Set
        End Property
        
        Public Property supp_PaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_PaymentDateColumn) = value
            End Set
        End Property
        
        Public Property supp_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_PriceColumn) = value
            End Set
        End Property
        
        Public Property supp_PriceHUF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_PriceHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_PriceHUFColumn) = value
            End Set
        End Property
        
        Public Property supp_CurrRateFulFill() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_CurrRateFulFillColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_CurrRateFulFillColumn) = value
            End Set
        End Property
        
        Public Property supp_CurrRatePayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_CurrRatePaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_CurrRatePaymentColumn) = value
            End Set
        End Property
        
        Public Property supp_CommentHeader() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_CommentHeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_CommentHeaderColumn) = value
            End Set
        End Property
        
        Public Property supp_Package() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_PackageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_PackageColumn) = value
            End Set
        End Property
        
        Public Property supp_StornoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_StornoDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_StornoDateColumn) = value
            End Set
        End Property
        
        Public Property supp_Delivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_DeliveredColumn) = value
            End Set
        End Property
        
        Public Property supp_DeliveredDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_DeliveredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_DeliveredDateColumn) = value
            End Set
        End Property
        
        Public Property supp_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property supp_VATClosed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_VATClosedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_VATClosedColumn) = value
            End Set
        End Property
        
        Public Property supp_VATDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_VATDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_VATDateColumn) = value
            End Set
        End Property
        
        Public Property supp_pretence_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_pretence_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_pretence_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_Detailed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_DetailedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_DetailedColumn) = value
            End Set
        End Property
        
        Public Property supp_VAT_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_VAT_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_VAT_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_VATPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_VATPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_VATPriceColumn) = value
            End Set
        End Property
        
        Public Property supp_NetPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_NetPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_NetPriceColumn) = value
            End Set
        End Property
        
        Public Property supp_confirmed_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_confirmed_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_confirmed_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property supp_ConfirmedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_ConfirmedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_ConfirmedDateColumn) = value
            End Set
        End Property
        
        Public Property supp_ContractPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_ContractPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_ContractPriceColumn) = value
            End Set
        End Property
        
        Public Property supp_OriginalMakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_OriginalMakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_OriginalMakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property supp_office_TechId_Cost() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_office_TechId_CostColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_office_TechId_CostColumn) = value
            End Set
        End Property
        
        Public Property supp_DeadlineDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_DeadlineDateColumn) = value
            End Set
        End Property
        
        Public Property supp_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.supp_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.supp_MakeOutDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
