Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_CashReceiptRow
        Inherits Global.System.Data.DataRow
        
        Public Property realserv_Protected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.realserv_ProtectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.realserv_ProtectedColumn) = value
            End Set
        End Property
        
        Public Property realserv_Service() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.realserv_ServiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.realserv_ServiceColumn) = value
            End Set
        End Property
        
        Public Property realserv_Interior() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.realserv_InteriorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.realserv_InteriorColumn) = value
            End Set
        End Property
        
        Public Property realserv_EU() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.realserv_EUColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.realserv_EUColumn) = value
            End Set
        End Property
        
        Public Property realserv_NonEU() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.realserv_NonEUColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.realserv_NonEUColumn) = value
            End Set
        End Property
        
        Public Property realserv_FlightTicket() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.realserv_FlightTicketColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.realserv_FlightTicketColumn) = value
            End Set
        End Property
        
        Public Property realserv_Tax() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.realserv_TaxColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.realserv_TaxColumn) = value
            End Set
        End Property
        
        Public Property realserv_InvoiceString() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.realserv_InvoiceStringColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.realserv_InvoiceStringColumn) = value
            End Set
        End Property
        
        Public Property realserv_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.realserv_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.realserv_CommentColumn) = value
            End Set
        End Property
        
        Public Property realserv_ts() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.realserv_tsColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.realserv_tsColumn) = value
            End Set
        End Property
        
        Public Property curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property curr_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.curr_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.curr_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property curr_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.curr_NameColumn) = value
            End Set
        End Property
        
        Public Property curr_LongName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.curr_LongNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.curr_LongNameColumn) = value
            End Set
        End Property
        
        Public Property curr_Cent() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.curr_CentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.curr_CentColumn) = value
            End Set
        End Property
        
        Public Property currrate_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.currrate_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.currrate_UniIdColumn) = value
            End Set
        End Property
        
        Public Property currrate_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.currrate_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.currrate_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property currrate_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.currrate_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.currrate_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property currrate_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.currrate_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.currrate_DateColumn) = value
            End Set
        End Property
        
        Public Property currrate_Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.currrate_RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.currrate_RateColumn) = value
            End Set
        End Property
        
        Public Property currrate_Amount() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.currrate_AmountColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.currrate_AmountColumn) = value
            End Set
        End Property
        
        Public Property cashrec_Date_Only() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.cashrec_Date_OnlyColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.cashrec_Date_OnlyColumn) = value
            End Set
        End Property
        
        Public Property supp_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_supptype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_supptype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_supptype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_office_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_office_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_office_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_user_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_user_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_user_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_client_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_client_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_client_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property supp_supp_UniId_Storno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_supp_UniId_StornoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_supp_UniId_StornoColumn) = value
            End Set
        End Property
        
        Public Property supp_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_NumberColumn) = value
            End Set
        End Property
        
        Public Property supp_OriginalNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_OriginalNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_OriginalNumberColumn) = value
            End Set
        End Property
        
        Public Property supp_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_NameColumn) = value
            End Set
        End Property
        
        Public Property supp_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property supp_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_CityColumn) = value
            End Set
        End Property
        
        Public Property supp_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_AddressColumn) = value
            End Set
        End Property
        
        Public Property supp_country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_MakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property supp_OriginalMakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_OriginalMakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_OriginalMakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property supp_FulFilmentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_FulFilmentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_FulFilmentDateColumn) = value
            End Set
        End Property
        
        Public Property supp_DeadlineDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_DeadlineDateColumn) = value
            End Set
        End Property
        
        Public Property supp_PaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_PaymentDateColumn) = value
            End Set
        End Property
        
        Public Property supp_TripDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_TripDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_TripDateFromColumn) = value
            End Set
        End Property
        
        Public Property supp_TripDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_TripDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_TripDateToColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
