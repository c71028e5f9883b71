Partial Public Class BookkeepingDS
	Inherits Global.System.Data.DataSet
	
	Partial Public Class isvBookkeeping_SupplierRow
		Inherits Global.System.Data.DataRow
		
		Public Function Issupp_ConfirmedDateNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_ConfirmedDateColumn)
		End Function
		
		Public Sub Setsupp_ConfirmedDateNull()
			Me(Me.tableisvBookkeeping_Supplier.supp_ConfirmedDateColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Issupp_ContractPriceNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_ContractPriceColumn)
		End Function
		
		Public Sub Setsupp_ContractPriceNull()
			Me(Me.tableisvBookkeeping_Supplier.supp_ContractPriceColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Issupp_OriginalMakeOutDateNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_OriginalMakeOutDateColumn)
		End Function
		
		Public Sub Setsupp_OriginalMakeOutDateNull()
			Me(Me.tableisvBookkeeping_Supplier.supp_OriginalMakeOutDateColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Issupp_office_TechId_CostNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_office_TechId_CostColumn)
		End Function
		
		Public Sub Setsupp_office_TechId_CostNull()
			Me(Me.tableisvBookkeeping_Supplier.supp_office_TechId_CostColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Issupp_DeadlineDateNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_DeadlineDateColumn)
		End Function
		
		Public Sub Setsupp_DeadlineDateNull()
			Me(Me.tableisvBookkeeping_Supplier.supp_DeadlineDateColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Issupp_MakeOutDateNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_MakeOutDateColumn)
		End Function
		
		Public Sub Setsupp_MakeOutDateNull()
			Me(Me.tableisvBookkeeping_Supplier.supp_MakeOutDateColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Iscurr_UniIdNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.curr_UniIdColumn)
		End Function
		
		Public Sub Setcurr_UniIdNull()
			Me(Me.tableisvBookkeeping_Supplier.curr_UniIdColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Iscurr_SysActiveNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.curr_SysActiveColumn)
		End Function
		
		Public Sub Setcurr_SysActiveNull()
			Me(Me.tableisvBookkeeping_Supplier.curr_SysActiveColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Iscurr_NameNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.curr_NameColumn)
		End Function
		
		Public Sub Setcurr_NameNull()
			Me(Me.tableisvBookkeeping_Supplier.curr_NameColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Iscurr_LongNameNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.curr_LongNameColumn)
		End Function
		
		Public Sub Setcurr_LongNameNull()
			Me(Me.tableisvBookkeeping_Supplier.curr_LongNameColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Iscurr_CentNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.curr_CentColumn)
		End Function
		
		Public Sub Setcurr_CentNull()
			Me(Me.tableisvBookkeeping_Supplier.curr_CentColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_UniIdNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_UniIdColumn)
		End Function
		
		Public Sub Setres_UniIdNull()
			Me(Me.tableisvBookkeeping_Supplier.res_UniIdColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_TechIdNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_TechIdColumn)
		End Function
		
		Public Sub Setres_TechIdNull()
			Me(Me.tableisvBookkeeping_Supplier.res_TechIdColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_SysActiveNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_SysActiveColumn)
		End Function
		
		Public Sub Setres_SysActiveNull()
			Me(Me.tableisvBookkeeping_Supplier.res_SysActiveColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_client_TechId_TourOperatorNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_client_TechId_TourOperatorColumn)
		End Function
		
		Public Sub Setres_client_TechId_TourOperatorNull()
			Me(Me.tableisvBookkeeping_Supplier.res_client_TechId_TourOperatorColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_client_TechId_SalesNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_client_TechId_SalesColumn)
		End Function
		
		Public Sub Setres_client_TechId_SalesNull()
			Me(Me.tableisvBookkeeping_Supplier.res_client_TechId_SalesColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_user_TechIdNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_user_TechIdColumn)
		End Function
		
		Public Sub Setres_user_TechIdNull()
			Me(Me.tableisvBookkeeping_Supplier.res_user_TechIdColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_office_TechIdNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_office_TechIdColumn)
		End Function
		
		Public Sub Setres_office_TechIdNull()
			Me(Me.tableisvBookkeeping_Supplier.res_office_TechIdColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_curr_UniIdNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_curr_UniIdColumn)
		End Function
		
		Public Sub Setres_curr_UniIdNull()
			Me(Me.tableisvBookkeeping_Supplier.res_curr_UniIdColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_client_TechIdNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_client_TechIdColumn)
		End Function
		
		Public Sub Setres_client_TechIdNull()
			Me(Me.tableisvBookkeeping_Supplier.res_client_TechIdColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_resstat_UniIdNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_resstat_UniIdColumn)
		End Function
		
		Public Sub Setres_resstat_UniIdNull()
			Me(Me.tableisvBookkeeping_Supplier.res_resstat_UniIdColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_restype_UniIdNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_restype_UniIdColumn)
		End Function
		
		Public Sub Setres_restype_UniIdNull()
			Me(Me.tableisvBookkeeping_Supplier.res_restype_UniIdColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_program_UniIdNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_program_UniIdColumn)
		End Function
		
		Public Sub Setres_program_UniIdNull()
			Me(Me.tableisvBookkeeping_Supplier.res_program_UniIdColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_catalog_UniIdNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_catalog_UniIdColumn)
		End Function
		
		Public Sub Setres_catalog_UniIdNull()
			Me(Me.tableisvBookkeeping_Supplier.res_catalog_UniIdColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_transtype_UniIdNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_transtype_UniIdColumn)
		End Function
		
		Public Sub Setres_transtype_UniIdNull()
			Me(Me.tableisvBookkeeping_Supplier.res_transtype_UniIdColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_NumberNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_NumberColumn)
		End Function
		
		Public Sub Setres_NumberNull()
			Me(Me.tableisvBookkeeping_Supplier.res_NumberColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_NumberSalesNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_NumberSalesColumn)
		End Function
		
		Public Sub Setres_NumberSalesNull()
			Me(Me.tableisvBookkeeping_Supplier.res_NumberSalesColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_PositionNumberNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_PositionNumberColumn)
		End Function
		
		Public Sub Setres_PositionNumberNull()
			Me(Me.tableisvBookkeeping_Supplier.res_PositionNumberColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_DateFromNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_DateFromColumn)
		End Function
		
		Public Sub Setres_DateFromNull()
			Me(Me.tableisvBookkeeping_Supplier.res_DateFromColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_DateToNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_DateToColumn)
		End Function
		
		Public Sub Setres_DateToNull()
			Me(Me.tableisvBookkeeping_Supplier.res_DateToColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_BookingDateNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_BookingDateColumn)
		End Function
		
		Public Sub Setres_BookingDateNull()
			Me(Me.tableisvBookkeeping_Supplier.res_BookingDateColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_ConditionalDateNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_ConditionalDateColumn)
		End Function
		
		Public Sub Setres_ConditionalDateNull()
			Me(Me.tableisvBookkeeping_Supplier.res_ConditionalDateColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_DeadlineDateNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_DeadlineDateColumn)
		End Function
		
		Public Sub Setres_DeadlineDateNull()
			Me(Me.tableisvBookkeeping_Supplier.res_DeadlineDateColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_AdultNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_AdultColumn)
		End Function
		
		Public Sub Setres_AdultNull()
			Me(Me.tableisvBookkeeping_Supplier.res_AdultColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_ChildNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_ChildColumn)
		End Function
		
		Public Sub Setres_ChildNull()
			Me(Me.tableisvBookkeeping_Supplier.res_ChildColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_InfantNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_InfantColumn)
		End Function
		
		Public Sub Setres_InfantNull()
			Me(Me.tableisvBookkeeping_Supplier.res_InfantColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_CommentNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_CommentColumn)
		End Function
		
		Public Sub Setres_CommentNull()
			Me(Me.tableisvBookkeeping_Supplier.res_CommentColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_PriceNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_PriceColumn)
		End Function
		
		Public Sub Setres_PriceNull()
			Me(Me.tableisvBookkeeping_Supplier.res_PriceColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_MarginNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_MarginColumn)
		End Function
		
		Public Sub Setres_MarginNull()
			Me(Me.tableisvBookkeeping_Supplier.res_MarginColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_BrokerageNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_BrokerageColumn)
		End Function
		
		Public Sub Setres_BrokerageNull()
			Me(Me.tableisvBookkeeping_Supplier.res_BrokerageColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_DiscountNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_DiscountColumn)
		End Function
		
		Public Sub Setres_DiscountNull()
			Me(Me.tableisvBookkeeping_Supplier.res_DiscountColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_ContractPrintedNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_ContractPrintedColumn)
		End Function
		
		Public Sub Setres_ContractPrintedNull()
			Me(Me.tableisvBookkeeping_Supplier.res_ContractPrintedColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_VoucherPrintedNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_VoucherPrintedColumn)
		End Function
		
		Public Sub Setres_VoucherPrintedNull()
			Me(Me.tableisvBookkeeping_Supplier.res_VoucherPrintedColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_OrderFormPrintedNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_OrderFormPrintedColumn)
		End Function
		
		Public Sub Setres_OrderFormPrintedNull()
			Me(Me.tableisvBookkeeping_Supplier.res_OrderFormPrintedColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_TravCondPrintedNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_TravCondPrintedColumn)
		End Function
		
		Public Sub Setres_TravCondPrintedNull()
			Me(Me.tableisvBookkeeping_Supplier.res_TravCondPrintedColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_TravelTicketPrintedNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_TravelTicketPrintedColumn)
		End Function
		
		Public Sub Setres_TravelTicketPrintedNull()
			Me(Me.tableisvBookkeeping_Supplier.res_TravelTicketPrintedColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_ClientNameNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_ClientNameColumn)
		End Function
		
		Public Sub Setres_ClientNameNull()
			Me(Me.tableisvBookkeeping_Supplier.res_ClientNameColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_ClientPostCodeNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_ClientPostCodeColumn)
		End Function
		
		Public Sub Setres_ClientPostCodeNull()
			Me(Me.tableisvBookkeeping_Supplier.res_ClientPostCodeColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_ClientCityNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_ClientCityColumn)
		End Function
		
		Public Sub Setres_ClientCityNull()
			Me(Me.tableisvBookkeeping_Supplier.res_ClientCityColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_ClientAddressNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_ClientAddressColumn)
		End Function
		
		Public Sub Setres_ClientAddressNull()
			Me(Me.tableisvBookkeeping_Supplier.res_ClientAddressColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_ClientCountry_UniIdNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_ClientCountry_UniIdColumn)
		End Function
		
		Public Sub Setres_ClientCountry_UniIdNull()
			Me(Me.tableisvBookkeeping_Supplier.res_ClientCountry_UniIdColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_ClientPhoneNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_ClientPhoneColumn)
		End Function
		
		Public Sub Setres_ClientPhoneNull()
			Me(Me.tableisvBookkeeping_Supplier.res_ClientPhoneColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_ClientMobileNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_ClientMobileColumn)
		End Function
		
		Public Sub Setres_ClientMobileNull()
			Me(Me.tableisvBookkeeping_Supplier.res_ClientMobileColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_ClientFaxNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_ClientFaxColumn)
		End Function
		
		Public Sub Setres_ClientFaxNull()
			Me(Me.tableisvBookkeeping_Supplier.res_ClientFaxColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_ClientMailNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_ClientMailColumn)
		End Function
		
		Public Sub Setres_ClientMailNull()
			Me(Me.tableisvBookkeeping_Supplier.res_ClientMailColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_ProgramNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_ProgramColumn)
		End Function
		
		Public Sub Setres_ProgramNull()
			Me(Me.tableisvBookkeeping_Supplier.res_ProgramColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_ConfirmationPrintedNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_ConfirmationPrintedColumn)
		End Function
		
		Public Sub Setres_ConfirmationPrintedNull()
			Me(Me.tableisvBookkeeping_Supplier.res_ConfirmationPrintedColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_SubNumberNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_SubNumberColumn)
		End Function
		
		Public Sub Setres_SubNumberNull()
			Me(Me.tableisvBookkeeping_Supplier.res_SubNumberColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_admin_TechIdNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_admin_TechIdColumn)
		End Function
		
		Public Sub Setres_admin_TechIdNull()
			Me(Me.tableisvBookkeeping_Supplier.res_admin_TechIdColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_orgstatus_UniIdNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_orgstatus_UniIdColumn)
		End Function
		
		Public Sub Setres_orgstatus_UniIdNull()
			Me(Me.tableisvBookkeeping_Supplier.res_orgstatus_UniIdColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_SeveralNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_SeveralColumn)
		End Function
		
		Public Sub Setres_SeveralNull()
			Me(Me.tableisvBookkeeping_Supplier.res_SeveralColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_AccomodationNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_AccomodationColumn)
		End Function
		
		Public Sub Setres_AccomodationNull()
			Me(Me.tableisvBookkeeping_Supplier.res_AccomodationColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_ResellerAgentNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_ResellerAgentColumn)
		End Function
		
		Public Sub Setres_ResellerAgentNull()
			Me(Me.tableisvBookkeeping_Supplier.res_ResellerAgentColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_ResellerConsigneeNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_ResellerConsigneeColumn)
		End Function
		
		Public Sub Setres_ResellerConsigneeNull()
			Me(Me.tableisvBookkeeping_Supplier.res_ResellerConsigneeColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_media_UniIdNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_media_UniIdColumn)
		End Function
		
		Public Sub Setres_media_UniIdNull()
			Me(Me.tableisvBookkeeping_Supplier.res_media_UniIdColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_StornoInsuranceNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_StornoInsuranceColumn)
		End Function
		
		Public Sub Setres_StornoInsuranceNull()
			Me(Me.tableisvBookkeeping_Supplier.res_StornoInsuranceColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_OnlyTransportNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_OnlyTransportColumn)
		End Function
		
		Public Sub Setres_OnlyTransportNull()
			Me(Me.tableisvBookkeeping_Supplier.res_OnlyTransportColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isres_StornoDateNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.res_StornoDateColumn)
		End Function
		
		Public Sub Setres_StornoDateNull()
			Me(Me.tableisvBookkeeping_Supplier.res_StornoDateColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Ispretence_UniIdNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.pretence_UniIdColumn)
		End Function
		
		Public Sub Setpretence_UniIdNull()
			Me(Me.tableisvBookkeeping_Supplier.pretence_UniIdColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Ispretence_TechIdNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.pretence_TechIdColumn)
		End Function
		
		Public Sub Setpretence_TechIdNull()
			Me(Me.tableisvBookkeeping_Supplier.pretence_TechIdColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Ispretence_SysActiveNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.pretence_SysActiveColumn)
		End Function
		
		Public Sub Setpretence_SysActiveNull()
			Me(Me.tableisvBookkeeping_Supplier.pretence_SysActiveColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Ispretence_pretencetype_UniIdNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.pretence_pretencetype_UniIdColumn)
		End Function
		
		Public Sub Setpretence_pretencetype_UniIdNull()
			Me(Me.tableisvBookkeeping_Supplier.pretence_pretencetype_UniIdColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Ispretence_NameNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.pretence_NameColumn)
		End Function
		
		Public Sub Setpretence_NameNull()
			Me(Me.tableisvBookkeeping_Supplier.pretence_NameColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Ispretence_LedgerNumInteriorNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.pretence_LedgerNumInteriorColumn)
		End Function
		
		Public Sub Setpretence_LedgerNumInteriorNull()
			Me(Me.tableisvBookkeeping_Supplier.pretence_LedgerNumInteriorColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Ispretence_LedgerNumEUNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.pretence_LedgerNumEUColumn)
		End Function
		
		Public Sub Setpretence_LedgerNumEUNull()
			Me(Me.tableisvBookkeeping_Supplier.pretence_LedgerNumEUColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Ispretence_LedgerNumNonEUNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.pretence_LedgerNumNonEUColumn)
		End Function
		
		Public Sub Setpretence_LedgerNumNonEUNull()
			Me(Me.tableisvBookkeeping_Supplier.pretence_LedgerNumNonEUColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Ispretence_LedgerNumVATNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.pretence_LedgerNumVATColumn)
		End Function
		
		Public Sub Setpretence_LedgerNumVATNull()
			Me(Me.tableisvBookkeeping_Supplier.pretence_LedgerNumVATColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Ispretence_CenterViewNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.pretence_CenterViewColumn)
		End Function
		
		Public Sub Setpretence_CenterViewNull()
			Me(Me.tableisvBookkeeping_Supplier.pretence_CenterViewColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Ispretence_PlantCodeNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.pretence_PlantCodeColumn)
		End Function
		
		Public Sub Setpretence_PlantCodeNull()
			Me(Me.tableisvBookkeeping_Supplier.pretence_PlantCodeColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Ispretence_PackageNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.pretence_PackageColumn)
		End Function
		
		Public Sub Setpretence_PackageNull()
			Me(Me.tableisvBookkeeping_Supplier.pretence_PackageColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isrealserv_UniIdNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.realserv_UniIdColumn)
		End Function
		
		Public Sub Setrealserv_UniIdNull()
			Me(Me.tableisvBookkeeping_Supplier.realserv_UniIdColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isrealserv_TechIdNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.realserv_TechIdColumn)
		End Function
		
		Public Sub Setrealserv_TechIdNull()
			Me(Me.tableisvBookkeeping_Supplier.realserv_TechIdColumn) = Global.System.Convert.DBNull
		End Sub
		
		Public Function Isrealserv_SysActiveNull() As Boolean
			Return Me.IsNull(Me.tableisvBookkeeping_Supplier.realserv_SysActiveColumn)
		End Function
		
		Public Sub Setrealserv_SysActiveNull()
			Me(Me.tableisvBookkeeping_Supplier.realserv_SysActiveColumn) = Global.System.Convert.DBNull
		End Sub
		
	End Class
	
End Class
