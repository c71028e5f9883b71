Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_CashReceiptDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event isvBookkeeping_CashReceiptRowChanged As isvBookkeeping_CashReceiptRowChangeEventHandler
        
        Public Event isvBookkeeping_CashReceiptRowChanging As isvBookkeeping_CashReceiptRowChangeEventHandler
        
        Public Event isvBookkeeping_CashReceiptRowDeleted As isvBookkeeping_CashReceiptRowChangeEventHandler
        
        Public Event isvBookkeeping_CashReceiptRowDeleting As isvBookkeeping_CashReceiptRowChangeEventHandler
        
        Public Function NewisvBookkeeping_CashReceiptRow() As isvBookkeeping_CashReceiptRow
            Return CType(Me.NewRow,isvBookkeeping_CashReceiptRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvBookkeeping_CashReceiptRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvBookkeeping_CashReceiptRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.isvBookkeeping_CashReceiptRowChangedEvent) Is Nothing) Then
                RaiseEvent isvBookkeeping_CashReceiptRowChanged(Me, New isvBookkeeping_CashReceiptRowChangeEvent(CType(e.Row,isvBookkeeping_CashReceiptRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.isvBookkeeping_CashReceiptRowChangingEvent) Is Nothing) Then
                RaiseEvent isvBookkeeping_CashReceiptRowChanging(Me, New isvBookkeeping_CashReceiptRowChangeEvent(CType(e.Row,isvBookkeeping_CashReceiptRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.isvBookkeeping_CashReceiptRowDeletedEvent) Is Nothing) Then
                RaiseEvent isvBookkeeping_CashReceiptRowDeleted(Me, New isvBookkeeping_CashReceiptRowChangeEvent(CType(e.Row,isvBookkeeping_CashReceiptRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.isvBookkeeping_CashReceiptRowDeletingEvent) Is Nothing) Then
                RaiseEvent isvBookkeeping_CashReceiptRowDeleting(Me, New isvBookkeeping_CashReceiptRowChangeEvent(CType(e.Row,isvBookkeeping_CashReceiptRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveisvBookkeeping_CashReceiptRow(ByVal row As isvBookkeeping_CashReceiptRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvBookkeeping_CashReceiptRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvBookkeeping_CashReceipt As isvBookkeeping_CashReceiptDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvBookkeeping_CashReceipt = CType(Me.Table,isvBookkeeping_CashReceiptDataTable)
        End Sub
        
        Public Property cashrec_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashrec_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_NameColumn) = value
            End Set
        End Property
        
        Public Property cashrec_Item1() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_Item1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_Item1Column) = value
            End Set
        End Property
        
        Public Property cashrec_Item2() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_Item2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_Item2Column) = value
            End Set
        End Property
        
        Public Property cashrec_Item3() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_Item3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_Item3Column) = value
            End Set
        End Property
        
        Public Property cashrec_Price1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_Price1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_Price1Column) = value
            End Set
        End Property
        
        Public Property cashrec_Price2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_Price2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_Price2Column) = value
            End Set
        End Property
        
        Public Property cashrec_Price3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_Price3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_Price3Column) = value
            End Set
        End Property
        
        Public Property cashrec_PriceHUF1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_PriceHUF1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_PriceHUF1Column) = value
            End Set
        End Property
        
        Public Property cashrec_PriceSum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_PriceSumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_PriceSumColumn) = value
            End Set
        End Property
        
        Public Property cashrec_PriceSumHUF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_PriceSumHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_PriceSumHUFColumn) = value
            End Set
        End Property
        
        Public Property cashrec_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property cashrec_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property cashrec_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_DateColumn) = value
            End Set
        End Property
        
        Public Property cashrec_BankReceiptDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_BankReceiptDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_BankReceiptDateColumn) = value
            End Set
        End Property
        
        Public Property cashrec_Delivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_DeliveredColumn) = value
            End Set
        End Property
        
        Public Property cashrec_DeliveredDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_DeliveredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_DeliveredDateColumn) = value
            End Set
        End Property
        
        Public Property cashrec_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property cashrec_inv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_inv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_inv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashrec_supp_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_supp_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_supp_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashrec_insinv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_insinv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_insinv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashrec_PricePayed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_PricePayedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_PricePayedColumn) = value
            End Set
        End Property
        
        Public Property cashrec_PriceBase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_PriceBaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_PriceBaseColumn) = value
            End Set
        End Property
        
        Public Property cashrec_pretence_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_pretence_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_pretence_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashrec_Storno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_StornoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_StornoColumn) = value
            End Set
        End Property
        
        Public Property cashrec_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property cashrec_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_CommentColumn) = value
            End Set
        End Property
        
        Public Property cashrec_cashreg_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_cashreg_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_cashreg_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashrec_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property cashrec_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_NumberColumn) = value
            End Set
        End Property
        
        Public Property cashreg_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashreg_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashreg_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashreg_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashreg_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashreg_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property cashreg_center_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashreg_center_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashreg_center_TechIdColumn) = value
            End Set
        End Property
        
        Public Property cashreg_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashreg_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashreg_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property cashreg_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashreg_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashreg_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property cashreg_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashreg_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashreg_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashreg_cashregtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashreg_cashregtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashreg_cashregtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashreg_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashreg_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashreg_NameColumn) = value
            End Set
        End Property
        
        Public Property cashreg_InOut() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashreg_InOutColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashreg_InOutColumn) = value
            End Set
        End Property
        
        Public Property cashreg_Prefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashreg_PrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashreg_PrefixColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
