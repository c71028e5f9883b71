Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvCashReceiptRow
        Inherits Global.System.Data.DataRow
        
        Public Property res_ClientMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.res_ClientMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.res_ClientMobileColumn) = value
            End Set
        End Property
        
        Public Property res_ClientFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.res_ClientFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.res_ClientFaxColumn) = value
            End Set
        End Property
        
        Public Property res_ClientMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.res_ClientMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.res_ClientMailColumn) = value
            End Set
        End Property
        
        Public Property res_Program() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.res_ProgramColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.res_ProgramColumn) = value
            End Set
        End Property
        
        Public Property res_ConfirmationPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.res_ConfirmationPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.res_ConfirmationPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_SubNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.res_SubNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.res_SubNumberColumn) = value
            End Set
        End Property
        
        Public Property res_admin_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.res_admin_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.res_admin_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_orgstatus_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.res_orgstatus_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.res_orgstatus_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_Several() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.res_SeveralColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.res_SeveralColumn) = value
            End Set
        End Property
        
        Public Property res_Accomodation() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.res_AccomodationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.res_AccomodationColumn) = value
            End Set
        End Property
        
        Public Property res_ResellerAgent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.res_ResellerAgentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.res_ResellerAgentColumn) = value
            End Set
        End Property
        
        Public Property res_ResellerConsignee() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.res_ResellerConsigneeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.res_ResellerConsigneeColumn) = value
            End Set
        End Property
        
        Public Property res_media_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.res_media_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.res_media_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_StornoInsurance() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.res_StornoInsuranceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.res_StornoInsuranceColumn) = value
            End Set
        End Property
        
        Public Property res_OnlyTransport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.res_OnlyTransportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.res_OnlyTransportColumn) = value
            End Set
        End Property
        
        Public Property res_StornoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.res_StornoDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.res_StornoDateColumn) = value
            End Set
        End Property
        
        Public Property inv_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.inv_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.inv_NumberColumn) = value
            End Set
        End Property
        
        Public Property supp_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.supp_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.supp_NumberColumn) = value
            End Set
        End Property
        
        Public Property insinv_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.insinv_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.insinv_NumberColumn) = value
            End Set
        End Property
        
        Public Property beveteliKiadasi() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.beveteliKiadasiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.beveteliKiadasiColumn) = value
            End Set
        End Property
        
        Public Property BankName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.BankNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.BankNameColumn) = value
            End Set
        End Property
        
        Public Function IsBevetelVagyKiadasNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.BevetelVagyKiadasColumn)
        End Function
        
        Public Sub SetBevetelVagyKiadasNull()
            Me(Me.tableisvCashReceipt.BevetelVagyKiadasColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBizonylatSzamNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.BizonylatSzamColumn)
        End Function
        
        Public Sub SetBizonylatSzamNull()
            Me(Me.tableisvCashReceipt.BizonylatSzamColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashreg_SysActiveColumn)
        End Function
        
        Public Sub Setcashreg_SysActiveNull()
            Me(Me.tableisvCashReceipt.cashreg_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_center_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashreg_center_TechIdColumn)
        End Function
        
        Public Sub Setcashreg_center_TechIdNull()
            Me(Me.tableisvCashReceipt.cashreg_center_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashreg_office_TechIdColumn)
        End Function
        
        Public Sub Setcashreg_office_TechIdNull()
            Me(Me.tableisvCashReceipt.cashreg_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashreg_user_TechIdColumn)
        End Function
        
        Public Sub Setcashreg_user_TechIdNull()
            Me(Me.tableisvCashReceipt.cashreg_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashreg_curr_UniIdColumn)
        End Function
        
        Public Sub Setcashreg_curr_UniIdNull()
            Me(Me.tableisvCashReceipt.cashreg_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_cashregtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashreg_cashregtype_UniIdColumn)
        End Function
        
        Public Sub Setcashreg_cashregtype_UniIdNull()
            Me(Me.tableisvCashReceipt.cashreg_cashregtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashreg_NameColumn)
        End Function
        
        Public Sub Setcashreg_NameNull()
            Me(Me.tableisvCashReceipt.cashreg_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_InOutNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashreg_InOutColumn)
        End Function
        
        Public Sub Setcashreg_InOutNull()
            Me(Me.tableisvCashReceipt.cashreg_InOutColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_PrefixNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashreg_PrefixColumn)
        End Function
        
        Public Sub Setcashreg_PrefixNull()
            Me(Me.tableisvCashReceipt.cashreg_PrefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_BookKeepingNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashreg_BookKeepingColumn)
        End Function
        
        Public Sub Setcashreg_BookKeepingNull()
            Me(Me.tableisvCashReceipt.cashreg_BookKeepingColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_TNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashreg_TColumn)
        End Function
        
        Public Sub Setcashreg_TNull()
            Me(Me.tableisvCashReceipt.cashreg_TColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_KNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashreg_KColumn)
        End Function
        
        Public Sub Setcashreg_KNull()
            Me(Me.tableisvCashReceipt.cashreg_KColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_Number_TNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashreg_Number_TColumn)
        End Function
        
        Public Sub Setcashreg_Number_TNull()
            Me(Me.tableisvCashReceipt.cashreg_Number_TColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_Number_KNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashreg_Number_KColumn)
        End Function
        
        Public Sub Setcashreg_Number_KNull()
            Me(Me.tableisvCashReceipt.cashreg_Number_KColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_bankacc_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashreg_bankacc_UniIdColumn)
        End Function
        
        Public Sub Setcashreg_bankacc_UniIdNull()
            Me(Me.tableisvCashReceipt.cashreg_bankacc_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_in_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashreg_in_UniIdColumn)
        End Function
        
        Public Sub Setcashreg_in_UniIdNull()
            Me(Me.tableisvCashReceipt.cashreg_in_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_RegisterBookNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashreg_RegisterBookColumn)
        End Function
        
        Public Sub Setcashreg_RegisterBookNull()
            Me(Me.tableisvCashReceipt.cashreg_RegisterBookColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_ReadOnlyNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashreg_ReadOnlyColumn)
        End Function
        
        Public Sub Setcashreg_ReadOnlyNull()
            Me(Me.tableisvCashReceipt.cashreg_ReadOnlyColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_NumberBeginNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.cashreg_NumberBeginColumn)
        End Function
        
        Public Sub Setcashreg_NumberBeginNull()
            Me(Me.tableisvCashReceipt.cashreg_NumberBeginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbankacc_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.bankacc_UniIdColumn)
        End Function
        
        Public Sub Setbankacc_UniIdNull()
            Me(Me.tableisvCashReceipt.bankacc_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbankacc_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.bankacc_TechIdColumn)
        End Function
        
        Public Sub Setbankacc_TechIdNull()
            Me(Me.tableisvCashReceipt.bankacc_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbankacc_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.bankacc_SysActiveColumn)
        End Function
        
        Public Sub Setbankacc_SysActiveNull()
            Me(Me.tableisvCashReceipt.bankacc_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbankacc_AccountNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.bankacc_AccountNumberColumn)
        End Function
        
        Public Sub Setbankacc_AccountNumberNull()
            Me(Me.tableisvCashReceipt.bankacc_AccountNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbankacc_EUAccountNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.bankacc_EUAccountNumberColumn)
        End Function
        
        Public Sub Setbankacc_EUAccountNumberNull()
            Me(Me.tableisvCashReceipt.bankacc_EUAccountNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbankacc_BankNameNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.bankacc_BankNameColumn)
        End Function
        
        Public Sub Setbankacc_BankNameNull()
            Me(Me.tableisvCashReceipt.bankacc_BankNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbankacc_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.bankacc_curr_UniIdColumn)
        End Function
        
        Public Sub Setbankacc_curr_UniIdNull()
            Me(Me.tableisvCashReceipt.bankacc_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbankacc_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.bankacc_DateFromColumn)
        End Function
        
        Public Sub Setbankacc_DateFromNull()
            Me(Me.tableisvCashReceipt.bankacc_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbankacc_DateToNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.bankacc_DateToColumn)
        End Function
        
        Public Sub Setbankacc_DateToNull()
            Me(Me.tableisvCashReceipt.bankacc_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbankacc_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.bankacc_user_TechIdColumn)
        End Function
        
        Public Sub Setbankacc_user_TechIdNull()
            Me(Me.tableisvCashReceipt.bankacc_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbankacc_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.bankacc_office_TechIdColumn)
        End Function
        
        Public Sub Setbankacc_office_TechIdNull()
            Me(Me.tableisvCashReceipt.bankacc_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbankacc_center_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.bankacc_center_TechIdColumn)
        End Function
        
        Public Sub Setbankacc_center_TechIdNull()
            Me(Me.tableisvCashReceipt.bankacc_center_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbankacc_SWIFTNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.bankacc_SWIFTColumn)
        End Function
        
        Public Sub Setbankacc_SWIFTNull()
            Me(Me.tableisvCashReceipt.bankacc_SWIFTColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbankacc_DefaultNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.bankacc_DefaultColumn)
        End Function
        
        Public Sub Setbankacc_DefaultNull()
            Me(Me.tableisvCashReceipt.bankacc_DefaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.curr_SysActiveColumn)
        End Function
        
        Public Sub Setcurr_SysActiveNull()
            Me(Me.tableisvCashReceipt.curr_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.curr_NameColumn)
        End Function
        
        Public Sub Setcurr_NameNull()
            Me(Me.tableisvCashReceipt.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_LongNameNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.curr_LongNameColumn)
        End Function
        
        Public Sub Setcurr_LongNameNull()
            Me(Me.tableisvCashReceipt.curr_LongNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_CentNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.curr_CentColumn)
        End Function
        
        Public Sub Setcurr_CentNull()
            Me(Me.tableisvCashReceipt.curr_CentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_TechIdColumn)
        End Function
        
        Public Sub Setuser_TechIdNull()
            Me(Me.tableisvCashReceipt.user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_SysActiveColumn)
        End Function
        
        Public Sub Setuser_SysActiveNull()
            Me(Me.tableisvCashReceipt.user_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_office_TechIdColumn)
        End Function
        
        Public Sub Setuser_office_TechIdNull()
            Me(Me.tableisvCashReceipt.user_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_changeoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_changeoffice_TechIdColumn)
        End Function
        
        Public Sub Setuser_changeoffice_TechIdNull()
            Me(Me.tableisvCashReceipt.user_changeoffice_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ChangeDateToNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_ChangeDateToColumn)
        End Function
        
        Public Sub Setuser_ChangeDateToNull()
            Me(Me.tableisvCashReceipt.user_ChangeDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ChangeDateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_ChangeDateFromColumn)
        End Function
        
        Public Sub Setuser_ChangeDateFromNull()
            Me(Me.tableisvCashReceipt.user_ChangeDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_LoginNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_LoginColumn)
        End Function
        
        Public Sub Setuser_LoginNull()
            Me(Me.tableisvCashReceipt.user_LoginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_PasswordNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_PasswordColumn)
        End Function
        
        Public Sub Setuser_PasswordNull()
            Me(Me.tableisvCashReceipt.user_PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_NameColumn)
        End Function
        
        Public Sub Setuser_NameNull()
            Me(Me.tableisvCashReceipt.user_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_NickNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_NickColumn)
        End Function
        
        Public Sub Setuser_NickNull()
            Me(Me.tableisvCashReceipt.user_NickColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvCashReceipt.user_ActiveColumn)
        End Function
        
    End Class
    
End Class
