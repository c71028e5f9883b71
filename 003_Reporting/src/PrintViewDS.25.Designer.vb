Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvSupplierRow
        Inherits Global.System.Data.DataRow
        
        Public Sub Setpaymode_NameEngNull()
            Me(Me.tableisvSupplier.paymode_NameEngColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispaymode_NameGerNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.paymode_NameGerColumn)
        End Function
        
        Public Sub Setpaymode_NameGerNull()
            Me(Me.tableisvSupplier.paymode_NameGerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispaymode_NameFrNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.paymode_NameFrColumn)
        End Function
        
        Public Sub Setpaymode_NameFrNull()
            Me(Me.tableisvSupplier.paymode_NameFrColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.curr_SysActiveColumn)
        End Function
        
        Public Sub Setcurr_SysActiveNull()
            Me(Me.tableisvSupplier.curr_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.curr_NameColumn)
        End Function
        
        Public Sub Setcurr_NameNull()
            Me(Me.tableisvSupplier.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_LongNameNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.curr_LongNameColumn)
        End Function
        
        Public Sub Setcurr_LongNameNull()
            Me(Me.tableisvSupplier.curr_LongNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_CentNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.curr_CentColumn)
        End Function
        
        Public Sub Setcurr_CentNull()
            Me(Me.tableisvSupplier.curr_CentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_UniIdColumn)
        End Function
        
        Public Sub Setres_UniIdNull()
            Me(Me.tableisvSupplier.res_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_TechIdColumn)
        End Function
        
        Public Sub Setres_TechIdNull()
            Me(Me.tableisvSupplier.res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_SysActiveColumn)
        End Function
        
        Public Sub Setres_SysActiveNull()
            Me(Me.tableisvSupplier.res_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechId_TourOperatorNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_client_TechId_TourOperatorColumn)
        End Function
        
        Public Sub Setres_client_TechId_TourOperatorNull()
            Me(Me.tableisvSupplier.res_client_TechId_TourOperatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechId_SalesNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_client_TechId_SalesColumn)
        End Function
        
        Public Sub Setres_client_TechId_SalesNull()
            Me(Me.tableisvSupplier.res_client_TechId_SalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_user_TechIdColumn)
        End Function
        
        Public Sub Setres_user_TechIdNull()
            Me(Me.tableisvSupplier.res_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_office_TechIdColumn)
        End Function
        
        Public Sub Setres_office_TechIdNull()
            Me(Me.tableisvSupplier.res_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_curr_UniIdColumn)
        End Function
        
        Public Sub Setres_curr_UniIdNull()
            Me(Me.tableisvSupplier.res_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_client_TechIdColumn)
        End Function
        
        Public Sub Setres_client_TechIdNull()
            Me(Me.tableisvSupplier.res_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_resstat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_resstat_UniIdColumn)
        End Function
        
        Public Sub Setres_resstat_UniIdNull()
            Me(Me.tableisvSupplier.res_resstat_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_restype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_restype_UniIdColumn)
        End Function
        
        Public Sub Setres_restype_UniIdNull()
            Me(Me.tableisvSupplier.res_restype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_program_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_program_UniIdColumn)
        End Function
        
        Public Sub Setres_program_UniIdNull()
            Me(Me.tableisvSupplier.res_program_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_catalog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_catalog_UniIdColumn)
        End Function
        
        Public Sub Setres_catalog_UniIdNull()
            Me(Me.tableisvSupplier.res_catalog_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_transtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_transtype_UniIdColumn)
        End Function
        
        Public Sub Setres_transtype_UniIdNull()
            Me(Me.tableisvSupplier.res_transtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_media_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_media_UniIdColumn)
        End Function
        
        Public Sub Setres_media_UniIdNull()
            Me(Me.tableisvSupplier.res_media_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_NumberColumn)
        End Function
        
        Public Sub Setres_NumberNull()
            Me(Me.tableisvSupplier.res_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberSalesNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_NumberSalesColumn)
        End Function
        
        Public Sub Setres_NumberSalesNull()
            Me(Me.tableisvSupplier.res_NumberSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_PositionNumberColumn)
        End Function
        
        Public Sub Setres_PositionNumberNull()
            Me(Me.tableisvSupplier.res_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_DateFromColumn)
        End Function
        
        Public Sub Setres_DateFromNull()
            Me(Me.tableisvSupplier.res_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateToNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_DateToColumn)
        End Function
        
        Public Sub Setres_DateToNull()
            Me(Me.tableisvSupplier.res_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_BookingDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_BookingDateColumn)
        End Function
        
        Public Sub Setres_BookingDateNull()
            Me(Me.tableisvSupplier.res_BookingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ConditionalDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_ConditionalDateColumn)
        End Function
        
        Public Sub Setres_ConditionalDateNull()
            Me(Me.tableisvSupplier.res_ConditionalDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_DeadlineDateColumn)
        End Function
        
        Public Sub Setres_DeadlineDateNull()
            Me(Me.tableisvSupplier.res_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_AdultNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_AdultColumn)
        End Function
        
        Public Sub Setres_AdultNull()
            Me(Me.tableisvSupplier.res_AdultColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ChildNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_ChildColumn)
        End Function
        
        Public Sub Setres_ChildNull()
            Me(Me.tableisvSupplier.res_ChildColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_InfantNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_InfantColumn)
        End Function
        
        Public Sub Setres_InfantNull()
            Me(Me.tableisvSupplier.res_InfantColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_CommentColumn)
        End Function
        
        Public Sub Setres_CommentNull()
            Me(Me.tableisvSupplier.res_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_PriceColumn)
        End Function
        
        Public Sub Setres_PriceNull()
            Me(Me.tableisvSupplier.res_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_MarginNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_MarginColumn)
        End Function
        
        Public Sub Setres_MarginNull()
            Me(Me.tableisvSupplier.res_MarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_BrokerageNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_BrokerageColumn)
        End Function
        
        Public Sub Setres_BrokerageNull()
            Me(Me.tableisvSupplier.res_BrokerageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_DiscountColumn)
        End Function
        
        Public Sub Setres_DiscountNull()
            Me(Me.tableisvSupplier.res_DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ContractPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_ContractPrintedColumn)
        End Function
        
        Public Sub Setres_ContractPrintedNull()
            Me(Me.tableisvSupplier.res_ContractPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_VoucherPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_VoucherPrintedColumn)
        End Function
        
        Public Sub Setres_VoucherPrintedNull()
            Me(Me.tableisvSupplier.res_VoucherPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_OrderFormPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_OrderFormPrintedColumn)
        End Function
        
        Public Sub Setres_OrderFormPrintedNull()
            Me(Me.tableisvSupplier.res_OrderFormPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TravCondPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_TravCondPrintedColumn)
        End Function
        
        Public Sub Setres_TravCondPrintedNull()
            Me(Me.tableisvSupplier.res_TravCondPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TravelTicketPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_TravelTicketPrintedColumn)
        End Function
        
        Public Sub Setres_TravelTicketPrintedNull()
            Me(Me.tableisvSupplier.res_TravelTicketPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientNameNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_ClientNameColumn)
        End Function
        
        Public Sub Setres_ClientNameNull()
            Me(Me.tableisvSupplier.res_ClientNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_ClientPostCodeColumn)
        End Function
        
        Public Sub Setres_ClientPostCodeNull()
            Me(Me.tableisvSupplier.res_ClientPostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientCityNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_ClientCityColumn)
        End Function
        
        Public Sub Setres_ClientCityNull()
            Me(Me.tableisvSupplier.res_ClientCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientAddressNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_ClientAddressColumn)
        End Function
        
        Public Sub Setres_ClientAddressNull()
            Me(Me.tableisvSupplier.res_ClientAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientCountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_ClientCountry_UniIdColumn)
        End Function
        
        Public Sub Setres_ClientCountry_UniIdNull()
            Me(Me.tableisvSupplier.res_ClientCountry_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientPhoneNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_ClientPhoneColumn)
        End Function
        
        Public Sub Setres_ClientPhoneNull()
            Me(Me.tableisvSupplier.res_ClientPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientMobileNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_ClientMobileColumn)
        End Function
        
        Public Sub Setres_ClientMobileNull()
            Me(Me.tableisvSupplier.res_ClientMobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientFaxNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_ClientFaxColumn)
        End Function
        
        Public Sub Setres_ClientFaxNull()
            Me(Me.tableisvSupplier.res_ClientFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientMailNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_ClientMailColumn)
        End Function
        
        Public Sub Setres_ClientMailNull()
            Me(Me.tableisvSupplier.res_ClientMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ProgramNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_ProgramColumn)
        End Function
        
        Public Sub Setres_ProgramNull()
            Me(Me.tableisvSupplier.res_ProgramColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ConfirmationPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_ConfirmationPrintedColumn)
        End Function
        
        Public Sub Setres_ConfirmationPrintedNull()
            Me(Me.tableisvSupplier.res_ConfirmationPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_SubNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_SubNumberColumn)
        End Function
        
        Public Sub Setres_SubNumberNull()
            Me(Me.tableisvSupplier.res_SubNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_admin_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_admin_TechIdColumn)
        End Function
        
        Public Sub Setres_admin_TechIdNull()
            Me(Me.tableisvSupplier.res_admin_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_orgstatus_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_orgstatus_UniIdColumn)
        End Function
        
        Public Sub Setres_orgstatus_UniIdNull()
            Me(Me.tableisvSupplier.res_orgstatus_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_SeveralNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_SeveralColumn)
        End Function
        
        Public Sub Setres_SeveralNull()
            Me(Me.tableisvSupplier.res_SeveralColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_AccomodationNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_AccomodationColumn)
        End Function
        
        Public Sub Setres_AccomodationNull()
            Me(Me.tableisvSupplier.res_AccomodationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ResellerAgentNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_ResellerAgentColumn)
        End Function
        
        Public Sub Setres_ResellerAgentNull()
            Me(Me.tableisvSupplier.res_ResellerAgentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ResellerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.res_ResellerConsigneeColumn)
        End Function
        
        Public Sub Setres_ResellerConsigneeNull()
            Me(Me.tableisvSupplier.res_ResellerConsigneeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOsszBeNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.OsszBeColumn)
        End Function
        
        Public Sub SetOsszBeNull()
            Me(Me.tableisvSupplier.OsszBeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOsszKiNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.OsszKiColumn)
        End Function
        
        Public Sub SetOsszKiNull()
            Me(Me.tableisvSupplier.OsszKiColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFizetveNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.FizetveColumn)
        End Function
        
        Public Sub SetFizetveNull()
            Me(Me.tableisvSupplier.FizetveColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class isvSupplierRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvSupplierRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvSupplierRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As isvSupplierRow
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
