Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvFlightsPerPartnerRow
        Inherits Global.System.Data.DataRow
        
        Public Function Isinv_center_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_center_UniIdColumn)
        End Function
        
        Public Sub Setinv_center_UniIdNull()
            Me(Me.tableisvFlightsPerPartner.inv_center_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_user_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_user_UniIdColumn)
        End Function
        
        Public Sub Setinv_user_UniIdNull()
            Me(Me.tableisvFlightsPerPartner.inv_user_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_client_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_client_UniIdColumn)
        End Function
        
        Public Sub Setinv_client_UniIdNull()
            Me(Me.tableisvFlightsPerPartner.inv_client_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_res_TechIdColumn)
        End Function
        
        Public Sub Setinv_res_TechIdNull()
            Me(Me.tableisvFlightsPerPartner.inv_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_inv_UniId_StornoNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_inv_UniId_StornoColumn)
        End Function
        
        Public Sub Setinv_inv_UniId_StornoNull()
            Me(Me.tableisvFlightsPerPartner.inv_inv_UniId_StornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_inv_UniId_CorrectionNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_inv_UniId_CorrectionColumn)
        End Function
        
        Public Sub Setinv_inv_UniId_CorrectionNull()
            Me(Me.tableisvFlightsPerPartner.inv_inv_UniId_CorrectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_inv_UniId_AdvanceNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_inv_UniId_AdvanceColumn)
        End Function
        
        Public Sub Setinv_inv_UniId_AdvanceNull()
            Me(Me.tableisvFlightsPerPartner.inv_inv_UniId_AdvanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_country_UniIdColumn)
        End Function
        
        Public Sub Setinv_country_UniIdNull()
            Me(Me.tableisvFlightsPerPartner.inv_country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_NumberColumn)
        End Function
        
        Public Sub Setinv_NumberNull()
            Me(Me.tableisvFlightsPerPartner.inv_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_NameColumn)
        End Function
        
        Public Sub Setinv_NameNull()
            Me(Me.tableisvFlightsPerPartner.inv_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_PostCodeColumn)
        End Function
        
        Public Sub Setinv_PostCodeNull()
            Me(Me.tableisvFlightsPerPartner.inv_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_CityColumn)
        End Function
        
        Public Sub Setinv_CityNull()
            Me(Me.tableisvFlightsPerPartner.inv_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_AddressColumn)
        End Function
        
        Public Sub Setinv_AddressNull()
            Me(Me.tableisvFlightsPerPartner.inv_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_MakeOutDateColumn)
        End Function
        
        Public Sub Setinv_MakeOutDateNull()
            Me(Me.tableisvFlightsPerPartner.inv_MakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_FulFilmentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_FulFilmentDateColumn)
        End Function
        
        Public Sub Setinv_FulFilmentDateNull()
            Me(Me.tableisvFlightsPerPartner.inv_FulFilmentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_DeadlineDateColumn)
        End Function
        
        Public Sub Setinv_DeadlineDateNull()
            Me(Me.tableisvFlightsPerPartner.inv_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_PaymentDateColumn)
        End Function
        
        Public Sub Setinv_PaymentDateNull()
            Me(Me.tableisvFlightsPerPartner.inv_PaymentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_TripDateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_TripDateFromColumn)
        End Function
        
        Public Sub Setinv_TripDateFromNull()
            Me(Me.tableisvFlightsPerPartner.inv_TripDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_TripDateToNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_TripDateToColumn)
        End Function
        
        Public Sub Setinv_TripDateToNull()
            Me(Me.tableisvFlightsPerPartner.inv_TripDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_PriceColumn)
        End Function
        
        Public Sub Setinv_PriceNull()
            Me(Me.tableisvFlightsPerPartner.inv_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_PriceHUFColumn)
        End Function
        
        Public Sub Setinv_PriceHUFNull()
            Me(Me.tableisvFlightsPerPartner.inv_PriceHUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CurrRateFulFillNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_CurrRateFulFillColumn)
        End Function
        
        Public Sub Setinv_CurrRateFulFillNull()
            Me(Me.tableisvFlightsPerPartner.inv_CurrRateFulFillColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CurrRatePaymentNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_CurrRatePaymentColumn)
        End Function
        
        Public Sub Setinv_CurrRatePaymentNull()
            Me(Me.tableisvFlightsPerPartner.inv_CurrRatePaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CommentHeaderNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_CommentHeaderColumn)
        End Function
        
        Public Sub Setinv_CommentHeaderNull()
            Me(Me.tableisvFlightsPerPartner.inv_CommentHeaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CommentFooterNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_CommentFooterColumn)
        End Function
        
        Public Sub Setinv_CommentFooterNull()
            Me(Me.tableisvFlightsPerPartner.inv_CommentFooterColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_PrintedColumn)
        End Function
        
        Public Sub Setinv_PrintedNull()
            Me(Me.tableisvFlightsPerPartner.inv_PrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PrintCountNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_PrintCountColumn)
        End Function
        
        Public Sub Setinv_PrintCountNull()
            Me(Me.tableisvFlightsPerPartner.inv_PrintCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PackageNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_PackageColumn)
        End Function
        
        Public Sub Setinv_PackageNull()
            Me(Me.tableisvFlightsPerPartner.inv_PackageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_StornoDateNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_StornoDateColumn)
        End Function
        
        Public Sub Setinv_StornoDateNull()
            Me(Me.tableisvFlightsPerPartner.inv_StornoDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_DeliveredColumn)
        End Function
        
        Public Sub Setinv_DeliveredNull()
            Me(Me.tableisvFlightsPerPartner.inv_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_DeliveredDateNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_DeliveredDateColumn)
        End Function
        
        Public Sub Setinv_DeliveredDateNull()
            Me(Me.tableisvFlightsPerPartner.inv_DeliveredDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ContractPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_ContractPriceColumn)
        End Function
        
        Public Sub Setinv_ContractPriceNull()
            Me(Me.tableisvFlightsPerPartner.inv_ContractPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_PositionNumberColumn)
        End Function
        
        Public Sub Setinv_PositionNumberNull()
            Me(Me.tableisvFlightsPerPartner.inv_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_GeneratedNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_GeneratedColumn)
        End Function
        
        Public Sub Setinv_GeneratedNull()
            Me(Me.tableisvFlightsPerPartner.inv_GeneratedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ReportFileNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_ReportFileColumn)
        End Function
        
        Public Sub Setinv_ReportFileNull()
            Me(Me.tableisvFlightsPerPartner.inv_ReportFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PremiumNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_PremiumColumn)
        End Function
        
        Public Sub Setinv_PremiumNull()
            Me(Me.tableisvFlightsPerPartner.inv_PremiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_lang_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_lang_UniIdColumn)
        End Function
        
        Public Sub Setinv_lang_UniIdNull()
            Me(Me.tableisvFlightsPerPartner.inv_lang_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_client_UniId_AgentNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_client_UniId_AgentColumn)
        End Function
        
        Public Sub Setinv_client_UniId_AgentNull()
            Me(Me.tableisvFlightsPerPartner.inv_client_UniId_AgentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_VATClosedNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_VATClosedColumn)
        End Function
        
        Public Sub Setinv_VATClosedNull()
            Me(Me.tableisvFlightsPerPartner.inv_VATClosedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_VATDateNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_VATDateColumn)
        End Function
        
        Public Sub Setinv_VATDateNull()
            Me(Me.tableisvFlightsPerPartner.inv_VATDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ReservationNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_ReservationNumberColumn)
        End Function
        
        Public Sub Setinv_ReservationNumberNull()
            Me(Me.tableisvFlightsPerPartner.inv_ReservationNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PremiumInvoiceReceivedNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_PremiumInvoiceReceivedColumn)
        End Function
        
        Public Sub Setinv_PremiumInvoiceReceivedNull()
            Me(Me.tableisvFlightsPerPartner.inv_PremiumInvoiceReceivedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ReportNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_ReportColumn)
        End Function
        
        Public Sub Setinv_ReportNull()
            Me(Me.tableisvFlightsPerPartner.inv_ReportColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_tsNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_tsColumn)
        End Function
        
        Public Sub Setinv_tsNull()
            Me(Me.tableisvFlightsPerPartner.inv_tsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_AdvanceSumNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_AdvanceSumColumn)
        End Function
        
        Public Sub Setinv_AdvanceSumNull()
            Me(Me.tableisvFlightsPerPartner.inv_AdvanceSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_DiscountColumn)
        End Function
        
        Public Sub Setinv_DiscountNull()
            Me(Me.tableisvFlightsPerPartner.inv_DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ExportedNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_ExportedColumn)
        End Function
        
        Public Sub Setinv_ExportedNull()
            Me(Me.tableisvFlightsPerPartner.inv_ExportedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_bankacc_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_bankacc_UniIdColumn)
        End Function
        
        Public Sub Setinv_bankacc_UniIdNull()
            Me(Me.tableisvFlightsPerPartner.inv_bankacc_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PenaltyNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_PenaltyColumn)
        End Function
        
        Public Sub Setinv_PenaltyNull()
            Me(Me.tableisvFlightsPerPartner.inv_PenaltyColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CreditedDateNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_CreditedDateColumn)
        End Function
        
        Public Sub Setinv_CreditedDateNull()
            Me(Me.tableisvFlightsPerPartner.inv_CreditedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.curr_NameColumn)
        End Function
        
        Public Sub Setcurr_NameNull()
            Me(Me.tableisvFlightsPerPartner.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_LongNameNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.curr_LongNameColumn)
        End Function
        
        Public Sub Setcurr_LongNameNull()
            Me(Me.tableisvFlightsPerPartner.curr_LongNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.client_NameColumn)
        End Function
        
        Public Sub Setclient_NameNull()
            Me(Me.tableisvFlightsPerPartner.client_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_curr_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_curr_NameColumn)
        End Function
        
        Public Sub Setft_curr_NameNull()
            Me(Me.tableisvFlightsPerPartner.ft_curr_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTargyHoNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.TargyHoColumn)
        End Function
        
        Public Sub SetTargyHoNull()
            Me(Me.tableisvFlightsPerPartner.TargyHoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaviRepBevNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.HaviRepBevColumn)
        End Function
        
        Public Sub SetHaviRepBevNull()
            Me(Me.tableisvFlightsPerPartner.HaviRepBevColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepjegyArNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.RepjegyArColumn)
        End Function
        
        Public Sub SetRepjegyArNull()
            Me(Me.tableisvFlightsPerPartner.RepjegyArColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class isvFlightsPerPartnerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvFlightsPerPartnerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvFlightsPerPartnerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As isvFlightsPerPartnerRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
