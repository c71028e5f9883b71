Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_CashReceiptRow
        Inherits Global.System.Data.DataRow
        
        Public Property insinv_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property insinv_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_NameColumn) = value
            End Set
        End Property
        
        Public Property insinv_Postcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_PostcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_PostcodeColumn) = value
            End Set
        End Property
        
        Public Property insinv_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_CityColumn) = value
            End Set
        End Property
        
        Public Property insinv_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_AddressColumn) = value
            End Set
        End Property
        
        Public Property insinv_country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property insinv_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_MakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property insinv_FulfilmentDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_FulfilmentDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_FulfilmentDateFromColumn) = value
            End Set
        End Property
        
        Public Property insinv_FulfilmentDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_FulfilmentDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_FulfilmentDateToColumn) = value
            End Set
        End Property
        
        Public Property insinv_DeadlineDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_DeadlineDateColumn) = value
            End Set
        End Property
        
        Public Property insinv_PaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_PaymentDateColumn) = value
            End Set
        End Property
        
        Public Property insinv_StornoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_StornoDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_StornoDateColumn) = value
            End Set
        End Property
        
        Public Property insinv_Printed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_PrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_PrintedColumn) = value
            End Set
        End Property
        
        Public Property insinv_PrintCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_PrintCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_PrintCountColumn) = value
            End Set
        End Property
        
        Public Property insinv_Storno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_StornoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_StornoColumn) = value
            End Set
        End Property
        
        Public Property insinv_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_CommentColumn) = value
            End Set
        End Property
        
        Public Property insinv_StornoNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_StornoNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_StornoNumberColumn) = value
            End Set
        End Property
        
        Public Property insinv_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_NumberColumn) = value
            End Set
        End Property
        
        Public Property insinv_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property insinv_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property insinv_payment_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_payment_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_payment_UniIdColumn) = value
            End Set
        End Property
        
        Public Property insinv_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_PriceColumn) = value
            End Set
        End Property
        
        Public Property insinv_insco_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_insco_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_insco_TechIdColumn) = value
            End Set
        End Property
        
        Public Property insinv_Paid() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_PaidColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_PaidColumn) = value
            End Set
        End Property
        
        Public Property insinv_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property insinv_Delivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_DeliveredColumn) = value
            End Set
        End Property
        
        Public Property insinv_DeliveredDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_DeliveredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_DeliveredDateColumn) = value
            End Set
        End Property
        
        Public Property insinv_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property insinv_ts() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_tsColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_tsColumn) = value
            End Set
        End Property
        
        Public Property fokonyviszam() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.fokonyviszamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.fokonyviszamColumn) = value
            End Set
        End Property
        
        Public Property Biztosito() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.BiztositoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.BiztositoColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameHun() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.paymode_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.paymode_NameHunColumn) = value
            End Set
        End Property
        
        Public Function Iscashrec_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_NameColumn)
        End Function
        
        Public Sub Setcashrec_NameNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_Item1Null() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_Item1Column)
        End Function
        
        Public Sub Setcashrec_Item1Null()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_Item1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_Item2Null() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_Item2Column)
        End Function
        
        Public Sub Setcashrec_Item2Null()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_Item2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_Item3Null() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_Item3Column)
        End Function
        
        Public Sub Setcashrec_Item3Null()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_Item3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_Price1Null() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_Price1Column)
        End Function
        
        Public Sub Setcashrec_Price1Null()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_Price1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_Price2Null() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_Price2Column)
        End Function
        
        Public Sub Setcashrec_Price2Null()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_Price2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_Price3Null() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_Price3Column)
        End Function
        
        Public Sub Setcashrec_Price3Null()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_Price3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_PriceHUF1Null() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_PriceHUF1Column)
        End Function
        
        Public Sub Setcashrec_PriceHUF1Null()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_PriceHUF1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_PriceSumNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_PriceSumColumn)
        End Function
        
        Public Sub Setcashrec_PriceSumNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_PriceSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_PriceSumHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_PriceSumHUFColumn)
        End Function
        
        Public Sub Setcashrec_PriceSumHUFNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_PriceSumHUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_user_TechIdColumn)
        End Function
        
        Public Sub Setcashrec_user_TechIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_office_TechIdColumn)
        End Function
        
        Public Sub Setcashrec_office_TechIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_DateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_DateColumn)
        End Function
        
        Public Sub Setcashrec_DateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_BankReceiptDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_BankReceiptDateColumn)
        End Function
        
        Public Sub Setcashrec_BankReceiptDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_BankReceiptDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_DeliveredColumn)
        End Function
        
        Public Sub Setcashrec_DeliveredNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_DeliveredDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_DeliveredDateColumn)
        End Function
        
        Public Sub Setcashrec_DeliveredDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_DeliveredDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_res_TechIdColumn)
        End Function
        
        Public Sub Setcashrec_res_TechIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_inv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_inv_UniIdColumn)
        End Function
        
        Public Sub Setcashrec_inv_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_inv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_supp_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_supp_UniIdColumn)
        End Function
        
        Public Sub Setcashrec_supp_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_supp_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_insinv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_insinv_UniIdColumn)
        End Function
        
        Public Sub Setcashrec_insinv_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_insinv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_PricePayedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_PricePayedColumn)
        End Function
        
        Public Sub Setcashrec_PricePayedNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_PricePayedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_PriceBaseNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_PriceBaseColumn)
        End Function
        
        Public Sub Setcashrec_PriceBaseNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_PriceBaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_pretence_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_pretence_UniIdColumn)
        End Function
        
    End Class
    
End Class
