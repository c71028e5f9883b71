Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_InvoiceRow
        Inherits Global.System.Data.DataRow
        
        Public Property realserv_Margin() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.realserv_MarginColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.realserv_MarginColumn) = value
            End Set
        End Property
        
        Public Property realserv_Protected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.realserv_ProtectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.realserv_ProtectedColumn) = value
            End Set
        End Property
        
        Public Property realserv_Service() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.realserv_ServiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.realserv_ServiceColumn) = value
            End Set
        End Property
        
        Public Property realserv_Interior() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.realserv_InteriorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.realserv_InteriorColumn) = value
            End Set
        End Property
        
        Public Property realserv_EU() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.realserv_EUColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.realserv_EUColumn) = value
            End Set
        End Property
        
        Public Property realserv_NonEU() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.realserv_NonEUColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.realserv_NonEUColumn) = value
            End Set
        End Property
        
        Public Property realserv_FlightTicket() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.realserv_FlightTicketColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.realserv_FlightTicketColumn) = value
            End Set
        End Property
        
        Public Property realserv_Tax() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.realserv_TaxColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.realserv_TaxColumn) = value
            End Set
        End Property
        
        Public Property realserv_InvoiceString() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.realserv_InvoiceStringColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.realserv_InvoiceStringColumn) = value
            End Set
        End Property
        
        Public Property realserv_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.realserv_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.realserv_CommentColumn) = value
            End Set
        End Property
        
        Public Property realserv_ts() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.realserv_tsColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.realserv_tsColumn) = value
            End Set
        End Property
        
        Public Property invdet_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.invdet_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.invdet_UniIdColumn) = value
            End Set
        End Property
        
        Public Property invdet_inv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.invdet_inv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.invdet_inv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property invdet_stock_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.invdet_stock_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.invdet_stock_UniIdColumn) = value
            End Set
        End Property
        
        Public Property invdet_realserv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.invdet_realserv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.invdet_realserv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property invdet_vat_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.invdet_vat_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.invdet_vat_UniIdColumn) = value
            End Set
        End Property
        
        Public Property invdet_Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.invdet_AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.invdet_AmountColumn) = value
            End Set
        End Property
        
        Public Property invdet_NetPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.invdet_NetPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.invdet_NetPriceColumn) = value
            End Set
        End Property
        
        Public Property invdet_NetPriceHUF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.invdet_NetPriceHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.invdet_NetPriceHUFColumn) = value
            End Set
        End Property
        
        Public Property invdet_GrossPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.invdet_GrossPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.invdet_GrossPriceColumn) = value
            End Set
        End Property
        
        Public Property invdet_GrossPriceHUF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.invdet_GrossPriceHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.invdet_GrossPriceHUFColumn) = value
            End Set
        End Property
        
        Public Property invdet_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.invdet_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.invdet_NameColumn) = value
            End Set
        End Property
        
        Public Property invdet_ft_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.invdet_ft_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.invdet_ft_UniIdColumn) = value
            End Set
        End Property
        
        Public Property invdet_fp_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.invdet_fp_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.invdet_fp_UniIdColumn) = value
            End Set
        End Property
        
        Public Property pretence_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.pretence_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.pretence_UniIdColumn) = value
            End Set
        End Property
        
        Public Property pretence_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.pretence_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.pretence_TechIdColumn) = value
            End Set
        End Property
        
        Public Property pretence_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.pretence_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.pretence_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property pretence_pretencetype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.pretence_pretencetype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.pretence_pretencetype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property pretence_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.pretence_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.pretence_NameColumn) = value
            End Set
        End Property
        
        Public Property pretence_LedgerNumInterior() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.pretence_LedgerNumInteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.pretence_LedgerNumInteriorColumn) = value
            End Set
        End Property
        
        Public Property pretence_LedgerNumEU() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.pretence_LedgerNumEUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.pretence_LedgerNumEUColumn) = value
            End Set
        End Property
        
        Public Property pretence_LedgerNumNonEU() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.pretence_LedgerNumNonEUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.pretence_LedgerNumNonEUColumn) = value
            End Set
        End Property
        
        Public Property pretence_LedgerNumVAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.pretence_LedgerNumVATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.pretence_LedgerNumVATColumn) = value
            End Set
        End Property
        
        Public Property pretence_CenterView() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.pretence_CenterViewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.pretence_CenterViewColumn) = value
            End Set
        End Property
        
        Public Property pretence_PlantCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.pretence_PlantCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.pretence_PlantCodeColumn) = value
            End Set
        End Property
        
        Public Property pretence_Package() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.pretence_PackageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.pretence_PackageColumn) = value
            End Set
        End Property
        
        Public Property vat_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.vat_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.vat_UniIdColumn) = value
            End Set
        End Property
        
        Public Property vat_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.vat_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.vat_TechIdColumn) = value
            End Set
        End Property
        
        Public Property vat_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.vat_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.vat_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property vat_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.vat_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.vat_NameColumn) = value
            End Set
        End Property
        
        Public Property vat_Multiply() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.vat_MultiplyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.vat_MultiplyColumn) = value
            End Set
        End Property
        
        Public Property curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property curr_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.curr_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.curr_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property curr_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.curr_NameColumn) = value
            End Set
        End Property
        
        Public Property curr_LongName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.curr_LongNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.curr_LongNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
