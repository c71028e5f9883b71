Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvReservationDebitRow
        Inherits Global.System.Data.DataRow
        
        Public Function Isres_catalog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_catalog_UniIdColumn)
        End Function
        
        Public Sub Setres_catalog_UniIdNull()
            Me(Me.tableisvReservationDebit.res_catalog_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_transtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_transtype_UniIdColumn)
        End Function
        
        Public Sub Setres_transtype_UniIdNull()
            Me(Me.tableisvReservationDebit.res_transtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_NumberColumn)
        End Function
        
        Public Sub Setres_NumberNull()
            Me(Me.tableisvReservationDebit.res_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberSalesNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_NumberSalesColumn)
        End Function
        
        Public Sub Setres_NumberSalesNull()
            Me(Me.tableisvReservationDebit.res_NumberSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_PositionNumberColumn)
        End Function
        
        Public Sub Setres_PositionNumberNull()
            Me(Me.tableisvReservationDebit.res_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_DateFromColumn)
        End Function
        
        Public Sub Setres_DateFromNull()
            Me(Me.tableisvReservationDebit.res_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateToNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_DateToColumn)
        End Function
        
        Public Sub Setres_DateToNull()
            Me(Me.tableisvReservationDebit.res_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_BookingDateNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_BookingDateColumn)
        End Function
        
        Public Sub Setres_BookingDateNull()
            Me(Me.tableisvReservationDebit.res_BookingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ConditionalDateNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_ConditionalDateColumn)
        End Function
        
        Public Sub Setres_ConditionalDateNull()
            Me(Me.tableisvReservationDebit.res_ConditionalDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_DeadlineDateColumn)
        End Function
        
        Public Sub Setres_DeadlineDateNull()
            Me(Me.tableisvReservationDebit.res_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_AdultNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_AdultColumn)
        End Function
        
        Public Sub Setres_AdultNull()
            Me(Me.tableisvReservationDebit.res_AdultColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ChildNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_ChildColumn)
        End Function
        
        Public Sub Setres_ChildNull()
            Me(Me.tableisvReservationDebit.res_ChildColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_InfantNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_InfantColumn)
        End Function
        
        Public Sub Setres_InfantNull()
            Me(Me.tableisvReservationDebit.res_InfantColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_CommentColumn)
        End Function
        
        Public Sub Setres_CommentNull()
            Me(Me.tableisvReservationDebit.res_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_PriceColumn)
        End Function
        
        Public Sub Setres_PriceNull()
            Me(Me.tableisvReservationDebit.res_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_MarginNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_MarginColumn)
        End Function
        
        Public Sub Setres_MarginNull()
            Me(Me.tableisvReservationDebit.res_MarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_BrokerageNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_BrokerageColumn)
        End Function
        
        Public Sub Setres_BrokerageNull()
            Me(Me.tableisvReservationDebit.res_BrokerageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_DiscountColumn)
        End Function
        
        Public Sub Setres_DiscountNull()
            Me(Me.tableisvReservationDebit.res_DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ContractPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_ContractPrintedColumn)
        End Function
        
        Public Sub Setres_ContractPrintedNull()
            Me(Me.tableisvReservationDebit.res_ContractPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_VoucherPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_VoucherPrintedColumn)
        End Function
        
        Public Sub Setres_VoucherPrintedNull()
            Me(Me.tableisvReservationDebit.res_VoucherPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_OrderFormPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_OrderFormPrintedColumn)
        End Function
        
        Public Sub Setres_OrderFormPrintedNull()
            Me(Me.tableisvReservationDebit.res_OrderFormPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TravCondPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_TravCondPrintedColumn)
        End Function
        
        Public Sub Setres_TravCondPrintedNull()
            Me(Me.tableisvReservationDebit.res_TravCondPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TravelTicketPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_TravelTicketPrintedColumn)
        End Function
        
        Public Sub Setres_TravelTicketPrintedNull()
            Me(Me.tableisvReservationDebit.res_TravelTicketPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_ClientNameColumn)
        End Function
        
        Public Sub Setres_ClientNameNull()
            Me(Me.tableisvReservationDebit.res_ClientNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_ClientPostCodeColumn)
        End Function
        
        Public Sub Setres_ClientPostCodeNull()
            Me(Me.tableisvReservationDebit.res_ClientPostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientCityNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_ClientCityColumn)
        End Function
        
        Public Sub Setres_ClientCityNull()
            Me(Me.tableisvReservationDebit.res_ClientCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientAddressNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_ClientAddressColumn)
        End Function
        
        Public Sub Setres_ClientAddressNull()
            Me(Me.tableisvReservationDebit.res_ClientAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientCountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_ClientCountry_UniIdColumn)
        End Function
        
        Public Sub Setres_ClientCountry_UniIdNull()
            Me(Me.tableisvReservationDebit.res_ClientCountry_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientPhoneNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_ClientPhoneColumn)
        End Function
        
        Public Sub Setres_ClientPhoneNull()
            Me(Me.tableisvReservationDebit.res_ClientPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientMobileNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_ClientMobileColumn)
        End Function
        
        Public Sub Setres_ClientMobileNull()
            Me(Me.tableisvReservationDebit.res_ClientMobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientFaxNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_ClientFaxColumn)
        End Function
        
        Public Sub Setres_ClientFaxNull()
            Me(Me.tableisvReservationDebit.res_ClientFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientMailNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_ClientMailColumn)
        End Function
        
        Public Sub Setres_ClientMailNull()
            Me(Me.tableisvReservationDebit.res_ClientMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ProgramNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_ProgramColumn)
        End Function
        
        Public Sub Setres_ProgramNull()
            Me(Me.tableisvReservationDebit.res_ProgramColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ConfirmationPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_ConfirmationPrintedColumn)
        End Function
        
        Public Sub Setres_ConfirmationPrintedNull()
            Me(Me.tableisvReservationDebit.res_ConfirmationPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_SubNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_SubNumberColumn)
        End Function
        
        Public Sub Setres_SubNumberNull()
            Me(Me.tableisvReservationDebit.res_SubNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_admin_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_admin_TechIdColumn)
        End Function
        
        Public Sub Setres_admin_TechIdNull()
            Me(Me.tableisvReservationDebit.res_admin_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_orgstatus_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_orgstatus_UniIdColumn)
        End Function
        
        Public Sub Setres_orgstatus_UniIdNull()
            Me(Me.tableisvReservationDebit.res_orgstatus_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_SeveralNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_SeveralColumn)
        End Function
        
        Public Sub Setres_SeveralNull()
            Me(Me.tableisvReservationDebit.res_SeveralColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_AccomodationNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_AccomodationColumn)
        End Function
        
        Public Sub Setres_AccomodationNull()
            Me(Me.tableisvReservationDebit.res_AccomodationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ResellerAgentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_ResellerAgentColumn)
        End Function
        
        Public Sub Setres_ResellerAgentNull()
            Me(Me.tableisvReservationDebit.res_ResellerAgentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ResellerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_ResellerConsigneeColumn)
        End Function
        
        Public Sub Setres_ResellerConsigneeNull()
            Me(Me.tableisvReservationDebit.res_ResellerConsigneeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_media_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_media_UniIdColumn)
        End Function
        
        Public Sub Setres_media_UniIdNull()
            Me(Me.tableisvReservationDebit.res_media_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_StornoInsuranceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_StornoInsuranceColumn)
        End Function
        
        Public Sub Setres_StornoInsuranceNull()
            Me(Me.tableisvReservationDebit.res_StornoInsuranceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_OnlyTransportNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_OnlyTransportColumn)
        End Function
        
        Public Sub Setres_OnlyTransportNull()
            Me(Me.tableisvReservationDebit.res_OnlyTransportColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_StornoDateNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_StornoDateColumn)
        End Function
        
        Public Sub Setres_StornoDateNull()
            Me(Me.tableisvReservationDebit.res_StornoDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_UniIdColumn)
        End Function
        
        Public Sub Setclient_UniIdNull()
            Me(Me.tableisvReservationDebit.client_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_TechIdColumn)
        End Function
        
        Public Sub Setclient_TechIdNull()
            Me(Me.tableisvReservationDebit.client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_SysActiveColumn)
        End Function
        
        Public Sub Setclient_SysActiveNull()
            Me(Me.tableisvReservationDebit.client_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_office_TechIdColumn)
        End Function
        
        Public Sub Setclient_office_TechIdNull()
            Me(Me.tableisvReservationDebit.client_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_user_TechIdColumn)
        End Function
        
        Public Sub Setclient_user_TechIdNull()
            Me(Me.tableisvReservationDebit.client_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_clienttype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_clienttype_UniIdColumn)
        End Function
        
        Public Sub Setclient_clienttype_UniIdNull()
            Me(Me.tableisvReservationDebit.client_clienttype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_country_UniIdColumn)
        End Function
        
        Public Sub Setclient_country_UniIdNull()
            Me(Me.tableisvReservationDebit.client_country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_trag_UniIdColumn)
        End Function
        
        Public Sub Setclient_trag_UniIdNull()
            Me(Me.tableisvReservationDebit.client_trag_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_NameColumn)
        End Function
        
        Public Sub Setclient_NameNull()
            Me(Me.tableisvReservationDebit.client_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_CompressedNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_CompressedNameColumn)
        End Function
        
        Public Sub Setclient_CompressedNameNull()
            Me(Me.tableisvReservationDebit.client_CompressedNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_CodeColumn)
        End Function
        
        Public Sub Setclient_CodeNull()
            Me(Me.tableisvReservationDebit.client_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_DateNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_DateColumn)
        End Function
        
        Public Sub Setclient_DateNull()
            Me(Me.tableisvReservationDebit.client_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_KeepBookingClientCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_KeepBookingClientCodeColumn)
        End Function
        
        Public Sub Setclient_KeepBookingClientCodeNull()
            Me(Me.tableisvReservationDebit.client_KeepBookingClientCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_ActiveColumn)
        End Function
        
        Public Sub Setclient_ActiveNull()
            Me(Me.tableisvReservationDebit.client_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_TAXNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_TAXNumberColumn)
        End Function
        
        Public Sub Setclient_TAXNumberNull()
            Me(Me.tableisvReservationDebit.client_TAXNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_BankNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_BankNameColumn)
        End Function
        
        Public Sub Setclient_BankNameNull()
            Me(Me.tableisvReservationDebit.client_BankNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ClientNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_ClientColumn)
        End Function
        
        Public Sub Setclient_ClientNull()
            Me(Me.tableisvReservationDebit.client_ClientColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_SupplierNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_SupplierColumn)
        End Function
        
        Public Sub Setclient_SupplierNull()
            Me(Me.tableisvReservationDebit.client_SupplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ClientBookingCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_ClientBookingCodeColumn)
        End Function
        
        Public Sub Setclient_ClientBookingCodeNull()
            Me(Me.tableisvReservationDebit.client_ClientBookingCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_SupplierBookingCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_SupplierBookingCodeColumn)
        End Function
        
        Public Sub Setclient_SupplierBookingCodeNull()
            Me(Me.tableisvReservationDebit.client_SupplierBookingCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_OrganizerNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_OrganizerColumn)
        End Function
        
        Public Sub Setclient_OrganizerNull()
            Me(Me.tableisvReservationDebit.client_OrganizerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ResellerNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_ResellerColumn)
        End Function
        
        Public Sub Setclient_ResellerNull()
            Me(Me.tableisvReservationDebit.client_ResellerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_OrganizerAgentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_OrganizerAgentColumn)
        End Function
        
        Public Sub Setclient_OrganizerAgentNull()
            Me(Me.tableisvReservationDebit.client_OrganizerAgentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_OrganizerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_OrganizerConsigneeColumn)
        End Function
        
        Public Sub Setclient_OrganizerConsigneeNull()
            Me(Me.tableisvReservationDebit.client_OrganizerConsigneeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_OrganizerMixedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_OrganizerMixedColumn)
        End Function
        
        Public Sub Setclient_OrganizerMixedNull()
            Me(Me.tableisvReservationDebit.client_OrganizerMixedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ResellerAgentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_ResellerAgentColumn)
        End Function
        
        Public Sub Setclient_ResellerAgentNull()
            Me(Me.tableisvReservationDebit.client_ResellerAgentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ResellerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_ResellerConsigneeColumn)
        End Function
        
        Public Sub Setclient_ResellerConsigneeNull()
            Me(Me.tableisvReservationDebit.client_ResellerConsigneeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ResellerMixedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_ResellerMixedColumn)
        End Function
        
        Public Sub Setclient_ResellerMixedNull()
            Me(Me.tableisvReservationDebit.client_ResellerMixedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_RepresentationNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_RepresentationColumn)
        End Function
        
        Public Sub Setclient_RepresentationNull()
            Me(Me.tableisvReservationDebit.client_RepresentationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_client_TechIdColumn)
        End Function
        
        Public Sub Setclient_client_TechIdNull()
            Me(Me.tableisvReservationDebit.client_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_CommentColumn)
        End Function
        
        Public Sub Setclient_CommentNull()
            Me(Me.tableisvReservationDebit.client_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_B2CNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_B2CColumn)
        End Function
        
        Public Sub Setclient_B2CNull()
            Me(Me.tableisvReservationDebit.client_B2CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_B2BNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_B2BColumn)
        End Function
        
        Public Sub Setclient_B2BNull()
            Me(Me.tableisvReservationDebit.client_B2BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ContactNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_ContactNameColumn)
        End Function
        
        Public Sub Setclient_ContactNameNull()
            Me(Me.tableisvReservationDebit.client_ContactNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_ContactPhoneColumn)
        End Function
        
        Public Sub Setclient_ContactPhoneNull()
            Me(Me.tableisvReservationDebit.client_ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_DeliveredColumn)
        End Function
        
        Public Sub Setclient_DeliveredNull()
            Me(Me.tableisvReservationDebit.client_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_airline_BSPCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_airline_BSPCodeColumn)
        End Function
        
        Public Sub Setclient_airline_BSPCodeNull()
            Me(Me.tableisvReservationDebit.client_airline_BSPCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_PCCNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.client_PCCColumn)
        End Function
        
        Public Sub Setclient_PCCNull()
            Me(Me.tableisvReservationDebit.client_PCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.cashrec_res_TechIdColumn)
        End Function
        
        Public Sub Setcashrec_res_TechIdNull()
            Me(Me.tableisvReservationDebit.cashrec_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPricePayedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.PricePayedColumn)
        End Function
        
        Public Sub SetPricePayedNull()
            Me(Me.tableisvReservationDebit.PricePayedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ismedia_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.media_UniIdColumn)
        End Function
        
        Public Sub Setmedia_UniIdNull()
            Me(Me.tableisvReservationDebit.media_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ismedia_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.media_SysActiveColumn)
        End Function
        
        Public Sub Setmedia_SysActiveNull()
            Me(Me.tableisvReservationDebit.media_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ismedia_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.media_NameColumn)
        End Function
        
        Public Sub Setmedia_NameNull()
            Me(Me.tableisvReservationDebit.media_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFizetveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.FizetveColumn)
        End Function
        
        Public Sub SetFizetveNull()
            Me(Me.tableisvReservationDebit.FizetveColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvReservationDebitRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvReservationDebitRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvReservationDebitRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
End Class
