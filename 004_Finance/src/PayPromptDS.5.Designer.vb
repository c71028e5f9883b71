Option Strict Off
Option Explicit On

Partial Public Class PayPromptDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvInvoiceReportRow
        Inherits Global.System.Data.DataRow
        
        Public Property res_ClientCountry_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.res_ClientCountry_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.res_ClientCountry_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_ClientPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.res_ClientPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.res_ClientPhoneColumn) = value
            End Set
        End Property
        
        Public Property res_ClientMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.res_ClientMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.res_ClientMobileColumn) = value
            End Set
        End Property
        
        Public Property res_ClientFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.res_ClientFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.res_ClientFaxColumn) = value
            End Set
        End Property
        
        Public Property res_ClientMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.res_ClientMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.res_ClientMailColumn) = value
            End Set
        End Property
        
        Public Property res_Accomodation() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.res_AccomodationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.res_AccomodationColumn) = value
            End Set
        End Property
        
        Public Property res_Program() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.res_ProgramColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.res_ProgramColumn) = value
            End Set
        End Property
        
        Public Property OsszBe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.OsszBeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.OsszBeColumn) = value
            End Set
        End Property
        
        Public Property OsszKi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.OsszKiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.OsszKiColumn) = value
            End Set
        End Property
        
        Public Property Fizetve() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.FizetveColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.FizetveColumn) = value
            End Set
        End Property
        
        Public Property center_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.center_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.center_NameColumn) = value
            End Set
        End Property
        
        Public Property office_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.office_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.office_NameColumn) = value
            End Set
        End Property
        
        Public Property office_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.office_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.office_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property office_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.office_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.office_CityColumn) = value
            End Set
        End Property
        
        Public Property office_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.office_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.office_AddressColumn) = value
            End Set
        End Property
        
        Public Property office_Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.office_PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.office_PhoneColumn) = value
            End Set
        End Property
        
        Public Property office_EMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.office_EMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.office_EMailColumn) = value
            End Set
        End Property
        
        Public Property office_Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.office_FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.office_FaxColumn) = value
            End Set
        End Property
        
        Public Property bankacc_BankName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.bankacc_BankNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.bankacc_BankNameColumn) = value
            End Set
        End Property
        
        Public Property bankacc_AccountNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.bankacc_AccountNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.bankacc_AccountNumberColumn) = value
            End Set
        End Property
        
        Public Property inv_Country() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.inv_CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.inv_CountryColumn) = value
            End Set
        End Property
        
        Public Property center_CompanyLogo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.center_CompanyLogoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.center_CompanyLogoColumn) = value
            End Set
        End Property
        
        Public Function Isinv_invtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_invtype_UniIdColumn)
        End Function
        
        Public Sub Setinv_invtype_UniIdNull()
            Me(Me.tableisvInvoiceReport.inv_invtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_paymode_UniIdColumn)
        End Function
        
        Public Sub Setinv_paymode_UniIdNull()
            Me(Me.tableisvInvoiceReport.inv_paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_curr_UniIdColumn)
        End Function
        
        Public Sub Setinv_curr_UniIdNull()
            Me(Me.tableisvInvoiceReport.inv_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_office_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_office_UniIdColumn)
        End Function
        
        Public Sub Setinv_office_UniIdNull()
            Me(Me.tableisvInvoiceReport.inv_office_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_center_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_center_UniIdColumn)
        End Function
        
        Public Sub Setinv_center_UniIdNull()
            Me(Me.tableisvInvoiceReport.inv_center_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_user_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_user_UniIdColumn)
        End Function
        
        Public Sub Setinv_user_UniIdNull()
            Me(Me.tableisvInvoiceReport.inv_user_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_client_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_client_UniIdColumn)
        End Function
        
        Public Sub Setinv_client_UniIdNull()
            Me(Me.tableisvInvoiceReport.inv_client_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_res_TechIdColumn)
        End Function
        
        Public Sub Setinv_res_TechIdNull()
            Me(Me.tableisvInvoiceReport.inv_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_inv_UniId_StornoNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_inv_UniId_StornoColumn)
        End Function
        
        Public Sub Setinv_inv_UniId_StornoNull()
            Me(Me.tableisvInvoiceReport.inv_inv_UniId_StornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_inv_UniId_CorrectionNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_inv_UniId_CorrectionColumn)
        End Function
        
        Public Sub Setinv_inv_UniId_CorrectionNull()
            Me(Me.tableisvInvoiceReport.inv_inv_UniId_CorrectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_country_UniIdColumn)
        End Function
        
        Public Sub Setinv_country_UniIdNull()
            Me(Me.tableisvInvoiceReport.inv_country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_NumberColumn)
        End Function
        
        Public Sub Setinv_NumberNull()
            Me(Me.tableisvInvoiceReport.inv_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_NameColumn)
        End Function
        
        Public Sub Setinv_NameNull()
            Me(Me.tableisvInvoiceReport.inv_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_PostCodeColumn)
        End Function
        
        Public Sub Setinv_PostCodeNull()
            Me(Me.tableisvInvoiceReport.inv_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_CityColumn)
        End Function
        
        Public Sub Setinv_CityNull()
            Me(Me.tableisvInvoiceReport.inv_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_AddressColumn)
        End Function
        
        Public Sub Setinv_AddressNull()
            Me(Me.tableisvInvoiceReport.inv_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_MakeOutDateColumn)
        End Function
        
        Public Sub Setinv_MakeOutDateNull()
            Me(Me.tableisvInvoiceReport.inv_MakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_FulFilmentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_FulFilmentDateColumn)
        End Function
        
        Public Sub Setinv_FulFilmentDateNull()
            Me(Me.tableisvInvoiceReport.inv_FulFilmentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_DeadlineDateColumn)
        End Function
        
        Public Sub Setinv_DeadlineDateNull()
            Me(Me.tableisvInvoiceReport.inv_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_PaymentDateColumn)
        End Function
        
        Public Sub Setinv_PaymentDateNull()
            Me(Me.tableisvInvoiceReport.inv_PaymentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_TripDateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_TripDateFromColumn)
        End Function
        
        Public Sub Setinv_TripDateFromNull()
            Me(Me.tableisvInvoiceReport.inv_TripDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_TripDateToNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_TripDateToColumn)
        End Function
        
        Public Sub Setinv_TripDateToNull()
            Me(Me.tableisvInvoiceReport.inv_TripDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_PriceColumn)
        End Function
        
        Public Sub Setinv_PriceNull()
            Me(Me.tableisvInvoiceReport.inv_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_PriceHUFColumn)
        End Function
        
        Public Sub Setinv_PriceHUFNull()
            Me(Me.tableisvInvoiceReport.inv_PriceHUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CurrRateFulFillNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_CurrRateFulFillColumn)
        End Function
        
        Public Sub Setinv_CurrRateFulFillNull()
            Me(Me.tableisvInvoiceReport.inv_CurrRateFulFillColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CurrRatePaymentNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_CurrRatePaymentColumn)
        End Function
        
        Public Sub Setinv_CurrRatePaymentNull()
            Me(Me.tableisvInvoiceReport.inv_CurrRatePaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CommentHeaderNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_CommentHeaderColumn)
        End Function
        
        Public Sub Setinv_CommentHeaderNull()
            Me(Me.tableisvInvoiceReport.inv_CommentHeaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CommentFooterNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_CommentFooterColumn)
        End Function
        
        Public Sub Setinv_CommentFooterNull()
            Me(Me.tableisvInvoiceReport.inv_CommentFooterColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_PrintedColumn)
        End Function
        
        Public Sub Setinv_PrintedNull()
            Me(Me.tableisvInvoiceReport.inv_PrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PrintCountNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_PrintCountColumn)
        End Function
        
        Public Sub Setinv_PrintCountNull()
            Me(Me.tableisvInvoiceReport.inv_PrintCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PackageNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_PackageColumn)
        End Function
        
        Public Sub Setinv_PackageNull()
            Me(Me.tableisvInvoiceReport.inv_PackageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_StornoDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_StornoDateColumn)
        End Function
        
        Public Sub Setinv_StornoDateNull()
            Me(Me.tableisvInvoiceReport.inv_StornoDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_DeliveredColumn)
        End Function
        
        Public Sub Setinv_DeliveredNull()
            Me(Me.tableisvInvoiceReport.inv_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_DeliveredDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_DeliveredDateColumn)
        End Function
        
        Public Sub Setinv_DeliveredDateNull()
            Me(Me.tableisvInvoiceReport.inv_DeliveredDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ContractPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_ContractPriceColumn)
        End Function
        
        Public Sub Setinv_ContractPriceNull()
            Me(Me.tableisvInvoiceReport.inv_ContractPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_PositionNumberColumn)
        End Function
        
        Public Sub Setinv_PositionNumberNull()
            Me(Me.tableisvInvoiceReport.inv_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_GeneratedNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_GeneratedColumn)
        End Function
        
        Public Sub Setinv_GeneratedNull()
            Me(Me.tableisvInvoiceReport.inv_GeneratedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ReportFileNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_ReportFileColumn)
        End Function
        
        Public Sub Setinv_ReportFileNull()
            Me(Me.tableisvInvoiceReport.inv_ReportFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PremiumNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_PremiumColumn)
        End Function
        
        Public Sub Setinv_PremiumNull()
            Me(Me.tableisvInvoiceReport.inv_PremiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_lang_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_lang_UniIdColumn)
        End Function
        
        Public Sub Setinv_lang_UniIdNull()
            Me(Me.tableisvInvoiceReport.inv_lang_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_client_UniId_AgentNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_client_UniId_AgentColumn)
        End Function
        
        Public Sub Setinv_client_UniId_AgentNull()
            Me(Me.tableisvInvoiceReport.inv_client_UniId_AgentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_VATClosedNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_VATClosedColumn)
        End Function
        
        Public Sub Setinv_VATClosedNull()
            Me(Me.tableisvInvoiceReport.inv_VATClosedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_VATDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_VATDateColumn)
        End Function
        
        Public Sub Setinv_VATDateNull()
            Me(Me.tableisvInvoiceReport.inv_VATDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ReservationNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_ReservationNumberColumn)
        End Function
        
        Public Sub Setinv_ReservationNumberNull()
            Me(Me.tableisvInvoiceReport.inv_ReservationNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PremiumInvoiceReceivedNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_PremiumInvoiceReceivedColumn)
        End Function
        
        Public Sub Setinv_PremiumInvoiceReceivedNull()
            Me(Me.tableisvInvoiceReport.inv_PremiumInvoiceReceivedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ReportNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.inv_ReportColumn)
        End Function
        
        Public Sub Setinv_ReportNull()
            Me(Me.tableisvInvoiceReport.inv_ReportColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSzamlaszamNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.SzamlaszamColumn)
        End Function
        
        Public Sub SetSzamlaszamNull()
            Me(Me.tableisvInvoiceReport.SzamlaszamColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPartnerNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceReport.PartnerColumn)
        End Function
        
    End Class
    
End Class
