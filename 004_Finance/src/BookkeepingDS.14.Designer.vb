Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_InvoiceCreditedRow
        Inherits Global.System.Data.DataRow
        
        Public Property invdet_GrossPriceHUF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_GrossPriceHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_GrossPriceHUFColumn) = value
            End Set
        End Property
        
        Public Property invdet_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_NameColumn) = value
            End Set
        End Property
        
        Public Property invdet_ft_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_ft_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_ft_UniIdColumn) = value
            End Set
        End Property
        
        Public Property invdet_fp_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_fp_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_fp_UniIdColumn) = value
            End Set
        End Property
        
        Public Property Megnevezes() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.MegnevezesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.MegnevezesColumn) = value
            End Set
        End Property
        
        Public Property Tipus() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.TipusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.TipusColumn) = value
            End Set
        End Property
        
        Public Property pretence_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_UniIdColumn) = value
            End Set
        End Property
        
        Public Property pretence_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_TechIdColumn) = value
            End Set
        End Property
        
        Public Property pretence_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property pretence_pretencetype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_pretencetype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_pretencetype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property pretence_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_NameColumn) = value
            End Set
        End Property
        
        Public Property pretence_LedgerNumInterior() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_LedgerNumInteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_LedgerNumInteriorColumn) = value
            End Set
        End Property
        
        Public Property pretence_LedgerNumEU() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_LedgerNumEUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_LedgerNumEUColumn) = value
            End Set
        End Property
        
        Public Property pretence_LedgerNumNonEU() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_LedgerNumNonEUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_LedgerNumNonEUColumn) = value
            End Set
        End Property
        
        Public Property pretence_LedgerNumVAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_LedgerNumVATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_LedgerNumVATColumn) = value
            End Set
        End Property
        
        Public Property pretence_CenterView() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_CenterViewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_CenterViewColumn) = value
            End Set
        End Property
        
        Public Property pretence_PlantCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_PlantCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_PlantCodeColumn) = value
            End Set
        End Property
        
        Public Property pretence_Package() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_PackageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_PackageColumn) = value
            End Set
        End Property
        
        Public Property pretype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.pretype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.pretype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property pretype_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.pretype_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.pretype_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property pretype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.pretype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.pretype_NameColumn) = value
            End Set
        End Property
        
        Public Property vat_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.vat_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.vat_UniIdColumn) = value
            End Set
        End Property
        
        Public Property vat_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.vat_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.vat_TechIdColumn) = value
            End Set
        End Property
        
        Public Property vat_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.vat_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.vat_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property vat_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.vat_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.vat_NameColumn) = value
            End Set
        End Property
        
        Public Property vat_Multiply() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.vat_MultiplyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.vat_MultiplyColumn) = value
            End Set
        End Property
        
        Public Property curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property curr_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.curr_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.curr_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property curr_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.curr_NameColumn) = value
            End Set
        End Property
        
        Public Property curr_LongName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.curr_LongNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.curr_LongNameColumn) = value
            End Set
        End Property
        
        Public Property curr_Cent() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.curr_CentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.curr_CentColumn) = value
            End Set
        End Property
        
        Public Property currrate_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.currrate_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.currrate_UniIdColumn) = value
            End Set
        End Property
        
        Public Property currrate_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.currrate_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.currrate_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property currrate_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.currrate_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.currrate_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property currrate_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.currrate_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.currrate_DateColumn) = value
            End Set
        End Property
        
        Public Property currrate_Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.currrate_RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.currrate_RateColumn) = value
            End Set
        End Property
        
        Public Property currrate_Amount() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.currrate_AmountColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.currrate_AmountColumn) = value
            End Set
        End Property
        
        Public Property client_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_UniIdColumn) = value
            End Set
        End Property
        
        Public Property client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property client_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property client_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property client_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property client_clienttype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_clienttype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_clienttype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property client_country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property client_trag_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_trag_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_trag_UniIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
