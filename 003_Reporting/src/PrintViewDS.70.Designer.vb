Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvReservationCashFlowRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvReservationCashFlow As isvReservationCashFlowDataTable
        
        Public Property res_catalog_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.res_catalog_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.res_catalog_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.res_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.res_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property prog_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.prog_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.prog_NameColumn) = value
            End Set
        End Property
        
        Public Property res_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.res_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.res_PriceColumn) = value
            End Set
        End Property
        
        Public Property res_Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.res_DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.res_DiscountColumn) = value
            End Set
        End Property
        
        Public Property res_ClientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.res_ClientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.res_ClientNameColumn) = value
            End Set
        End Property
        
        Public Property res_Program() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.res_ProgramColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.res_ProgramColumn) = value
            End Set
        End Property
        
        Public Property res_program_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.res_program_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.res_program_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashrec_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvReservationCashFlow.cashrec_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.cashrec_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashrec_inv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.cashrec_inv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.cashrec_inv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashrec_tokentype_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.cashrec_tokentype_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.cashrec_tokentype_TechIdColumn) = value
            End Set
        End Property
        
        Public Property cashrec_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.cashrec_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.cashrec_NumberColumn) = value
            End Set
        End Property
        
        Public Property cashrec_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.cashrec_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.cashrec_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashrec_PriceSum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.cashrec_PriceSumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.cashrec_PriceSumColumn) = value
            End Set
        End Property
        
        Public Property cashrec_cashreg_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.cashrec_cashreg_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.cashrec_cashreg_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cashreg_InOut() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.cashreg_InOutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.cashreg_InOutColumn) = value
            End Set
        End Property
        
        Public Property cashrec_supp_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.cashrec_supp_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.cashrec_supp_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvReservationCashFlow.inv_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.inv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_invtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.inv_invtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.inv_invtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.inv_paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.inv_paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.inv_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.inv_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_inv_UniId_Advance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.inv_inv_UniId_AdvanceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.inv_inv_UniId_AdvanceColumn) = value
            End Set
        End Property
        
        Public Property inv_inv_UniId_Correction() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.inv_inv_UniId_CorrectionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.inv_inv_UniId_CorrectionColumn) = value
            End Set
        End Property
        
        Public Property inv_inv_UniId_Storno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.inv_inv_UniId_StornoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.inv_inv_UniId_StornoColumn) = value
            End Set
        End Property
        
        Public Property inv_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.inv_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.inv_MakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property inv_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.inv_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.inv_PriceColumn) = value
            End Set
        End Property
        
        Public Property inv_PriceHUF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.inv_PriceHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.inv_PriceHUFColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameHun() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.paymode_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.paymode_NameHunColumn) = value
            End Set
        End Property
        
        Public Property curr_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.curr_NameColumn) = value
            End Set
        End Property
        
        Public Property ErtekesitoKod() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationCashFlow.ErtekesitoKodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationCashFlow.ErtekesitoKodColumn) = value
            End Set
        End Property
        
        Public Function Isres_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.res_TechIdColumn)
        End Function
        
        Public Sub Setres_TechIdNull()
            Me(Me.tableisvReservationCashFlow.res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.res_NumberColumn)
        End Function
        
        Public Sub Setres_NumberNull()
            Me(Me.tableisvReservationCashFlow.res_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.res_DateFromColumn)
        End Function
        
        Public Sub Setres_DateFromNull()
            Me(Me.tableisvReservationCashFlow.res_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateToNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.res_DateToColumn)
        End Function
        
        Public Sub Setres_DateToNull()
            Me(Me.tableisvReservationCashFlow.res_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.res_PositionNumberColumn)
        End Function
        
        Public Sub Setres_PositionNumberNull()
            Me(Me.tableisvReservationCashFlow.res_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.res_client_TechIdColumn)
        End Function
        
        Public Sub Setres_client_TechIdNull()
            Me(Me.tableisvReservationCashFlow.res_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.client_NameColumn)
        End Function
        
        Public Sub Setclient_NameNull()
            Me(Me.tableisvReservationCashFlow.client_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.office_NameColumn)
        End Function
        
        Public Sub Setoffice_NameNull()
            Me(Me.tableisvReservationCashFlow.office_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscatalog_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.catalog_NameColumn)
        End Function
        
        Public Sub Setcatalog_NameNull()
            Me(Me.tableisvReservationCashFlow.catalog_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_catalog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.res_catalog_UniIdColumn)
        End Function
        
        Public Sub Setres_catalog_UniIdNull()
            Me(Me.tableisvReservationCashFlow.res_catalog_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.res_office_TechIdColumn)
        End Function
        
        Public Sub Setres_office_TechIdNull()
            Me(Me.tableisvReservationCashFlow.res_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.prog_NameColumn)
        End Function
        
        Public Sub Setprog_NameNull()
            Me(Me.tableisvReservationCashFlow.prog_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.res_PriceColumn)
        End Function
        
        Public Sub Setres_PriceNull()
            Me(Me.tableisvReservationCashFlow.res_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.res_DiscountColumn)
        End Function
        
        Public Sub Setres_DiscountNull()
            Me(Me.tableisvReservationCashFlow.res_DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.res_ClientNameColumn)
        End Function
        
        Public Sub Setres_ClientNameNull()
            Me(Me.tableisvReservationCashFlow.res_ClientNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ProgramNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.res_ProgramColumn)
        End Function
        
        Public Sub Setres_ProgramNull()
            Me(Me.tableisvReservationCashFlow.res_ProgramColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_program_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.res_program_UniIdColumn)
        End Function
        
        Public Sub Setres_program_UniIdNull()
            Me(Me.tableisvReservationCashFlow.res_program_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_inv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.cashrec_inv_UniIdColumn)
        End Function
        
        Public Sub Setcashrec_inv_UniIdNull()
            Me(Me.tableisvReservationCashFlow.cashrec_inv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_tokentype_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.cashrec_tokentype_TechIdColumn)
        End Function
        
        Public Sub Setcashrec_tokentype_TechIdNull()
            Me(Me.tableisvReservationCashFlow.cashrec_tokentype_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.cashrec_NumberColumn)
        End Function
        
        Public Sub Setcashrec_NumberNull()
            Me(Me.tableisvReservationCashFlow.cashrec_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.cashrec_curr_UniIdColumn)
        End Function
        
        Public Sub Setcashrec_curr_UniIdNull()
            Me(Me.tableisvReservationCashFlow.cashrec_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_PriceSumNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.cashrec_PriceSumColumn)
        End Function
        
        Public Sub Setcashrec_PriceSumNull()
            Me(Me.tableisvReservationCashFlow.cashrec_PriceSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_cashreg_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.cashrec_cashreg_UniIdColumn)
        End Function
        
        Public Sub Setcashrec_cashreg_UniIdNull()
            Me(Me.tableisvReservationCashFlow.cashrec_cashreg_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_InOutNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.cashreg_InOutColumn)
        End Function
        
        Public Sub Setcashreg_InOutNull()
            Me(Me.tableisvReservationCashFlow.cashreg_InOutColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_supp_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.cashrec_supp_UniIdColumn)
        End Function
        
        Public Sub Setcashrec_supp_UniIdNull()
            Me(Me.tableisvReservationCashFlow.cashrec_supp_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_invtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.inv_invtype_UniIdColumn)
        End Function
        
        Public Sub Setinv_invtype_UniIdNull()
            Me(Me.tableisvReservationCashFlow.inv_invtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.inv_paymode_UniIdColumn)
        End Function
        
        Public Sub Setinv_paymode_UniIdNull()
            Me(Me.tableisvReservationCashFlow.inv_paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.inv_curr_UniIdColumn)
        End Function
        
        Public Sub Setinv_curr_UniIdNull()
            Me(Me.tableisvReservationCashFlow.inv_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_inv_UniId_AdvanceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.inv_inv_UniId_AdvanceColumn)
        End Function
        
        Public Sub Setinv_inv_UniId_AdvanceNull()
            Me(Me.tableisvReservationCashFlow.inv_inv_UniId_AdvanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_inv_UniId_CorrectionNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.inv_inv_UniId_CorrectionColumn)
        End Function
        
        Public Sub Setinv_inv_UniId_CorrectionNull()
            Me(Me.tableisvReservationCashFlow.inv_inv_UniId_CorrectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_inv_UniId_StornoNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.inv_inv_UniId_StornoColumn)
        End Function
        
        Public Sub Setinv_inv_UniId_StornoNull()
            Me(Me.tableisvReservationCashFlow.inv_inv_UniId_StornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.inv_MakeOutDateColumn)
        End Function
        
        Public Sub Setinv_MakeOutDateNull()
            Me(Me.tableisvReservationCashFlow.inv_MakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.inv_PriceColumn)
        End Function
        
        Public Sub Setinv_PriceNull()
            Me(Me.tableisvReservationCashFlow.inv_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationCashFlow.inv_PriceHUFColumn)
        End Function
    End Class
    
End Class
