Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvInvoiceRow
        Inherits Global.System.Data.DataRow
        
        Public Sub Setcurr_SysActiveNull()
            Me(Me.tableisvInvoice.curr_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.curr_NameColumn)
        End Function
        
        Public Sub Setcurr_NameNull()
            Me(Me.tableisvInvoice.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_LongNameNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.curr_LongNameColumn)
        End Function
        
        Public Sub Setcurr_LongNameNull()
            Me(Me.tableisvInvoice.curr_LongNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_CentNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.curr_CentColumn)
        End Function
        
        Public Sub Setcurr_CentNull()
            Me(Me.tableisvInvoice.curr_CentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_UniIdColumn)
        End Function
        
        Public Sub Setres_UniIdNull()
            Me(Me.tableisvInvoice.res_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_TechIdColumn)
        End Function
        
        Public Sub Setres_TechIdNull()
            Me(Me.tableisvInvoice.res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_SysActiveColumn)
        End Function
        
        Public Sub Setres_SysActiveNull()
            Me(Me.tableisvInvoice.res_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechId_TourOperatorNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_client_TechId_TourOperatorColumn)
        End Function
        
        Public Sub Setres_client_TechId_TourOperatorNull()
            Me(Me.tableisvInvoice.res_client_TechId_TourOperatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechId_SalesNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_client_TechId_SalesColumn)
        End Function
        
        Public Sub Setres_client_TechId_SalesNull()
            Me(Me.tableisvInvoice.res_client_TechId_SalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_user_TechIdColumn)
        End Function
        
        Public Sub Setres_user_TechIdNull()
            Me(Me.tableisvInvoice.res_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_office_TechIdColumn)
        End Function
        
        Public Sub Setres_office_TechIdNull()
            Me(Me.tableisvInvoice.res_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_curr_UniIdColumn)
        End Function
        
        Public Sub Setres_curr_UniIdNull()
            Me(Me.tableisvInvoice.res_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_client_TechIdColumn)
        End Function
        
        Public Sub Setres_client_TechIdNull()
            Me(Me.tableisvInvoice.res_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_resstat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_resstat_UniIdColumn)
        End Function
        
        Public Sub Setres_resstat_UniIdNull()
            Me(Me.tableisvInvoice.res_resstat_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_restype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_restype_UniIdColumn)
        End Function
        
        Public Sub Setres_restype_UniIdNull()
            Me(Me.tableisvInvoice.res_restype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_program_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_program_UniIdColumn)
        End Function
        
        Public Sub Setres_program_UniIdNull()
            Me(Me.tableisvInvoice.res_program_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_catalog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_catalog_UniIdColumn)
        End Function
        
        Public Sub Setres_catalog_UniIdNull()
            Me(Me.tableisvInvoice.res_catalog_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_transtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_transtype_UniIdColumn)
        End Function
        
        Public Sub Setres_transtype_UniIdNull()
            Me(Me.tableisvInvoice.res_transtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_media_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_media_UniIdColumn)
        End Function
        
        Public Sub Setres_media_UniIdNull()
            Me(Me.tableisvInvoice.res_media_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_NumberColumn)
        End Function
        
        Public Sub Setres_NumberNull()
            Me(Me.tableisvInvoice.res_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberSalesNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_NumberSalesColumn)
        End Function
        
        Public Sub Setres_NumberSalesNull()
            Me(Me.tableisvInvoice.res_NumberSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_PositionNumberColumn)
        End Function
        
        Public Sub Setres_PositionNumberNull()
            Me(Me.tableisvInvoice.res_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_DateFromColumn)
        End Function
        
        Public Sub Setres_DateFromNull()
            Me(Me.tableisvInvoice.res_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateToNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_DateToColumn)
        End Function
        
        Public Sub Setres_DateToNull()
            Me(Me.tableisvInvoice.res_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_BookingDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_BookingDateColumn)
        End Function
        
        Public Sub Setres_BookingDateNull()
            Me(Me.tableisvInvoice.res_BookingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ConditionalDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_ConditionalDateColumn)
        End Function
        
        Public Sub Setres_ConditionalDateNull()
            Me(Me.tableisvInvoice.res_ConditionalDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_DeadlineDateColumn)
        End Function
        
        Public Sub Setres_DeadlineDateNull()
            Me(Me.tableisvInvoice.res_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_AdultNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_AdultColumn)
        End Function
        
        Public Sub Setres_AdultNull()
            Me(Me.tableisvInvoice.res_AdultColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ChildNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_ChildColumn)
        End Function
        
        Public Sub Setres_ChildNull()
            Me(Me.tableisvInvoice.res_ChildColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_InfantNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_InfantColumn)
        End Function
        
        Public Sub Setres_InfantNull()
            Me(Me.tableisvInvoice.res_InfantColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_CommentColumn)
        End Function
        
        Public Sub Setres_CommentNull()
            Me(Me.tableisvInvoice.res_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_PriceColumn)
        End Function
        
        Public Sub Setres_PriceNull()
            Me(Me.tableisvInvoice.res_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_MarginNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_MarginColumn)
        End Function
        
        Public Sub Setres_MarginNull()
            Me(Me.tableisvInvoice.res_MarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_BrokerageNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_BrokerageColumn)
        End Function
        
        Public Sub Setres_BrokerageNull()
            Me(Me.tableisvInvoice.res_BrokerageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_DiscountColumn)
        End Function
        
        Public Sub Setres_DiscountNull()
            Me(Me.tableisvInvoice.res_DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ContractPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_ContractPrintedColumn)
        End Function
        
        Public Sub Setres_ContractPrintedNull()
            Me(Me.tableisvInvoice.res_ContractPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_VoucherPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_VoucherPrintedColumn)
        End Function
        
        Public Sub Setres_VoucherPrintedNull()
            Me(Me.tableisvInvoice.res_VoucherPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_OrderFormPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_OrderFormPrintedColumn)
        End Function
        
        Public Sub Setres_OrderFormPrintedNull()
            Me(Me.tableisvInvoice.res_OrderFormPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TravCondPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_TravCondPrintedColumn)
        End Function
        
        Public Sub Setres_TravCondPrintedNull()
            Me(Me.tableisvInvoice.res_TravCondPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TravelTicketPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_TravelTicketPrintedColumn)
        End Function
        
        Public Sub Setres_TravelTicketPrintedNull()
            Me(Me.tableisvInvoice.res_TravelTicketPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientNameNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_ClientNameColumn)
        End Function
        
        Public Sub Setres_ClientNameNull()
            Me(Me.tableisvInvoice.res_ClientNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_ClientPostCodeColumn)
        End Function
        
        Public Sub Setres_ClientPostCodeNull()
            Me(Me.tableisvInvoice.res_ClientPostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientCityNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_ClientCityColumn)
        End Function
        
        Public Sub Setres_ClientCityNull()
            Me(Me.tableisvInvoice.res_ClientCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientAddressNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_ClientAddressColumn)
        End Function
        
        Public Sub Setres_ClientAddressNull()
            Me(Me.tableisvInvoice.res_ClientAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientCountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_ClientCountry_UniIdColumn)
        End Function
        
        Public Sub Setres_ClientCountry_UniIdNull()
            Me(Me.tableisvInvoice.res_ClientCountry_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientPhoneNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_ClientPhoneColumn)
        End Function
        
        Public Sub Setres_ClientPhoneNull()
            Me(Me.tableisvInvoice.res_ClientPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientMobileNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_ClientMobileColumn)
        End Function
        
        Public Sub Setres_ClientMobileNull()
            Me(Me.tableisvInvoice.res_ClientMobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientFaxNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_ClientFaxColumn)
        End Function
        
        Public Sub Setres_ClientFaxNull()
            Me(Me.tableisvInvoice.res_ClientFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientMailNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_ClientMailColumn)
        End Function
        
        Public Sub Setres_ClientMailNull()
            Me(Me.tableisvInvoice.res_ClientMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ProgramNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_ProgramColumn)
        End Function
        
        Public Sub Setres_ProgramNull()
            Me(Me.tableisvInvoice.res_ProgramColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ConfirmationPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_ConfirmationPrintedColumn)
        End Function
        
        Public Sub Setres_ConfirmationPrintedNull()
            Me(Me.tableisvInvoice.res_ConfirmationPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_SubNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_SubNumberColumn)
        End Function
        
        Public Sub Setres_SubNumberNull()
            Me(Me.tableisvInvoice.res_SubNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_admin_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_admin_TechIdColumn)
        End Function
        
        Public Sub Setres_admin_TechIdNull()
            Me(Me.tableisvInvoice.res_admin_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_orgstatus_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_orgstatus_UniIdColumn)
        End Function
        
        Public Sub Setres_orgstatus_UniIdNull()
            Me(Me.tableisvInvoice.res_orgstatus_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_SeveralNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_SeveralColumn)
        End Function
        
        Public Sub Setres_SeveralNull()
            Me(Me.tableisvInvoice.res_SeveralColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_AccomodationNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_AccomodationColumn)
        End Function
        
        Public Sub Setres_AccomodationNull()
            Me(Me.tableisvInvoice.res_AccomodationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ResellerAgentNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_ResellerAgentColumn)
        End Function
        
        Public Sub Setres_ResellerAgentNull()
            Me(Me.tableisvInvoice.res_ResellerAgentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ResellerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.res_ResellerConsigneeColumn)
        End Function
        
        Public Sub Setres_ResellerConsigneeNull()
            Me(Me.tableisvInvoice.res_ResellerConsigneeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ismedia_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.media_UniIdColumn)
        End Function
        
        Public Sub Setmedia_UniIdNull()
            Me(Me.tableisvInvoice.media_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ismedia_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.media_SysActiveColumn)
        End Function
        
        Public Sub Setmedia_SysActiveNull()
            Me(Me.tableisvInvoice.media_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ismedia_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.media_NameColumn)
        End Function
        
        Public Sub Setmedia_NameNull()
            Me(Me.tableisvInvoice.media_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMediaNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.MediaColumn)
        End Function
        
        Public Sub SetMediaNull()
            Me(Me.tableisvInvoice.MediaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOsszBeNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.OsszBeColumn)
        End Function
        
        Public Sub SetOsszBeNull()
            Me(Me.tableisvInvoice.OsszBeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOsszKiNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.OsszKiColumn)
        End Function
        
        Public Sub SetOsszKiNull()
            Me(Me.tableisvInvoice.OsszKiColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFizetveNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.FizetveColumn)
        End Function
        
        Public Sub SetFizetveNull()
            Me(Me.tableisvInvoice.FizetveColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class isvInvoiceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvInvoiceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvInvoiceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As isvInvoiceRow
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
    Partial Public Class isvPassengerEmailsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTorzsszam As Global.System.Data.DataColumn
        
        Private columnpass_UniId As Global.System.Data.DataColumn
        
        Private columnpass_TechId As Global.System.Data.DataColumn
        
        Private columnpass_SysActive As Global.System.Data.DataColumn
        
        Private columnpass_Office_TechId As Global.System.Data.DataColumn
        
        Private columnpass_User_TechId As Global.System.Data.DataColumn
        
        Private columnpass_Code As Global.System.Data.DataColumn
        
        Private columnpass_FirstName As Global.System.Data.DataColumn
        
        Private columnpass_LastName As Global.System.Data.DataColumn
        
        Private columnpass_MotherName As Global.System.Data.DataColumn
        
        Private columnpass_Name As Global.System.Data.DataColumn
        
        Private columnpass_CompressedName As Global.System.Data.DataColumn
        
        Private columnpass_CertNumber As Global.System.Data.DataColumn
        
        Private columnpass_CertFillOutDate As Global.System.Data.DataColumn
        
        Private columnpass_CertExpDate As Global.System.Data.DataColumn
        
        Private columnpass_Comment As Global.System.Data.DataColumn
        
        Private columnpass_DateOfBirth As Global.System.Data.DataColumn
        
        Private columnpass_Etiquette As Global.System.Data.DataColumn
        
        Private columnpass_Date As Global.System.Data.DataColumn
        
        Private columnpass_Sex As Global.System.Data.DataColumn
        
        Private columnpass_Mister_UniId As Global.System.Data.DataColumn
        
        Private columnpass_MembershipCard As Global.System.Data.DataColumn
        
        Private columnpass_Media_UniId As Global.System.Data.DataColumn
        
        Private columnpass_Child As Global.System.Data.DataColumn
        
        Private columnpass_Banned As Global.System.Data.DataColumn
        
        Private columnpass_FirstTripDate As Global.System.Data.DataColumn
        
        Private columnpass_LastTripDate As Global.System.Data.DataColumn
        
        Private columnpass_TripCount As Global.System.Data.DataColumn
        
        Private columnpass_Client_TechId As Global.System.Data.DataColumn
        
        Private columnpass_Price As Global.System.Data.DataColumn
        
        Private columnpass_prefix_UniId As Global.System.Data.DataColumn
        
        Private columnUtasnev As Global.System.Data.DataColumn
        
        Private columnavail_UniId As Global.System.Data.DataColumn
        
        Private columnavail_AvailType As Global.System.Data.DataColumn
        
        Private columnavail_ForeignTable As Global.System.Data.DataColumn
        
        Private columnavail_ForeignId As Global.System.Data.DataColumn
        
        Private columnavail_PostCode As Global.System.Data.DataColumn
        
        Private columnavail_City As Global.System.Data.DataColumn
        
        Private columnavail_Address As Global.System.Data.DataColumn
        
        Private columnavail_Country_BackUp As Global.System.Data.DataColumn
        
        Private columnavail_Country As Global.System.Data.DataColumn
        
        Private columnavail_Prefix As Global.System.Data.DataColumn
        
        Private columnavail_Number As Global.System.Data.DataColumn
        
        Private columnavail_Internet As Global.System.Data.DataColumn
        
        Private columnavail_Contact As Global.System.Data.DataColumn
        
        Private columnavail_Spam As Global.System.Data.DataColumn
        
        Private columnavail_Home As Global.System.Data.DataColumn
        
        Private columnavail_Work As Global.System.Data.DataColumn
        
        Private columnavail_Invoice As Global.System.Data.DataColumn
        
        Private columnavail_Post As Global.System.Data.DataColumn
        
        Private columnavail_Mobile As Global.System.Data.DataColumn
        
        Private columnavail_Fax As Global.System.Data.DataColumn
        
        Private columnavail_WebPage As Global.System.Data.DataColumn
        
        Private columnavail_Mail As Global.System.Data.DataColumn
        
        Private columnmedia_UniId As Global.System.Data.DataColumn
        
        Private columnmedia_SysActive As Global.System.Data.DataColumn
        
        Private columnmedia_Name As Global.System.Data.DataColumn
        
        Private columnres_UniId As Global.System.Data.DataColumn
        
        Private columnres_TechId As Global.System.Data.DataColumn
        
        Private columnres_SysActive As Global.System.Data.DataColumn
        
        Private columnres_client_TechId_TourOperator As Global.System.Data.DataColumn
        
        Private columnres_client_TechId_Sales As Global.System.Data.DataColumn
        
        Private columnres_user_TechId As Global.System.Data.DataColumn
        
        Private columnres_office_TechId As Global.System.Data.DataColumn
        
        Private columnres_curr_UniId As Global.System.Data.DataColumn
        
        Private columnres_client_TechId As Global.System.Data.DataColumn
        
        Private columnres_resstat_UniId As Global.System.Data.DataColumn
        
        Private columnres_restype_UniId As Global.System.Data.DataColumn
        
        Private columnres_program_UniId As Global.System.Data.DataColumn
        
        Private columnres_catalog_UniId As Global.System.Data.DataColumn
        
        Private columnres_transtype_UniId As Global.System.Data.DataColumn
        
        Private columnres_media_UniId As Global.System.Data.DataColumn
        
        Private columnres_Number As Global.System.Data.DataColumn
        
        Private columnres_NumberSales As Global.System.Data.DataColumn
        
        Private columnres_PositionNumber As Global.System.Data.DataColumn
        
        Private columnres_DateFrom As Global.System.Data.DataColumn
        
        Private columnres_DateTo As Global.System.Data.DataColumn
        
        Private columnres_BookingDate As Global.System.Data.DataColumn
        
        Private columnres_ConditionalDate As Global.System.Data.DataColumn
        
        Private columnres_DeadlineDate As Global.System.Data.DataColumn
        
        Private columnres_Adult As Global.System.Data.DataColumn
        
        Private columnres_Child As Global.System.Data.DataColumn
        
        Private columnres_Infant As Global.System.Data.DataColumn
        
        Private columnres_Comment As Global.System.Data.DataColumn
        
        Private columnres_Price As Global.System.Data.DataColumn
        
        Private columnres_Margin As Global.System.Data.DataColumn
        
        Private columnres_Brokerage As Global.System.Data.DataColumn
        
        Private columnres_Discount As Global.System.Data.DataColumn
        
        Private columnres_ContractPrinted As Global.System.Data.DataColumn
        
        Private columnres_VoucherPrinted As Global.System.Data.DataColumn
        
        Private columnres_OrderFormPrinted As Global.System.Data.DataColumn
        
        Private columnres_TravCondPrinted As Global.System.Data.DataColumn
        
        Private columnres_TravelTicketPrinted As Global.System.Data.DataColumn
        
        Private columnres_ClientName As Global.System.Data.DataColumn
        
        Private columnres_ClientPostCode As Global.System.Data.DataColumn
        
        Private columnres_ClientCity As Global.System.Data.DataColumn
        
        Private columnres_ClientAddress As Global.System.Data.DataColumn
        
        Private columnres_ClientCountry_UniId As Global.System.Data.DataColumn
        
        Private columnres_ClientPhone As Global.System.Data.DataColumn
        
        Private columnres_ClientMobile As Global.System.Data.DataColumn
        
        Private columnres_ClientFax As Global.System.Data.DataColumn
        
        Private columnres_ClientMail As Global.System.Data.DataColumn
        
        Private columnres_Program As Global.System.Data.DataColumn
        
        Private columnres_ConfirmationPrinted As Global.System.Data.DataColumn
        
        Private columnres_SubNumber As Global.System.Data.DataColumn
        
        Private columnres_admin_TechId As Global.System.Data.DataColumn
        
        Private columnres_orgstatus_UniId As Global.System.Data.DataColumn
        
        Private columnres_Several As Global.System.Data.DataColumn
        
        Private columnres_Accomodation As Global.System.Data.DataColumn
        
        Private columnres_ResellerAgent As Global.System.Data.DataColumn
        
        Private columnres_ResellerConsignee As Global.System.Data.DataColumn
        
        Public Event isvPassengerEmailsRowChanging As isvPassengerEmailsRowChangeEventHandler
        
        Public Event isvPassengerEmailsRowDeleted As isvPassengerEmailsRowChangeEventHandler
        
        Public Event isvPassengerEmailsRowDeleting As isvPassengerEmailsRowChangeEventHandler
        
        Public Event isvPassengerEmailsRowChanged As isvPassengerEmailsRowChangeEventHandler
        
        Friend Sub New()
            MyBase.New("isvPassengerEmails")
            Me.InitClass
        End Sub
        
    End Class
    
End Class
