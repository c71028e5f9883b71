Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet

    Partial Public Class isvInvoiceVATRow
        Inherits Global.System.Data.DataRow

        Public Property inv_Price() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_PriceColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableisvInvoiceVAT.inv_PriceColumn) = Value
            End Set
        End Property

        Public Property inv_PriceHUF() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_PriceHUFColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableisvInvoiceVAT.inv_PriceHUFColumn) = Value
            End Set
        End Property

        Public Property inv_CurrRateFulFill() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_CurrRateFulFillColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableisvInvoiceVAT.inv_CurrRateFulFillColumn) = Value
            End Set
        End Property

        Public Property inv_CurrRatePayment() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_CurrRatePaymentColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableisvInvoiceVAT.inv_CurrRatePaymentColumn) = Value
            End Set
        End Property

        Public Property inv_CommentHeader() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_CommentHeaderColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoiceVAT.inv_CommentHeaderColumn) = Value
            End Set
        End Property

        Public Property inv_CommentFooter() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_CommentFooterColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoiceVAT.inv_CommentFooterColumn) = Value
            End Set
        End Property

        Public Property inv_Printed() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_PrintedColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableisvInvoiceVAT.inv_PrintedColumn) = Value
            End Set
        End Property

        Public Property inv_PrintCount() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_PrintCountColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvInvoiceVAT.inv_PrintCountColumn) = Value
            End Set
        End Property

        Public Property inv_Package() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_PackageColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableisvInvoiceVAT.inv_PackageColumn) = Value
            End Set
        End Property

        Public Property inv_StornoDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_StornoDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableisvInvoiceVAT.inv_StornoDateColumn) = Value
            End Set
        End Property

        Public Property inv_Delivered() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_DeliveredColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableisvInvoiceVAT.inv_DeliveredColumn) = Value
            End Set
        End Property

        Public Property inv_DeliveredDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_DeliveredDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableisvInvoiceVAT.inv_DeliveredDateColumn) = Value
            End Set
        End Property

        Public Property inv_ContractPrice() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_ContractPriceColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableisvInvoiceVAT.inv_ContractPriceColumn) = Value
            End Set
        End Property

        Public Property inv_PositionNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_PositionNumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoiceVAT.inv_PositionNumberColumn) = Value
            End Set
        End Property

        Public Property inv_Generated() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_GeneratedColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableisvInvoiceVAT.inv_GeneratedColumn) = Value
            End Set
        End Property

        Public Property inv_ReportFile() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_ReportFileColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoiceVAT.inv_ReportFileColumn) = Value
            End Set
        End Property

        Public Property inv_Premium() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_PremiumColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableisvInvoiceVAT.inv_PremiumColumn) = Value
            End Set
        End Property

        Public Property inv_lang_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_lang_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvInvoiceVAT.inv_lang_UniIdColumn) = Value
            End Set
        End Property

        Public Property inv_client_UniId_Agent() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_client_UniId_AgentColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvInvoiceVAT.inv_client_UniId_AgentColumn) = Value
            End Set
        End Property

        Public Property inv_VATClosed() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_VATClosedColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableisvInvoiceVAT.inv_VATClosedColumn) = Value
            End Set
        End Property

        Public Property inv_VATDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_VATDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableisvInvoiceVAT.inv_VATDateColumn) = Value
            End Set
        End Property

        Public Property inv_ReservationNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_ReservationNumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoiceVAT.inv_ReservationNumberColumn) = Value
            End Set
        End Property

        Public Property inv_PremiumInvoiceReceived() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_PremiumInvoiceReceivedColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableisvInvoiceVAT.inv_PremiumInvoiceReceivedColumn) = Value
            End Set
        End Property

        Public Property inv_Report() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.inv_ReportColumn), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Byte())
                Me(Me.tableisvInvoiceVAT.inv_ReportColumn) = Value
            End Set
        End Property

        Public Property invvat_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvInvoiceVAT.invvat_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvInvoiceVAT.invvat_UniIdColumn) = Value
            End Set
        End Property

        Public Property invvat_inv_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.invvat_inv_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvInvoiceVAT.invvat_inv_UniIdColumn) = Value
            End Set
        End Property

        Public Property invvat_vat_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.invvat_vat_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvInvoiceVAT.invvat_vat_UniIdColumn) = Value
            End Set
        End Property

        Public Property invvat_NetPrice() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.invvat_NetPriceColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableisvInvoiceVAT.invvat_NetPriceColumn) = Value
            End Set
        End Property

        Public Property invvat_VATPrice() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.invvat_VATPriceColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableisvInvoiceVAT.invvat_VATPriceColumn) = Value
            End Set
        End Property

        Public Property vat_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvInvoiceVAT.vat_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvInvoiceVAT.vat_UniIdColumn) = Value
            End Set
        End Property

        Public Property vat_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.vat_TechIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvInvoiceVAT.vat_TechIdColumn) = Value
            End Set
        End Property

        Public Property vat_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.vat_SysActiveColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableisvInvoiceVAT.vat_SysActiveColumn) = Value
            End Set
        End Property

        Public Property vat_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.vat_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoiceVAT.vat_NameColumn) = Value
            End Set
        End Property

        Public Property vat_Multiply() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.vat_MultiplyColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableisvInvoiceVAT.vat_MultiplyColumn) = Value
            End Set
        End Property

        Public Property curr_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvInvoiceVAT.curr_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvInvoiceVAT.curr_UniIdColumn) = Value
            End Set
        End Property

        Public Property curr_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.curr_SysActiveColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableisvInvoiceVAT.curr_SysActiveColumn) = Value
            End Set
        End Property

        Public Property curr_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.curr_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoiceVAT.curr_NameColumn) = Value
            End Set
        End Property

        Public Property curr_LongName() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.curr_LongNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoiceVAT.curr_LongNameColumn) = Value
            End Set
        End Property

        Public Property curr_Cent() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.curr_CentColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoiceVAT.curr_CentColumn) = Value
            End Set
        End Property

        Public Property Penznem() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.PenznemColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoiceVAT.PenznemColumn) = Value
            End Set
        End Property

        Public Property SzamlaAzonosito() As Integer
            Get
                Return CType(Me(Me.tableisvInvoiceVAT.SzamlaAzonositoColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvInvoiceVAT.SzamlaAzonositoColumn) = Value
            End Set
        End Property

        Public Property AFA() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoiceVAT.AFAColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoiceVAT.AFAColumn) = Value
            End Set
        End Property

        Public Function Isinv_invtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceVAT.inv_invtype_UniIdColumn)
        End Function

        Public Sub Setinv_invtype_UniIdNull()
            Me(Me.tableisvInvoiceVAT.inv_invtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceVAT.inv_paymode_UniIdColumn)
        End Function

        Public Sub Setinv_paymode_UniIdNull()
            Me(Me.tableisvInvoiceVAT.inv_paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceVAT.inv_curr_UniIdColumn)
        End Function

        Public Sub Setinv_curr_UniIdNull()
            Me(Me.tableisvInvoiceVAT.inv_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_office_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceVAT.inv_office_UniIdColumn)
        End Function

        Public Sub Setinv_office_UniIdNull()
            Me(Me.tableisvInvoiceVAT.inv_office_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_center_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceVAT.inv_center_UniIdColumn)
        End Function

        Public Sub Setinv_center_UniIdNull()
            Me(Me.tableisvInvoiceVAT.inv_center_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_user_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceVAT.inv_user_UniIdColumn)
        End Function

        Public Sub Setinv_user_UniIdNull()
            Me(Me.tableisvInvoiceVAT.inv_user_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_client_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceVAT.inv_client_UniIdColumn)
        End Function

        Public Sub Setinv_client_UniIdNull()
            Me(Me.tableisvInvoiceVAT.inv_client_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceVAT.inv_res_TechIdColumn)
        End Function

        Public Sub Setinv_res_TechIdNull()
            Me(Me.tableisvInvoiceVAT.inv_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_inv_UniId_StornoNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceVAT.inv_inv_UniId_StornoColumn)
        End Function

        Public Sub Setinv_inv_UniId_StornoNull()
            Me(Me.tableisvInvoiceVAT.inv_inv_UniId_StornoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_inv_UniId_CorrectionNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceVAT.inv_inv_UniId_CorrectionColumn)
        End Function

        Public Sub Setinv_inv_UniId_CorrectionNull()
            Me(Me.tableisvInvoiceVAT.inv_inv_UniId_CorrectionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceVAT.inv_country_UniIdColumn)
        End Function

        Public Sub Setinv_country_UniIdNull()
            Me(Me.tableisvInvoiceVAT.inv_country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceVAT.inv_NumberColumn)
        End Function

        Public Sub Setinv_NumberNull()
            Me(Me.tableisvInvoiceVAT.inv_NumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceVAT.inv_NameColumn)
        End Function

        Public Sub Setinv_NameNull()
            Me(Me.tableisvInvoiceVAT.inv_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceVAT.inv_PostCodeColumn)
        End Function

        Public Sub Setinv_PostCodeNull()
            Me(Me.tableisvInvoiceVAT.inv_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
