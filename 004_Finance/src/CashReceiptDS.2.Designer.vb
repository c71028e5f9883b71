Partial Public Class CashReceiptDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istCashReceiptRow
        Inherits Global.System.Data.DataRow
        
        Public Property cashrec_Price2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_Price2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_Price2Column) = value
            End Set
        End Property
        
        Public Property cashrec_Price3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_Price3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_Price3Column) = value
            End Set
        End Property
        
        Public Property cashrec_PriceHUF1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_PriceHUF1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_PriceHUF1Column) = value
            End Set
        End Property
        
        Public Property cashrec_PriceHUF2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_PriceHUF2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_PriceHUF2Column) = value
            End Set
        End Property
        
        Public Property cashrec_PriceHUF3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_PriceHUF3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_PriceHUF3Column) = value
            End Set
        End Property
        
        Public Property cashrec_pretence_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_pretence_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_pretence_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashrec_Printed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_PrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_PrintedColumn) = value
            End Set
        End Property
        
        Public Property cashrec_Storno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_StornoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_StornoColumn) = value
            End Set
        End Property
        
        Public Property cashrec_TransNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_TransNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_TransNumberColumn) = value
            End Set
        End Property
        
        Public Property cashrec_BankAccountNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_BankAccountNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_BankAccountNumberColumn) = value
            End Set
        End Property
        
        Public Property cashrec_TokenNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_TokenNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_TokenNumberColumn) = value
            End Set
        End Property
        
        Public Property cashrec_TokenMemberNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_TokenMemberNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_TokenMemberNumberColumn) = value
            End Set
        End Property
        
        Public Property cashrec_Delivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_DeliveredColumn) = value
            End Set
        End Property
        
        Public Property cashrec_DeliveredDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_DeliveredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_DeliveredDateColumn) = value
            End Set
        End Property
        
        Public Property cashrec_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property cashrec_TokenCardNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_TokenCardNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_TokenCardNumberColumn) = value
            End Set
        End Property
        
        Public Property cashrec_TokenLicenseNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_TokenLicenseNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_TokenLicenseNumberColumn) = value
            End Set
        End Property
        
        Public Property cashrec_BankReceiptNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_BankReceiptNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_BankReceiptNumberColumn) = value
            End Set
        End Property
        
        Public Property cashrec_BankReceiptDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_BankReceiptDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_BankReceiptDateColumn) = value
            End Set
        End Property
        
        Public Property cashrec_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_CommentColumn) = value
            End Set
        End Property
        
        Public Property cashrec_PriceBase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_PriceBaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_PriceBaseColumn) = value
            End Set
        End Property
        
        Public Property res_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.res_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.res_NumberColumn) = value
            End Set
        End Property
        
        Public Property BankName() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.BankNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.BankNameColumn) = value
            End Set
        End Property
        
        Public Function Iscashrec_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_SysActiveColumn)
        End Function
        
        Public Sub Setcashrec_SysActiveNull()
            Me(Me.tableistCashReceipt.cashrec_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_cashreg_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_cashreg_UniIdColumn)
        End Function
        
        Public Sub Setcashrec_cashreg_UniIdNull()
            Me(Me.tableistCashReceipt.cashrec_cashreg_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_office_TechIdColumn)
        End Function
        
        Public Sub Setcashrec_office_TechIdNull()
            Me(Me.tableistCashReceipt.cashrec_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_user_TechIdColumn)
        End Function
        
        Public Sub Setcashrec_user_TechIdNull()
            Me(Me.tableistCashReceipt.cashrec_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_res_TechIdColumn)
        End Function
        
        Public Sub Setcashrec_res_TechIdNull()
            Me(Me.tableistCashReceipt.cashrec_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_inv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_inv_UniIdColumn)
        End Function
        
        Public Sub Setcashrec_inv_UniIdNull()
            Me(Me.tableistCashReceipt.cashrec_inv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_supp_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_supp_UniIdColumn)
        End Function
        
        Public Sub Setcashrec_supp_UniIdNull()
            Me(Me.tableistCashReceipt.cashrec_supp_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_insinv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_insinv_UniIdColumn)
        End Function
        
        Public Sub Setcashrec_insinv_UniIdNull()
            Me(Me.tableistCashReceipt.cashrec_insinv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_tokentype_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_tokentype_TechIdColumn)
        End Function
        
        Public Sub Setcashrec_tokentype_TechIdNull()
            Me(Me.tableistCashReceipt.cashrec_tokentype_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_NumberNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_NumberColumn)
        End Function
        
        Public Sub Setcashrec_NumberNull()
            Me(Me.tableistCashReceipt.cashrec_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_DateNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_DateColumn)
        End Function
        
        Public Sub Setcashrec_DateNull()
            Me(Me.tableistCashReceipt.cashrec_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_NameColumn)
        End Function
        
        Public Sub Setcashrec_NameNull()
            Me(Me.tableistCashReceipt.cashrec_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_curr_UniIdColumn)
        End Function
        
        Public Sub Setcashrec_curr_UniIdNull()
            Me(Me.tableistCashReceipt.cashrec_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_PriceSumNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_PriceSumColumn)
        End Function
        
        Public Sub Setcashrec_PriceSumNull()
            Me(Me.tableistCashReceipt.cashrec_PriceSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_PricePayedNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_PricePayedColumn)
        End Function
        
        Public Sub Setcashrec_PricePayedNull()
            Me(Me.tableistCashReceipt.cashrec_PricePayedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_PriceSumHUFNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_PriceSumHUFColumn)
        End Function
        
        Public Sub Setcashrec_PriceSumHUFNull()
            Me(Me.tableistCashReceipt.cashrec_PriceSumHUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_Item1Null() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_Item1Column)
        End Function
        
        Public Sub Setcashrec_Item1Null()
            Me(Me.tableistCashReceipt.cashrec_Item1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_Item2Null() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_Item2Column)
        End Function
        
        Public Sub Setcashrec_Item2Null()
            Me(Me.tableistCashReceipt.cashrec_Item2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_Item3Null() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_Item3Column)
        End Function
        
        Public Sub Setcashrec_Item3Null()
            Me(Me.tableistCashReceipt.cashrec_Item3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_Price1Null() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_Price1Column)
        End Function
        
        Public Sub Setcashrec_Price1Null()
            Me(Me.tableistCashReceipt.cashrec_Price1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_Price2Null() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_Price2Column)
        End Function
        
        Public Sub Setcashrec_Price2Null()
            Me(Me.tableistCashReceipt.cashrec_Price2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_Price3Null() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_Price3Column)
        End Function
        
        Public Sub Setcashrec_Price3Null()
            Me(Me.tableistCashReceipt.cashrec_Price3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_PriceHUF1Null() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_PriceHUF1Column)
        End Function
        
        Public Sub Setcashrec_PriceHUF1Null()
            Me(Me.tableistCashReceipt.cashrec_PriceHUF1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_PriceHUF2Null() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_PriceHUF2Column)
        End Function
        
        Public Sub Setcashrec_PriceHUF2Null()
            Me(Me.tableistCashReceipt.cashrec_PriceHUF2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_PriceHUF3Null() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_PriceHUF3Column)
        End Function
        
        Public Sub Setcashrec_PriceHUF3Null()
            Me(Me.tableistCashReceipt.cashrec_PriceHUF3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_pretence_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_pretence_UniIdColumn)
        End Function
        
        Public Sub Setcashrec_pretence_UniIdNull()
            Me(Me.tableistCashReceipt.cashrec_pretence_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_PrintedNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_PrintedColumn)
        End Function
        
        Public Sub Setcashrec_PrintedNull()
            Me(Me.tableistCashReceipt.cashrec_PrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_StornoNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_StornoColumn)
        End Function
        
        Public Sub Setcashrec_StornoNull()
            Me(Me.tableistCashReceipt.cashrec_StornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_TransNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_TransNumberColumn)
        End Function
        
        Public Sub Setcashrec_TransNumberNull()
            Me(Me.tableistCashReceipt.cashrec_TransNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_BankAccountNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_BankAccountNumberColumn)
        End Function
        
        Public Sub Setcashrec_BankAccountNumberNull()
            Me(Me.tableistCashReceipt.cashrec_BankAccountNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_TokenNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_TokenNumberColumn)
        End Function
        
        Public Sub Setcashrec_TokenNumberNull()
            Me(Me.tableistCashReceipt.cashrec_TokenNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_TokenMemberNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_TokenMemberNumberColumn)
        End Function
        
        Public Sub Setcashrec_TokenMemberNumberNull()
            Me(Me.tableistCashReceipt.cashrec_TokenMemberNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_DeliveredColumn)
        End Function
        
        Public Sub Setcashrec_DeliveredNull()
            Me(Me.tableistCashReceipt.cashrec_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_DeliveredDateNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_DeliveredDateColumn)
        End Function
        
        Public Sub Setcashrec_DeliveredDateNull()
            Me(Me.tableistCashReceipt.cashrec_DeliveredDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_PositionNumberColumn)
        End Function
        
        Public Sub Setcashrec_PositionNumberNull()
            Me(Me.tableistCashReceipt.cashrec_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_TokenCardNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_TokenCardNumberColumn)
        End Function
        
        Public Sub Setcashrec_TokenCardNumberNull()
            Me(Me.tableistCashReceipt.cashrec_TokenCardNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_TokenLicenseNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_TokenLicenseNumberColumn)
        End Function
        
        Public Sub Setcashrec_TokenLicenseNumberNull()
            Me(Me.tableistCashReceipt.cashrec_TokenLicenseNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_BankReceiptNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_BankReceiptNumberColumn)
        End Function
        
        Public Sub Setcashrec_BankReceiptNumberNull()
            Me(Me.tableistCashReceipt.cashrec_BankReceiptNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_BankReceiptDateNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_BankReceiptDateColumn)
        End Function
        
        Public Sub Setcashrec_BankReceiptDateNull()
            Me(Me.tableistCashReceipt.cashrec_BankReceiptDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_CommentNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_CommentColumn)
        End Function
        
        Public Sub Setcashrec_CommentNull()
            Me(Me.tableistCashReceipt.cashrec_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_PriceBaseNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_PriceBaseColumn)
        End Function
        
        Public Sub Setcashrec_PriceBaseNull()
            Me(Me.tableistCashReceipt.cashrec_PriceBaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.res_NumberColumn)
        End Function
        
        Public Sub Setres_NumberNull()
            Me(Me.tableistCashReceipt.res_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBankNameNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.BankNameColumn)
        End Function
        
        Public Sub SetBankNameNull()
            Me(Me.tableistCashReceipt.BankNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class istCashReceiptRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istCashReceiptRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
    End Class
    
End Class
