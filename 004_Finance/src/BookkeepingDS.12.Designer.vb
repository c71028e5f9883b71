Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_InvoiceCreditedDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event isvBookkeeping_InvoiceCreditedRowChanged As isvBookkeeping_InvoiceCreditedRowChangeEventHandler
        
        Public Event isvBookkeeping_InvoiceCreditedRowChanging As isvBookkeeping_InvoiceCreditedRowChangeEventHandler
        
        Public Event isvBookkeeping_InvoiceCreditedRowDeleted As isvBookkeeping_InvoiceCreditedRowChangeEventHandler
        
        Public Event isvBookkeeping_InvoiceCreditedRowDeleting As isvBookkeeping_InvoiceCreditedRowChangeEventHandler
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvBookkeeping_InvoiceCreditedRowChanged(Me, New isvBookkeeping_InvoiceCreditedRowChangeEvent(CType(e.Row,isvBookkeeping_InvoiceCreditedRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvBookkeeping_InvoiceCreditedRowChanging(Me, New isvBookkeeping_InvoiceCreditedRowChangeEvent(CType(e.Row,isvBookkeeping_InvoiceCreditedRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvBookkeeping_InvoiceCreditedRowDeleted(Me, New isvBookkeeping_InvoiceCreditedRowChangeEvent(CType(e.Row,isvBookkeeping_InvoiceCreditedRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvBookkeeping_InvoiceCreditedRowDeleting(Me, New isvBookkeeping_InvoiceCreditedRowChangeEvent(CType(e.Row,isvBookkeeping_InvoiceCreditedRow), e.Action))
        End Sub
        
        Public Sub RemoveisvBookkeeping_InvoiceCreditedRow(ByVal row As isvBookkeeping_InvoiceCreditedRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvBookkeeping_InvoiceCreditedRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvBookkeeping_InvoiceCredited As isvBookkeeping_InvoiceCreditedDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvBookkeeping_InvoiceCredited = CType(Me.Table,isvBookkeeping_InvoiceCreditedDataTable)
        End Sub
        
        Public Property realserv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property realserv_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_TechIdColumn) = value
            End Set
        End Property
        
        Public Property realserv_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property realserv_pretence_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_pretence_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_pretence_TechIdColumn) = value
            End Set
        End Property
        
        Public Property realserv_vat_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_vat_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_vat_TechIdColumn) = value
            End Set
        End Property
        
        Public Property realserv_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_NameColumn) = value
            End Set
        End Property
        
        Public Property realserv_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_CodeColumn) = value
            End Set
        End Property
        
        Public Property realserv_Sign() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_SignColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_SignColumn) = value
            End Set
        End Property
        
        Public Property realserv_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_ActiveColumn) = value
            End Set
        End Property
        
        Public Property realserv_CenterView() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_CenterViewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_CenterViewColumn) = value
            End Set
        End Property
        
        Public Property realserv_Margin() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_MarginColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_MarginColumn) = value
            End Set
        End Property
        
        Public Property realserv_Protected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_ProtectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_ProtectedColumn) = value
            End Set
        End Property
        
        Public Property realserv_Service() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_ServiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_ServiceColumn) = value
            End Set
        End Property
        
        Public Property realserv_Interior() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_InteriorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_InteriorColumn) = value
            End Set
        End Property
        
        Public Property realserv_EU() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_EUColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_EUColumn) = value
            End Set
        End Property
        
        Public Property realserv_NonEU() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_NonEUColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_NonEUColumn) = value
            End Set
        End Property
        
        Public Property realserv_FlightTicket() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_FlightTicketColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_FlightTicketColumn) = value
            End Set
        End Property
        
        Public Property realserv_Tax() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_TaxColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_TaxColumn) = value
            End Set
        End Property
        
        Public Property realserv_InvoiceString() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_InvoiceStringColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_InvoiceStringColumn) = value
            End Set
        End Property
        
        Public Property realserv_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_CommentColumn) = value
            End Set
        End Property
        
        Public Property inv_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_invtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_invtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_invtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_office_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_office_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_office_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_center_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_center_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_center_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_user_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_user_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_user_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_client_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_client_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_client_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property inv_inv_UniId_Storno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_inv_UniId_StornoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_inv_UniId_StornoColumn) = value
            End Set
        End Property
        
        Public Property inv_inv_UniId_Correction() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_inv_UniId_CorrectionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_inv_UniId_CorrectionColumn) = value
            End Set
        End Property
        
        Public Property inv_inv_UniId_Advance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_inv_UniId_AdvanceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_inv_UniId_AdvanceColumn) = value
            End Set
        End Property
        
        Public Property inv_country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_NumberColumn) = value
            End Set
        End Property
        
        Public Property inv_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_NameColumn) = value
            End Set
        End Property
        
        Public Property inv_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property inv_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_CityColumn) = value
            End Set
        End Property
        
        Public Property inv_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_AddressColumn) = value
            End Set
        End Property
        
        Public Property inv_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_MakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property inv_FulFilmentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_FulFilmentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_FulFilmentDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
