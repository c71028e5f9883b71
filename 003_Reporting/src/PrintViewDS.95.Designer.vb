Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvCashReceiptDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Function NewisvCashReceiptRow() As isvCashReceiptRow
            Return CType(Me.NewRow,isvCashReceiptRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvCashReceiptRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvCashReceiptRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvCashReceiptRowChanged(Me, New isvCashReceiptRowChangeEvent(CType(e.Row,isvCashReceiptRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvCashReceiptRowChanging(Me, New isvCashReceiptRowChangeEvent(CType(e.Row,isvCashReceiptRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvCashReceiptRowDeleted(Me, New isvCashReceiptRowChangeEvent(CType(e.Row,isvCashReceiptRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvCashReceiptRowDeleting(Me, New isvCashReceiptRowChangeEvent(CType(e.Row,isvCashReceiptRow), e.Action))
        End Sub
        
        Public Sub RemoveisvCashReceiptRow(ByVal row As isvCashReceiptRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvCashReceiptRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvCashReceipt As isvCashReceiptDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvCashReceipt = CType(Me.Table,isvCashReceiptDataTable)
        End Sub
        
        Public Property BevetelVagyKiadas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.BevetelVagyKiadasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.BevetelVagyKiadasColumn) = value
            End Set
        End Property
        
        Public Property BizonylatSzam() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.BizonylatSzamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.BizonylatSzamColumn) = value
            End Set
        End Property
        
        Public Property cashreg_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvCashReceipt.cashreg_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashreg_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashreg_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashreg_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashreg_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property cashreg_center_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashreg_center_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashreg_center_TechIdColumn) = value
            End Set
        End Property
        
        Public Property cashreg_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashreg_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashreg_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property cashreg_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashreg_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashreg_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property cashreg_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashreg_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashreg_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashreg_cashregtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashreg_cashregtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashreg_cashregtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashreg_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashreg_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashreg_NameColumn) = value
            End Set
        End Property
        
        Public Property cashreg_InOut() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashreg_InOutColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashreg_InOutColumn) = value
            End Set
        End Property
        
        Public Property cashreg_Prefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashreg_PrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashreg_PrefixColumn) = value
            End Set
        End Property
        
        Public Property cashreg_BookKeeping() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashreg_BookKeepingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashreg_BookKeepingColumn) = value
            End Set
        End Property
        
        Public Property cashreg_T() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashreg_TColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashreg_TColumn) = value
            End Set
        End Property
        
        Public Property cashreg_K() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashreg_KColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashreg_KColumn) = value
            End Set
        End Property
        
        Public Property cashreg_Number_T() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashreg_Number_TColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashreg_Number_TColumn) = value
            End Set
        End Property
        
        Public Property cashreg_Number_K() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashreg_Number_KColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashreg_Number_KColumn) = value
            End Set
        End Property
        
        Public Property cashreg_bankacc_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashreg_bankacc_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashreg_bankacc_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashreg_in_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashreg_in_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashreg_in_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashreg_RegisterBook() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashreg_RegisterBookColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashreg_RegisterBookColumn) = value
            End Set
        End Property
        
        Public Property cashreg_ReadOnly() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashreg_ReadOnlyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashreg_ReadOnlyColumn) = value
            End Set
        End Property
        
        Public Property cashreg_NumberBegin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashreg_NumberBeginColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashreg_NumberBeginColumn) = value
            End Set
        End Property
        
        Public Property bankacc_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.bankacc_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.bankacc_UniIdColumn) = value
            End Set
        End Property
        
        Public Property bankacc_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.bankacc_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.bankacc_TechIdColumn) = value
            End Set
        End Property
        
        Public Property bankacc_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.bankacc_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.bankacc_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property bankacc_AccountNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.bankacc_AccountNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.bankacc_AccountNumberColumn) = value
            End Set
        End Property
        
        Public Property bankacc_EUAccountNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.bankacc_EUAccountNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.bankacc_EUAccountNumberColumn) = value
            End Set
        End Property
        
        Public Property bankacc_BankName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.bankacc_BankNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.bankacc_BankNameColumn) = value
            End Set
        End Property
        
        Public Property bankacc_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.bankacc_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.bankacc_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property bankacc_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.bankacc_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.bankacc_DateFromColumn) = value
            End Set
        End Property
        
        Public Property bankacc_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.bankacc_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.bankacc_DateToColumn) = value
            End Set
        End Property
        
        Public Property bankacc_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.bankacc_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.bankacc_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property bankacc_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.bankacc_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.bankacc_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property bankacc_center_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.bankacc_center_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.bankacc_center_TechIdColumn) = value
            End Set
        End Property
        
        Public Property bankacc_SWIFT() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.bankacc_SWIFTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.bankacc_SWIFTColumn) = value
            End Set
        End Property
        
        Public Property bankacc_Default() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.bankacc_DefaultColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.bankacc_DefaultColumn) = value
            End Set
        End Property
        
        Public Property curr_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvCashReceipt.curr_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvCashReceipt.curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property curr_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.curr_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.curr_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property curr_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.curr_NameColumn) = value
            End Set
        End Property
        
        Public Property curr_LongName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.curr_LongNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.curr_LongNameColumn) = value
            End Set
        End Property
        
        Public Property curr_Cent() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.curr_CentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.curr_CentColumn) = value
            End Set
        End Property
        
        Public Property user_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvCashReceipt.user_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_UniIdColumn) = value
            End Set
        End Property
        
        Public Property user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property user_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property user_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_office_TechIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
