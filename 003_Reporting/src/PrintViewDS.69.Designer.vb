Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvPassengerListSupplierRow
        Inherits Global.System.Data.DataRow
        
        Public Sub Setres_client_TechId_SalesNull()
            Me(Me.tableisvPassengerListSupplier.res_client_TechId_SalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_user_TechIdColumn)
        End Function
        
        Public Sub Setres_user_TechIdNull()
            Me(Me.tableisvPassengerListSupplier.res_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_office_TechIdColumn)
        End Function
        
        Public Sub Setres_office_TechIdNull()
            Me(Me.tableisvPassengerListSupplier.res_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_curr_UniIdColumn)
        End Function
        
        Public Sub Setres_curr_UniIdNull()
            Me(Me.tableisvPassengerListSupplier.res_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_client_TechIdColumn)
        End Function
        
        Public Sub Setres_client_TechIdNull()
            Me(Me.tableisvPassengerListSupplier.res_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_resstat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_resstat_UniIdColumn)
        End Function
        
        Public Sub Setres_resstat_UniIdNull()
            Me(Me.tableisvPassengerListSupplier.res_resstat_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_restype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_restype_UniIdColumn)
        End Function
        
        Public Sub Setres_restype_UniIdNull()
            Me(Me.tableisvPassengerListSupplier.res_restype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_program_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_program_UniIdColumn)
        End Function
        
        Public Sub Setres_program_UniIdNull()
            Me(Me.tableisvPassengerListSupplier.res_program_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_catalog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_catalog_UniIdColumn)
        End Function
        
        Public Sub Setres_catalog_UniIdNull()
            Me(Me.tableisvPassengerListSupplier.res_catalog_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_transtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_transtype_UniIdColumn)
        End Function
        
        Public Sub Setres_transtype_UniIdNull()
            Me(Me.tableisvPassengerListSupplier.res_transtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_NumberColumn)
        End Function
        
        Public Sub Setres_NumberNull()
            Me(Me.tableisvPassengerListSupplier.res_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberSalesNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_NumberSalesColumn)
        End Function
        
        Public Sub Setres_NumberSalesNull()
            Me(Me.tableisvPassengerListSupplier.res_NumberSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_PositionNumberColumn)
        End Function
        
        Public Sub Setres_PositionNumberNull()
            Me(Me.tableisvPassengerListSupplier.res_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_DateFromColumn)
        End Function
        
        Public Sub Setres_DateFromNull()
            Me(Me.tableisvPassengerListSupplier.res_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateToNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_DateToColumn)
        End Function
        
        Public Sub Setres_DateToNull()
            Me(Me.tableisvPassengerListSupplier.res_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_BookingDateNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_BookingDateColumn)
        End Function
        
        Public Sub Setres_BookingDateNull()
            Me(Me.tableisvPassengerListSupplier.res_BookingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ConditionalDateNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_ConditionalDateColumn)
        End Function
        
        Public Sub Setres_ConditionalDateNull()
            Me(Me.tableisvPassengerListSupplier.res_ConditionalDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_DeadlineDateColumn)
        End Function
        
        Public Sub Setres_DeadlineDateNull()
            Me(Me.tableisvPassengerListSupplier.res_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_AdultNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_AdultColumn)
        End Function
        
        Public Sub Setres_AdultNull()
            Me(Me.tableisvPassengerListSupplier.res_AdultColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ChildNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_ChildColumn)
        End Function
        
        Public Sub Setres_ChildNull()
            Me(Me.tableisvPassengerListSupplier.res_ChildColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_InfantNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_InfantColumn)
        End Function
        
        Public Sub Setres_InfantNull()
            Me(Me.tableisvPassengerListSupplier.res_InfantColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_CommentColumn)
        End Function
        
        Public Sub Setres_CommentNull()
            Me(Me.tableisvPassengerListSupplier.res_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_PriceColumn)
        End Function
        
        Public Sub Setres_PriceNull()
            Me(Me.tableisvPassengerListSupplier.res_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_MarginNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_MarginColumn)
        End Function
        
        Public Sub Setres_MarginNull()
            Me(Me.tableisvPassengerListSupplier.res_MarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_BrokerageNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_BrokerageColumn)
        End Function
        
        Public Sub Setres_BrokerageNull()
            Me(Me.tableisvPassengerListSupplier.res_BrokerageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_DiscountColumn)
        End Function
        
        Public Sub Setres_DiscountNull()
            Me(Me.tableisvPassengerListSupplier.res_DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ContractPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_ContractPrintedColumn)
        End Function
        
        Public Sub Setres_ContractPrintedNull()
            Me(Me.tableisvPassengerListSupplier.res_ContractPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_VoucherPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_VoucherPrintedColumn)
        End Function
        
        Public Sub Setres_VoucherPrintedNull()
            Me(Me.tableisvPassengerListSupplier.res_VoucherPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_OrderFormPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_OrderFormPrintedColumn)
        End Function
        
        Public Sub Setres_OrderFormPrintedNull()
            Me(Me.tableisvPassengerListSupplier.res_OrderFormPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TravCondPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_TravCondPrintedColumn)
        End Function
        
        Public Sub Setres_TravCondPrintedNull()
            Me(Me.tableisvPassengerListSupplier.res_TravCondPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TravelTicketPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_TravelTicketPrintedColumn)
        End Function
        
        Public Sub Setres_TravelTicketPrintedNull()
            Me(Me.tableisvPassengerListSupplier.res_TravelTicketPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientNameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_ClientNameColumn)
        End Function
        
        Public Sub Setres_ClientNameNull()
            Me(Me.tableisvPassengerListSupplier.res_ClientNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_ClientPostCodeColumn)
        End Function
        
        Public Sub Setres_ClientPostCodeNull()
            Me(Me.tableisvPassengerListSupplier.res_ClientPostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientCityNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_ClientCityColumn)
        End Function
        
        Public Sub Setres_ClientCityNull()
            Me(Me.tableisvPassengerListSupplier.res_ClientCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientAddressNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_ClientAddressColumn)
        End Function
        
        Public Sub Setres_ClientAddressNull()
            Me(Me.tableisvPassengerListSupplier.res_ClientAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientCountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_ClientCountry_UniIdColumn)
        End Function
        
        Public Sub Setres_ClientCountry_UniIdNull()
            Me(Me.tableisvPassengerListSupplier.res_ClientCountry_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientPhoneNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_ClientPhoneColumn)
        End Function
        
        Public Sub Setres_ClientPhoneNull()
            Me(Me.tableisvPassengerListSupplier.res_ClientPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientMobileNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_ClientMobileColumn)
        End Function
        
        Public Sub Setres_ClientMobileNull()
            Me(Me.tableisvPassengerListSupplier.res_ClientMobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientFaxNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_ClientFaxColumn)
        End Function
        
        Public Sub Setres_ClientFaxNull()
            Me(Me.tableisvPassengerListSupplier.res_ClientFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientMailNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_ClientMailColumn)
        End Function
        
        Public Sub Setres_ClientMailNull()
            Me(Me.tableisvPassengerListSupplier.res_ClientMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ProgramNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_ProgramColumn)
        End Function
        
        Public Sub Setres_ProgramNull()
            Me(Me.tableisvPassengerListSupplier.res_ProgramColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ConfirmationPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_ConfirmationPrintedColumn)
        End Function
        
        Public Sub Setres_ConfirmationPrintedNull()
            Me(Me.tableisvPassengerListSupplier.res_ConfirmationPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_SubNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_SubNumberColumn)
        End Function
        
        Public Sub Setres_SubNumberNull()
            Me(Me.tableisvPassengerListSupplier.res_SubNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_admin_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_admin_TechIdColumn)
        End Function
        
        Public Sub Setres_admin_TechIdNull()
            Me(Me.tableisvPassengerListSupplier.res_admin_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_orgstatus_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_orgstatus_UniIdColumn)
        End Function
        
        Public Sub Setres_orgstatus_UniIdNull()
            Me(Me.tableisvPassengerListSupplier.res_orgstatus_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_SeveralNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_SeveralColumn)
        End Function
        
        Public Sub Setres_SeveralNull()
            Me(Me.tableisvPassengerListSupplier.res_SeveralColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_AccomodationNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_AccomodationColumn)
        End Function
        
        Public Sub Setres_AccomodationNull()
            Me(Me.tableisvPassengerListSupplier.res_AccomodationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ResellerAgentNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_ResellerAgentColumn)
        End Function
        
        Public Sub Setres_ResellerAgentNull()
            Me(Me.tableisvPassengerListSupplier.res_ResellerAgentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ResellerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_ResellerConsigneeColumn)
        End Function
        
        Public Sub Setres_ResellerConsigneeNull()
            Me(Me.tableisvPassengerListSupplier.res_ResellerConsigneeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_media_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_media_UniIdColumn)
        End Function
        
        Public Sub Setres_media_UniIdNull()
            Me(Me.tableisvPassengerListSupplier.res_media_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_StornoInsuranceNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_StornoInsuranceColumn)
        End Function
        
        Public Sub Setres_StornoInsuranceNull()
            Me(Me.tableisvPassengerListSupplier.res_StornoInsuranceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_OnlyTransportNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_OnlyTransportColumn)
        End Function
        
        Public Sub Setres_OnlyTransportNull()
            Me(Me.tableisvPassengerListSupplier.res_OnlyTransportColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_StornoDateNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_StornoDateColumn)
        End Function
        
        Public Sub Setres_StornoDateNull()
            Me(Me.tableisvPassengerListSupplier.res_StornoDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ismedia_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.media_UniIdColumn)
        End Function
        
        Public Sub Setmedia_UniIdNull()
            Me(Me.tableisvPassengerListSupplier.media_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ismedia_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.media_SysActiveColumn)
        End Function
        
        Public Sub Setmedia_SysActiveNull()
            Me(Me.tableisvPassengerListSupplier.media_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ismedia_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.media_NameColumn)
        End Function
        
        Public Sub Setmedia_NameNull()
            Me(Me.tableisvPassengerListSupplier.media_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIrodaNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.IrodaColumn)
        End Function
        
        Public Sub SetIrodaNull()
            Me(Me.tableisvPassengerListSupplier.IrodaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIndulasIdejeNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.IndulasIdejeColumn)
        End Function
        
        Public Sub SetIndulasIdejeNull()
            Me(Me.tableisvPassengerListSupplier.IndulasIdejeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscatalog_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.catalog_NameColumn)
        End Function
        
        Public Sub Setcatalog_NameNull()
            Me(Me.tableisvPassengerListSupplier.catalog_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFoglalasNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.FoglalasColumn)
        End Function
        
        Public Sub SetFoglalasNull()
            Me(Me.tableisvPassengerListSupplier.FoglalasColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTurnDateNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.TurnDateColumn)
        End Function
        
        Public Sub SetTurnDateNull()
            Me(Me.tableisvPassengerListSupplier.TurnDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTurnCountNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.TurnCountColumn)
        End Function
        
        Public Sub SetTurnCountNull()
            Me(Me.tableisvPassengerListSupplier.TurnCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isroomtype_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.roomtype_NameColumn)
        End Function
        
        Public Sub Setroomtype_NameNull()
            Me(Me.tableisvPassengerListSupplier.roomtype_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isroomtype_ForeignNameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.roomtype_ForeignNameColumn)
        End Function
        
        Public Sub Setroomtype_ForeignNameNull()
            Me(Me.tableisvPassengerListSupplier.roomtype_ForeignNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupply_NameHUNNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.supply_NameHUNColumn)
        End Function
        
        Public Sub Setsupply_NameHUNNull()
            Me(Me.tableisvPassengerListSupplier.supply_NameHUNColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupply_NameEngNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.supply_NameEngColumn)
        End Function
        
        Public Sub Setsupply_NameEngNull()
            Me(Me.tableisvPassengerListSupplier.supply_NameEngColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istranstype_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.transtype_NameColumn)
        End Function
        
        Public Sub Settranstype_NameNull()
            Me(Me.tableisvPassengerListSupplier.transtype_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istranstype_NameEngNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.transtype_NameEngColumn)
        End Function
        
        Public Sub Settranstype_NameEngNull()
            Me(Me.tableisvPassengerListSupplier.transtype_NameEngColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSzallasNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.SzallasColumn)
        End Function
        
        Public Sub SetSzallasNull()
            Me(Me.tableisvPassengerListSupplier.SzallasColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.accom_NameColumn)
        End Function
        
        Public Sub Setaccom_NameNull()
            Me(Me.tableisvPassengerListSupplier.accom_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.resturn_DateFromColumn)
        End Function
        
        Public Sub Setresturn_DateFromNull()
            Me(Me.tableisvPassengerListSupplier.resturn_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_DateToNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.resturn_DateToColumn)
        End Function
        
        Public Sub Setresturn_DateToNull()
            Me(Me.tableisvPassengerListSupplier.resturn_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.resturn_NameColumn)
        End Function
        
        Public Sub Setresturn_NameNull()
            Me(Me.tableisvPassengerListSupplier.resturn_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespassturn_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.respassturn_UniIdColumn)
        End Function
        
        Public Sub Setrespassturn_UniIdNull()
            Me(Me.tableisvPassengerListSupplier.respassturn_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSzallitoNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.SzallitoColumn)
        End Function
        
        Public Sub SetSzallitoNull()
            Me(Me.tableisvPassengerListSupplier.SzallitoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSzallitoNevNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.SzallitoNevColumn)
        End Function
        
        Public Sub SetSzallitoNevNull()
            Me(Me.tableisvPassengerListSupplier.SzallitoNevColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.resdet_DateFromColumn)
        End Function
        
        Public Sub Setresdet_DateFromNull()
            Me(Me.tableisvPassengerListSupplier.resdet_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_DateToNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.resdet_DateToColumn)
        End Function
        
        Public Sub Setresdet_DateToNull()
            Me(Me.tableisvPassengerListSupplier.resdet_DateToColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class isvPassengerListSupplierRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvPassengerListSupplierRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvPassengerListSupplierRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As isvPassengerListSupplierRow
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class isvReservationCashFlowDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnres_TechId As Global.System.Data.DataColumn
        
        Private columnres_UniId As Global.System.Data.DataColumn
        
        Private columnres_Number As Global.System.Data.DataColumn
        
        Private columnres_DateFrom As Global.System.Data.DataColumn
        
        Private columnres_DateTo As Global.System.Data.DataColumn
        
        Private columnres_PositionNumber As Global.System.Data.DataColumn
        
        Private columnres_client_TechId As Global.System.Data.DataColumn
        
        Private columnclient_Name As Global.System.Data.DataColumn
        
        Private columnoffice_Name As Global.System.Data.DataColumn
        
        Private columncatalog_Name As Global.System.Data.DataColumn
        
        Private columnres_catalog_UniId As Global.System.Data.DataColumn
        
        Private columnres_office_TechId As Global.System.Data.DataColumn
        
        Private columnprog_Name As Global.System.Data.DataColumn
        
        Private columnres_Price As Global.System.Data.DataColumn
        
        Private columnres_Discount As Global.System.Data.DataColumn
        
        Private columnres_ClientName As Global.System.Data.DataColumn
        
        Private columnres_Program As Global.System.Data.DataColumn
        
        Private columnres_program_UniId As Global.System.Data.DataColumn
        
        Private columncashrec_UniId As Global.System.Data.DataColumn
        
        Private columncashrec_inv_UniId As Global.System.Data.DataColumn
        
        Private columncashrec_tokentype_TechId As Global.System.Data.DataColumn
        
        Private columncashrec_Number As Global.System.Data.DataColumn
        
        Private columncashrec_curr_UniId As Global.System.Data.DataColumn
        
        Private columncashrec_PriceSum As Global.System.Data.DataColumn
        
        Private columncashrec_cashreg_UniId As Global.System.Data.DataColumn
        
        Private columncashreg_InOut As Global.System.Data.DataColumn
        
        Private columncashrec_supp_UniId As Global.System.Data.DataColumn
        
        Private columninv_UniId As Global.System.Data.DataColumn
        
        Private columninv_invtype_UniId As Global.System.Data.DataColumn
        
        Private columninv_paymode_UniId As Global.System.Data.DataColumn
        
        Private columninv_curr_UniId As Global.System.Data.DataColumn
        
        Private columninv_inv_UniId_Advance As Global.System.Data.DataColumn
        
        Private columninv_inv_UniId_Correction As Global.System.Data.DataColumn
        
        Private columninv_inv_UniId_Storno As Global.System.Data.DataColumn
        
        Private columninv_MakeOutDate As Global.System.Data.DataColumn
        
        Private columninv_Price As Global.System.Data.DataColumn
        
        Private columninv_PriceHUF As Global.System.Data.DataColumn
        
        Private columnpaymode_NameHun As Global.System.Data.DataColumn
        
        Private columncurr_Name As Global.System.Data.DataColumn
        
        Private columnErtekesitoKod As Global.System.Data.DataColumn
        
        Public Event isvReservationCashFlowRowChanging As isvReservationCashFlowRowChangeEventHandler
        
        Public Event isvReservationCashFlowRowDeleted As isvReservationCashFlowRowChangeEventHandler
        
        Public Event isvReservationCashFlowRowChanged As isvReservationCashFlowRowChangeEventHandler
        
        Public Event isvReservationCashFlowRowDeleting As isvReservationCashFlowRowChangeEventHandler
        
    End Class
    
End Class
