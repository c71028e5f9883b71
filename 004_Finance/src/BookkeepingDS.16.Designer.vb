Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_InvoiceCreditedRow
        Inherits Global.System.Data.DataRow
        
        Public Sub Setpretence_CenterViewNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_CenterViewColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_PlantCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.pretence_PlantCodeColumn)
        End Function
        
        Public Sub Setpretence_PlantCodeNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_PlantCodeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_PackageNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.pretence_PackageColumn)
        End Function
        
        Public Sub Setpretence_PackageNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_PackageColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Ispretype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.pretype_UniIdColumn)
        End Function
        
        Public Sub Setpretype_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.pretype_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Ispretype_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.pretype_SysActiveColumn)
        End Function
        
        Public Sub Setpretype_SysActiveNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.pretype_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Ispretype_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.pretype_NameColumn)
        End Function
        
        Public Sub Setpretype_NameNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.pretype_NameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isvat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.vat_UniIdColumn)
        End Function
        
        Public Sub Setvat_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.vat_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isvat_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.vat_TechIdColumn)
        End Function
        
        Public Sub Setvat_TechIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.vat_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isvat_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.vat_SysActiveColumn)
        End Function
        
        Public Sub Setvat_SysActiveNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.vat_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isvat_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.vat_NameColumn)
        End Function
        
        Public Sub Setvat_NameNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.vat_NameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isvat_MultiplyNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.vat_MultiplyColumn)
        End Function
        
        Public Sub Setvat_MultiplyNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.vat_MultiplyColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.curr_UniIdColumn)
        End Function
        
        Public Sub Setcurr_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.curr_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.curr_SysActiveColumn)
        End Function
        
        Public Sub Setcurr_SysActiveNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.curr_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.curr_NameColumn)
        End Function
        
        Public Sub Setcurr_NameNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.curr_NameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_LongNameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.curr_LongNameColumn)
        End Function
        
        Public Sub Setcurr_LongNameNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.curr_LongNameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_CentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.curr_CentColumn)
        End Function
        
        Public Sub Setcurr_CentNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.curr_CentColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscurrrate_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.currrate_UniIdColumn)
        End Function
        
        Public Sub Setcurrrate_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.currrate_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscurrrate_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.currrate_SysActiveColumn)
        End Function
        
        Public Sub Setcurrrate_SysActiveNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.currrate_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscurrrate_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.currrate_curr_UniIdColumn)
        End Function
        
        Public Sub Setcurrrate_curr_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.currrate_curr_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscurrrate_DateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.currrate_DateColumn)
        End Function
        
        Public Sub Setcurrrate_DateNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.currrate_DateColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscurrrate_RateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.currrate_RateColumn)
        End Function
        
        Public Sub Setcurrrate_RateNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.currrate_RateColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscurrrate_AmountNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.currrate_AmountColumn)
        End Function
        
        Public Sub Setcurrrate_AmountNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.currrate_AmountColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_UniIdColumn)
        End Function
        
        Public Sub Setclient_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_TechIdColumn)
        End Function
        
        Public Sub Setclient_TechIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_SysActiveColumn)
        End Function
        
        Public Sub Setclient_SysActiveNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_office_TechIdColumn)
        End Function
        
        Public Sub Setclient_office_TechIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_office_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_user_TechIdColumn)
        End Function
        
        Public Sub Setclient_user_TechIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_user_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_clienttype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_clienttype_UniIdColumn)
        End Function
        
        Public Sub Setclient_clienttype_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_clienttype_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_country_UniIdColumn)
        End Function
        
        Public Sub Setclient_country_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_country_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_trag_UniIdColumn)
        End Function
        
        Public Sub Setclient_trag_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_trag_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_NameColumn)
        End Function
        
        Public Sub Setclient_NameNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_NameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_CompressedNameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_CompressedNameColumn)
        End Function
        
        Public Sub Setclient_CompressedNameNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_CompressedNameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_CodeColumn)
        End Function
        
        Public Sub Setclient_CodeNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_CodeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_DateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_DateColumn)
        End Function
        
        Public Sub Setclient_DateNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_DateColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_KeepBookingClientCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_KeepBookingClientCodeColumn)
        End Function
        
        Public Sub Setclient_KeepBookingClientCodeNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_KeepBookingClientCodeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_ActiveColumn)
        End Function
        
        Public Sub Setclient_ActiveNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_ActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_TAXNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_TAXNumberColumn)
        End Function
        
        Public Sub Setclient_TAXNumberNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_TAXNumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_BankNameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_BankNameColumn)
        End Function
        
        Public Sub Setclient_BankNameNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_BankNameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ClientNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_ClientColumn)
        End Function
        
        Public Sub Setclient_ClientNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_ClientColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_SupplierNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_SupplierColumn)
        End Function
        
        Public Sub Setclient_SupplierNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_SupplierColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ClientBookingCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_ClientBookingCodeColumn)
        End Function
        
        Public Sub Setclient_ClientBookingCodeNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_ClientBookingCodeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_SupplierBookingCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_SupplierBookingCodeColumn)
        End Function
        
        Public Sub Setclient_SupplierBookingCodeNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_SupplierBookingCodeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_OrganizerNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_OrganizerColumn)
        End Function
        
        Public Sub Setclient_OrganizerNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_OrganizerColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ResellerNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_ResellerColumn)
        End Function
        
        Public Sub Setclient_ResellerNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_ResellerColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_OrganizerAgentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_OrganizerAgentColumn)
        End Function
        
        Public Sub Setclient_OrganizerAgentNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_OrganizerAgentColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_OrganizerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_OrganizerConsigneeColumn)
        End Function
        
        Public Sub Setclient_OrganizerConsigneeNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_OrganizerConsigneeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_OrganizerMixedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_OrganizerMixedColumn)
        End Function
        
        Public Sub Setclient_OrganizerMixedNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_OrganizerMixedColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ResellerAgentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_ResellerAgentColumn)
        End Function
        
        Public Sub Setclient_ResellerAgentNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_ResellerAgentColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ResellerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_ResellerConsigneeColumn)
        End Function
        
        Public Sub Setclient_ResellerConsigneeNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_ResellerConsigneeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ResellerMixedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_ResellerMixedColumn)
        End Function
        
        Public Sub Setclient_ResellerMixedNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_ResellerMixedColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_RepresentationNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_RepresentationColumn)
        End Function
        
        Public Sub Setclient_RepresentationNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_RepresentationColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_client_TechIdColumn)
        End Function
        
        Public Sub Setclient_client_TechIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_client_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_CommentColumn)
        End Function
        
        Public Sub Setclient_CommentNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_CommentColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_B2CNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_B2CColumn)
        End Function
        
        Public Sub Setclient_B2CNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_B2CColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_B2BNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_B2BColumn)
        End Function
        
        Public Sub Setclient_B2BNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_B2BColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ContactNameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_ContactNameColumn)
        End Function
        
        Public Sub Setclient_ContactNameNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_ContactNameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_ContactPhoneColumn)
        End Function
        
        Public Sub Setclient_ContactPhoneNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_ContactPhoneColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_DeliveredColumn)
        End Function
        
        Public Sub Setclient_DeliveredNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_DeliveredColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_airline_BSPCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_airline_BSPCodeColumn)
        End Function
        
        Public Sub Setclient_airline_BSPCodeNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_airline_BSPCodeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_PCCNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.client_PCCColumn)
        End Function
        
        Public Sub Setclient_PCCNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.client_PCCColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Ispaymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.paymode_UniIdColumn)
        End Function
        
        Public Sub Setpaymode_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.paymode_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.office_TechIdColumn)
        End Function
        
        Public Sub Setoffice_TechIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.office_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_cashregtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.cashreg_cashregtype_UniIdColumn)
        End Function
        
        Public Sub Setcashreg_cashregtype_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.cashreg_cashregtype_UniIdColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class isvBookkeeping_InvoiceCreditedRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvBookkeeping_InvoiceCreditedRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvBookkeeping_InvoiceCreditedRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As isvBookkeeping_InvoiceCreditedRow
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
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class istBookKeepingConfigDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnbookcfg_UniId As Global.System.Data.DataColumn
        
        Private columnbookcfg_Customer As Global.System.Data.DataColumn
        
        Private columnbookcfg_Customer_T As Global.System.Data.DataColumn
        
        Private columnbookcfg_Customer_Else As Global.System.Data.DataColumn
        
        Private columnbookcfg_Advance As Global.System.Data.DataColumn
        
        Private columnbookcfg_Advance_T As Global.System.Data.DataColumn
        
        Private columnbookcfg_Advance_K As Global.System.Data.DataColumn
        
        Private columnbookcfg_Advance_AFA As Global.System.Data.DataColumn
        
        Private columnbookcfg_ExternalCustomer As Global.System.Data.DataColumn
        
        Private columnbookcfg_ExternalCustomer_T As Global.System.Data.DataColumn
        
        Private columnbookcfg_ExternalCustomerRepr_T As Global.System.Data.DataColumn
        
        Private columnbookcfg_ExternalAdvance As Global.System.Data.DataColumn
        
        Private columnbookcfg_ExternalAdvance_T As Global.System.Data.DataColumn
        
        Private columnbookcfg_ExternalAdvance_K As Global.System.Data.DataColumn
        
        Private columnbookcfg_ExternalAdvance_AFA As Global.System.Data.DataColumn
        
        Private columnbookcfg_ExternalAdvanceRepr_T As Global.System.Data.DataColumn
        
        Private columnbookcfg_Supplier As Global.System.Data.DataColumn
        
        Private columnbookcfg_Supplier_T As Global.System.Data.DataColumn
        
        Private columnbookcfg_ExternalSupplier As Global.System.Data.DataColumn
        
        Private columnbookcfg_ExternalSupplier_T As Global.System.Data.DataColumn
        
        Private columnbookcfg_InvoiceOrBookingReference As Global.System.Data.DataColumn
        
        Private columnbookcfg_CheckBefore As Global.System.Data.DataColumn
        
        Private columnbookcfg_CloseAfter As Global.System.Data.DataColumn
        
        Private columnbookcfg_SettlementInterior As Global.System.Data.DataColumn
        
        Private columnbookcfg_SettlementInterior_T As Global.System.Data.DataColumn
        
        Private columnbookcfg_SettlementExterior As Global.System.Data.DataColumn
        
        Private columnbookcfg_SettlementExterior_T As Global.System.Data.DataColumn
        
        Private columnbookcfg_CustomerRegisterBook As Global.System.Data.DataColumn
        
        Private columnbookcfg_ExternalCustomerRegisterBook As Global.System.Data.DataColumn
        
        Private columnbookcfg_AdvanceRegisterBook As Global.System.Data.DataColumn
        
        Private columnbookcfg_ExternalAdvanceRegisterBook As Global.System.Data.DataColumn
        
        Private columnbookcfg_SupplierRegisterBook As Global.System.Data.DataColumn
        
        Private columnbookcfg_ExternalSupplierRegisterBook As Global.System.Data.DataColumn
        
        Private columnbookcfg_SettlementInteriorRegisterBook As Global.System.Data.DataColumn
        
        Private columnbookcfg_SettlementExteriorRegisterBook As Global.System.Data.DataColumn
        
        Private columnbookcfg_CustomerFlightTicketNumber As Global.System.Data.DataColumn
        
        Private columnbookcfg_CustomerTaxNumber As Global.System.Data.DataColumn
        
        Private columnbookcfg_CustomerRegFeeNumber As Global.System.Data.DataColumn
        
        Private columnbookcfg_SupplierFlightTicketNumber As Global.System.Data.DataColumn
        
        Private columnbookcfg_SupplierTaxNumber As Global.System.Data.DataColumn
        
        Private columnbookcfg_SupplierOutFlightTicketNumber As Global.System.Data.DataColumn
        
        Private columnbookcfg_SupplierOutTaxNumber As Global.System.Data.DataColumn
        
        Private columnbookcfg_AdvanceCredit As Global.System.Data.DataColumn
        
        Private columnbookcfg_InsuranceOnReservation As Global.System.Data.DataColumn
        
        Public Event istBookKeepingConfigRowChanged As istBookKeepingConfigRowChangeEventHandler
        
        Public Event istBookKeepingConfigRowChanging As istBookKeepingConfigRowChangeEventHandler
        
        Public Event istBookKeepingConfigRowDeleted As istBookKeepingConfigRowChangeEventHandler
        
    End Class
    
End Class
