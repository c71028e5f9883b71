Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvSupplierMediaRow
        Inherits Global.System.Data.DataRow
        
        Public Function Issupp_VerifiedNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_VerifiedColumn)
        End Function
        
        Public Sub Setsupp_VerifiedNull()
            Me(Me.tableisvSupplierMedia.supp_VerifiedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_pretence_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_pretence_UniIdColumn)
        End Function
        
        Public Sub Setsupp_pretence_UniIdNull()
            Me(Me.tableisvSupplierMedia.supp_pretence_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_DetailedNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_DetailedColumn)
        End Function
        
        Public Sub Setsupp_DetailedNull()
            Me(Me.tableisvSupplierMedia.supp_DetailedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_VAT_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_VAT_UniIdColumn)
        End Function
        
        Public Sub Setsupp_VAT_UniIdNull()
            Me(Me.tableisvSupplierMedia.supp_VAT_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_NetPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_NetPriceColumn)
        End Function
        
        Public Sub Setsupp_NetPriceNull()
            Me(Me.tableisvSupplierMedia.supp_NetPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_VATPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_VATPriceColumn)
        End Function
        
        Public Sub Setsupp_VATPriceNull()
            Me(Me.tableisvSupplierMedia.supp_VATPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PremiumPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_PremiumPriceColumn)
        End Function
        
        Public Sub Setsupp_PremiumPriceNull()
            Me(Me.tableisvSupplierMedia.supp_PremiumPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_confirmed_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_confirmed_user_TechIdColumn)
        End Function
        
        Public Sub Setsupp_confirmed_user_TechIdNull()
            Me(Me.tableisvSupplierMedia.supp_confirmed_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_ConfirmedDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.supp_ConfirmedDateColumn)
        End Function
        
        Public Sub Setsupp_ConfirmedDateNull()
            Me(Me.tableisvSupplierMedia.supp_ConfirmedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSzamlaszamNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.SzamlaszamColumn)
        End Function
        
        Public Sub SetSzamlaszamNull()
            Me(Me.tableisvSupplierMedia.SzamlaszamColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPartnerNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.PartnerColumn)
        End Function
        
        Public Sub SetPartnerNull()
            Me(Me.tableisvSupplierMedia.PartnerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSzamlaKelteNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.SzamlaKelteColumn)
        End Function
        
        Public Sub SetSzamlaKelteNull()
            Me(Me.tableisvSupplierMedia.SzamlaKelteColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTeljesitesDatumaNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.TeljesitesDatumaColumn)
        End Function
        
        Public Sub SetTeljesitesDatumaNull()
            Me(Me.tableisvSupplierMedia.TeljesitesDatumaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFoglalasszamNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.FoglalasszamColumn)
        End Function
        
        Public Sub SetFoglalasszamNull()
            Me(Me.tableisvSupplierMedia.FoglalasszamColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispaymode_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.paymode_SysActiveColumn)
        End Function
        
        Public Sub Setpaymode_SysActiveNull()
            Me(Me.tableisvSupplierMedia.paymode_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispaymode_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.paymode_NameHunColumn)
        End Function
        
        Public Sub Setpaymode_NameHunNull()
            Me(Me.tableisvSupplierMedia.paymode_NameHunColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispaymode_NameEngNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.paymode_NameEngColumn)
        End Function
        
        Public Sub Setpaymode_NameEngNull()
            Me(Me.tableisvSupplierMedia.paymode_NameEngColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispaymode_NameGerNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.paymode_NameGerColumn)
        End Function
        
        Public Sub Setpaymode_NameGerNull()
            Me(Me.tableisvSupplierMedia.paymode_NameGerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispaymode_NameFrNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.paymode_NameFrColumn)
        End Function
        
        Public Sub Setpaymode_NameFrNull()
            Me(Me.tableisvSupplierMedia.paymode_NameFrColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.curr_SysActiveColumn)
        End Function
        
        Public Sub Setcurr_SysActiveNull()
            Me(Me.tableisvSupplierMedia.curr_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.curr_NameColumn)
        End Function
        
        Public Sub Setcurr_NameNull()
            Me(Me.tableisvSupplierMedia.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_LongNameNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.curr_LongNameColumn)
        End Function
        
        Public Sub Setcurr_LongNameNull()
            Me(Me.tableisvSupplierMedia.curr_LongNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_CentNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.curr_CentColumn)
        End Function
        
        Public Sub Setcurr_CentNull()
            Me(Me.tableisvSupplierMedia.curr_CentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_UniIdColumn)
        End Function
        
        Public Sub Setres_UniIdNull()
            Me(Me.tableisvSupplierMedia.res_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_TechIdColumn)
        End Function
        
        Public Sub Setres_TechIdNull()
            Me(Me.tableisvSupplierMedia.res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_SysActiveColumn)
        End Function
        
        Public Sub Setres_SysActiveNull()
            Me(Me.tableisvSupplierMedia.res_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechId_TourOperatorNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_client_TechId_TourOperatorColumn)
        End Function
        
        Public Sub Setres_client_TechId_TourOperatorNull()
            Me(Me.tableisvSupplierMedia.res_client_TechId_TourOperatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechId_SalesNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_client_TechId_SalesColumn)
        End Function
        
        Public Sub Setres_client_TechId_SalesNull()
            Me(Me.tableisvSupplierMedia.res_client_TechId_SalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_user_TechIdColumn)
        End Function
        
        Public Sub Setres_user_TechIdNull()
            Me(Me.tableisvSupplierMedia.res_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_office_TechIdColumn)
        End Function
        
        Public Sub Setres_office_TechIdNull()
            Me(Me.tableisvSupplierMedia.res_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_curr_UniIdColumn)
        End Function
        
        Public Sub Setres_curr_UniIdNull()
            Me(Me.tableisvSupplierMedia.res_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_client_TechIdColumn)
        End Function
        
        Public Sub Setres_client_TechIdNull()
            Me(Me.tableisvSupplierMedia.res_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_resstat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_resstat_UniIdColumn)
        End Function
        
        Public Sub Setres_resstat_UniIdNull()
            Me(Me.tableisvSupplierMedia.res_resstat_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_restype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_restype_UniIdColumn)
        End Function
        
        Public Sub Setres_restype_UniIdNull()
            Me(Me.tableisvSupplierMedia.res_restype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_program_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_program_UniIdColumn)
        End Function
        
        Public Sub Setres_program_UniIdNull()
            Me(Me.tableisvSupplierMedia.res_program_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_catalog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_catalog_UniIdColumn)
        End Function
        
        Public Sub Setres_catalog_UniIdNull()
            Me(Me.tableisvSupplierMedia.res_catalog_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_transtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_transtype_UniIdColumn)
        End Function
        
        Public Sub Setres_transtype_UniIdNull()
            Me(Me.tableisvSupplierMedia.res_transtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_media_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_media_UniIdColumn)
        End Function
        
        Public Sub Setres_media_UniIdNull()
            Me(Me.tableisvSupplierMedia.res_media_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_NumberColumn)
        End Function
        
        Public Sub Setres_NumberNull()
            Me(Me.tableisvSupplierMedia.res_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberSalesNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_NumberSalesColumn)
        End Function
        
        Public Sub Setres_NumberSalesNull()
            Me(Me.tableisvSupplierMedia.res_NumberSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_PositionNumberColumn)
        End Function
        
        Public Sub Setres_PositionNumberNull()
            Me(Me.tableisvSupplierMedia.res_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_DateFromColumn)
        End Function
        
        Public Sub Setres_DateFromNull()
            Me(Me.tableisvSupplierMedia.res_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateToNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_DateToColumn)
        End Function
        
        Public Sub Setres_DateToNull()
            Me(Me.tableisvSupplierMedia.res_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_BookingDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_BookingDateColumn)
        End Function
        
        Public Sub Setres_BookingDateNull()
            Me(Me.tableisvSupplierMedia.res_BookingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ConditionalDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_ConditionalDateColumn)
        End Function
        
        Public Sub Setres_ConditionalDateNull()
            Me(Me.tableisvSupplierMedia.res_ConditionalDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_DeadlineDateColumn)
        End Function
        
        Public Sub Setres_DeadlineDateNull()
            Me(Me.tableisvSupplierMedia.res_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_AdultNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_AdultColumn)
        End Function
        
        Public Sub Setres_AdultNull()
            Me(Me.tableisvSupplierMedia.res_AdultColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ChildNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_ChildColumn)
        End Function
        
        Public Sub Setres_ChildNull()
            Me(Me.tableisvSupplierMedia.res_ChildColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_InfantNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_InfantColumn)
        End Function
        
        Public Sub Setres_InfantNull()
            Me(Me.tableisvSupplierMedia.res_InfantColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_CommentColumn)
        End Function
        
        Public Sub Setres_CommentNull()
            Me(Me.tableisvSupplierMedia.res_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_PriceColumn)
        End Function
        
        Public Sub Setres_PriceNull()
            Me(Me.tableisvSupplierMedia.res_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_MarginNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_MarginColumn)
        End Function
        
        Public Sub Setres_MarginNull()
            Me(Me.tableisvSupplierMedia.res_MarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_BrokerageNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_BrokerageColumn)
        End Function
        
        Public Sub Setres_BrokerageNull()
            Me(Me.tableisvSupplierMedia.res_BrokerageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_DiscountColumn)
        End Function
        
        Public Sub Setres_DiscountNull()
            Me(Me.tableisvSupplierMedia.res_DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ContractPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_ContractPrintedColumn)
        End Function
        
        Public Sub Setres_ContractPrintedNull()
            Me(Me.tableisvSupplierMedia.res_ContractPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_VoucherPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_VoucherPrintedColumn)
        End Function
        
        Public Sub Setres_VoucherPrintedNull()
            Me(Me.tableisvSupplierMedia.res_VoucherPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_OrderFormPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_OrderFormPrintedColumn)
        End Function
        
        Public Sub Setres_OrderFormPrintedNull()
            Me(Me.tableisvSupplierMedia.res_OrderFormPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TravCondPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_TravCondPrintedColumn)
        End Function
        
        Public Sub Setres_TravCondPrintedNull()
            Me(Me.tableisvSupplierMedia.res_TravCondPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TravelTicketPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_TravelTicketPrintedColumn)
        End Function
        
        Public Sub Setres_TravelTicketPrintedNull()
            Me(Me.tableisvSupplierMedia.res_TravelTicketPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientNameNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_ClientNameColumn)
        End Function
        
        Public Sub Setres_ClientNameNull()
            Me(Me.tableisvSupplierMedia.res_ClientNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_ClientPostCodeColumn)
        End Function
        
        Public Sub Setres_ClientPostCodeNull()
            Me(Me.tableisvSupplierMedia.res_ClientPostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientCityNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_ClientCityColumn)
        End Function
        
        Public Sub Setres_ClientCityNull()
            Me(Me.tableisvSupplierMedia.res_ClientCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientAddressNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_ClientAddressColumn)
        End Function
        
        Public Sub Setres_ClientAddressNull()
            Me(Me.tableisvSupplierMedia.res_ClientAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientCountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_ClientCountry_UniIdColumn)
        End Function
        
        Public Sub Setres_ClientCountry_UniIdNull()
            Me(Me.tableisvSupplierMedia.res_ClientCountry_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientPhoneNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_ClientPhoneColumn)
        End Function
        
        Public Sub Setres_ClientPhoneNull()
            Me(Me.tableisvSupplierMedia.res_ClientPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientMobileNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_ClientMobileColumn)
        End Function
        
        Public Sub Setres_ClientMobileNull()
            Me(Me.tableisvSupplierMedia.res_ClientMobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientFaxNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_ClientFaxColumn)
        End Function
        
        Public Sub Setres_ClientFaxNull()
            Me(Me.tableisvSupplierMedia.res_ClientFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientMailNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_ClientMailColumn)
        End Function
        
        Public Sub Setres_ClientMailNull()
            Me(Me.tableisvSupplierMedia.res_ClientMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ProgramNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_ProgramColumn)
        End Function
        
        Public Sub Setres_ProgramNull()
            Me(Me.tableisvSupplierMedia.res_ProgramColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ConfirmationPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_ConfirmationPrintedColumn)
        End Function
        
        Public Sub Setres_ConfirmationPrintedNull()
            Me(Me.tableisvSupplierMedia.res_ConfirmationPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_SubNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_SubNumberColumn)
        End Function
        
        Public Sub Setres_SubNumberNull()
            Me(Me.tableisvSupplierMedia.res_SubNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_admin_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_admin_TechIdColumn)
        End Function
        
        Public Sub Setres_admin_TechIdNull()
            Me(Me.tableisvSupplierMedia.res_admin_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_orgstatus_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_orgstatus_UniIdColumn)
        End Function
        
        Public Sub Setres_orgstatus_UniIdNull()
            Me(Me.tableisvSupplierMedia.res_orgstatus_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_SeveralNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_SeveralColumn)
        End Function
        
        Public Sub Setres_SeveralNull()
            Me(Me.tableisvSupplierMedia.res_SeveralColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_AccomodationNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_AccomodationColumn)
        End Function
        
        Public Sub Setres_AccomodationNull()
            Me(Me.tableisvSupplierMedia.res_AccomodationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ResellerAgentNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_ResellerAgentColumn)
        End Function
        
        Public Sub Setres_ResellerAgentNull()
            Me(Me.tableisvSupplierMedia.res_ResellerAgentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ResellerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.res_ResellerConsigneeColumn)
        End Function
        
        Public Sub Setres_ResellerConsigneeNull()
            Me(Me.tableisvSupplierMedia.res_ResellerConsigneeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ismedia_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.media_UniIdColumn)
        End Function
        
        Public Sub Setmedia_UniIdNull()
            Me(Me.tableisvSupplierMedia.media_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ismedia_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.media_SysActiveColumn)
        End Function
        
        Public Sub Setmedia_SysActiveNull()
            Me(Me.tableisvSupplierMedia.media_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ismedia_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.media_NameColumn)
        End Function
        
        Public Sub Setmedia_NameNull()
            Me(Me.tableisvSupplierMedia.media_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFizetveNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.FizetveColumn)
        End Function
        
        Public Sub SetFizetveNull()
            Me(Me.tableisvSupplierMedia.FizetveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMediaNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierMedia.MediaColumn)
        End Function
        
        Public Sub SetMediaNull()
            Me(Me.tableisvSupplierMedia.MediaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class isvSupplierMediaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvSupplierMediaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvSupplierMediaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As isvSupplierMediaRow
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
