Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvReservationPassengerRow
        Inherits Global.System.Data.DataRow
        
        Public Sub Setoffice_NorrivikCodeNull()
            Me(Me.tableisvReservationPassenger.office_NorrivikCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_TechIdColumn)
        End Function
        
        Public Sub Setuser_TechIdNull()
            Me(Me.tableisvReservationPassenger.user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_SysActiveColumn)
        End Function
        
        Public Sub Setuser_SysActiveNull()
            Me(Me.tableisvReservationPassenger.user_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_office_TechIdColumn)
        End Function
        
        Public Sub Setuser_office_TechIdNull()
            Me(Me.tableisvReservationPassenger.user_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_changeoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_changeoffice_TechIdColumn)
        End Function
        
        Public Sub Setuser_changeoffice_TechIdNull()
            Me(Me.tableisvReservationPassenger.user_changeoffice_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ChangeDateToNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_ChangeDateToColumn)
        End Function
        
        Public Sub Setuser_ChangeDateToNull()
            Me(Me.tableisvReservationPassenger.user_ChangeDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ChangeDateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_ChangeDateFromColumn)
        End Function
        
        Public Sub Setuser_ChangeDateFromNull()
            Me(Me.tableisvReservationPassenger.user_ChangeDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_LoginNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_LoginColumn)
        End Function
        
        Public Sub Setuser_LoginNull()
            Me(Me.tableisvReservationPassenger.user_LoginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_PasswordNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_PasswordColumn)
        End Function
        
        Public Sub Setuser_PasswordNull()
            Me(Me.tableisvReservationPassenger.user_PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_NameColumn)
        End Function
        
        Public Sub Setuser_NameNull()
            Me(Me.tableisvReservationPassenger.user_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_NickNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_NickColumn)
        End Function
        
        Public Sub Setuser_NickNull()
            Me(Me.tableisvReservationPassenger.user_NickColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_ActiveColumn)
        End Function
        
        Public Sub Setuser_ActiveNull()
            Me(Me.tableisvReservationPassenger.user_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_CodeColumn)
        End Function
        
        Public Sub Setuser_CodeNull()
            Me(Me.tableisvReservationPassenger.user_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ActivityNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_ActivityColumn)
        End Function
        
        Public Sub Setuser_ActivityNull()
            Me(Me.tableisvReservationPassenger.user_ActivityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_DateOfBirthNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_DateOfBirthColumn)
        End Function
        
        Public Sub Setuser_DateOfBirthNull()
            Me(Me.tableisvReservationPassenger.user_DateOfBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_BirthPlaceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_BirthPlaceColumn)
        End Function
        
        Public Sub Setuser_BirthPlaceNull()
            Me(Me.tableisvReservationPassenger.user_BirthPlaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_MotherNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_MotherNameColumn)
        End Function
        
        Public Sub Setuser_MotherNameNull()
            Me(Me.tableisvReservationPassenger.user_MotherNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_MaidenNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_MaidenNameColumn)
        End Function
        
        Public Sub Setuser_MaidenNameNull()
            Me(Me.tableisvReservationPassenger.user_MaidenNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_IDCardNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_IDCardNumberColumn)
        End Function
        
        Public Sub Setuser_IDCardNumberNull()
            Me(Me.tableisvReservationPassenger.user_IDCardNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_TAJNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_TAJNumberColumn)
        End Function
        
        Public Sub Setuser_TAJNumberNull()
            Me(Me.tableisvReservationPassenger.user_TAJNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_TaxNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_TaxNumberColumn)
        End Function
        
        Public Sub Setuser_TaxNumberNull()
            Me(Me.tableisvReservationPassenger.user_TaxNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_PensionOrgNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_PensionOrgColumn)
        End Function
        
        Public Sub Setuser_PensionOrgNull()
            Me(Me.tableisvReservationPassenger.user_PensionOrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_PensionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_PensionNumberColumn)
        End Function
        
        Public Sub Setuser_PensionNumberNull()
            Me(Me.tableisvReservationPassenger.user_PensionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_DateOfJoinNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_DateOfJoinColumn)
        End Function
        
        Public Sub Setuser_DateOfJoinNull()
            Me(Me.tableisvReservationPassenger.user_DateOfJoinColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_DateOfLeaveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_DateOfLeaveColumn)
        End Function
        
        Public Sub Setuser_DateOfLeaveNull()
            Me(Me.tableisvReservationPassenger.user_DateOfLeaveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_HolidaysNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_HolidaysColumn)
        End Function
        
        Public Sub Setuser_HolidaysNull()
            Me(Me.tableisvReservationPassenger.user_HolidaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_LocaleNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_LocaleColumn)
        End Function
        
        Public Sub Setuser_LocaleNull()
            Me(Me.tableisvReservationPassenger.user_LocaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_OrganizerNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_OrganizerColumn)
        End Function
        
        Public Sub Setuser_OrganizerNull()
            Me(Me.tableisvReservationPassenger.user_OrganizerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_DivisionNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_DivisionColumn)
        End Function
        
        Public Sub Setuser_DivisionNull()
            Me(Me.tableisvReservationPassenger.user_DivisionColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_RelnotesTimestampNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_RelnotesTimestampColumn)
        End Function
        
        Public Sub Setuser_RelnotesTimestampNull()
            Me(Me.tableisvReservationPassenger.user_RelnotesTimestampColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_AllOfficeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.user_AllOfficeColumn)
        End Function
        
        Public Sub Setuser_AllOfficeNull()
            Me(Me.tableisvReservationPassenger.user_AllOfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.curr_SysActiveColumn)
        End Function
        
        Public Sub Setcurr_SysActiveNull()
            Me(Me.tableisvReservationPassenger.curr_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.curr_NameColumn)
        End Function
        
        Public Sub Setcurr_NameNull()
            Me(Me.tableisvReservationPassenger.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_LongNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.curr_LongNameColumn)
        End Function
        
        Public Sub Setcurr_LongNameNull()
            Me(Me.tableisvReservationPassenger.curr_LongNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_CentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.curr_CentColumn)
        End Function
        
        Public Sub Setcurr_CentNull()
            Me(Me.tableisvReservationPassenger.curr_CentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.prog_SysActiveColumn)
        End Function
        
        Public Sub Setprog_SysActiveNull()
            Me(Me.tableisvReservationPassenger.prog_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.prog_NameColumn)
        End Function
        
        Public Sub Setprog_NameNull()
            Me(Me.tableisvReservationPassenger.prog_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_progtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.prog_progtype_UniIdColumn)
        End Function
        
        Public Sub Setprog_progtype_UniIdNull()
            Me(Me.tableisvReservationPassenger.prog_progtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_catalog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.prog_catalog_UniIdColumn)
        End Function
        
        Public Sub Setprog_catalog_UniIdNull()
            Me(Me.tableisvReservationPassenger.prog_catalog_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_B2BNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.prog_B2BColumn)
        End Function
        
        Public Sub Setprog_B2BNull()
            Me(Me.tableisvReservationPassenger.prog_B2BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_B2CNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.prog_B2CColumn)
        End Function
        
        Public Sub Setprog_B2CNull()
            Me(Me.tableisvReservationPassenger.prog_B2CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.prog_CodeColumn)
        End Function
        
        Public Sub Setprog_CodeNull()
            Me(Me.tableisvReservationPassenger.prog_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_WebHomePageNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.prog_WebHomePageColumn)
        End Function
        
        Public Sub Setprog_WebHomePageNull()
            Me(Me.tableisvReservationPassenger.prog_WebHomePageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_organizer_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.prog_organizer_UniIdColumn)
        End Function
        
        Public Sub Setprog_organizer_UniIdNull()
            Me(Me.tableisvReservationPassenger.prog_organizer_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_ServiceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.prog_ServiceColumn)
        End Function
        
        Public Sub Setprog_ServiceNull()
            Me(Me.tableisvReservationPassenger.prog_ServiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_TurnHandlerNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.prog_TurnHandlerColumn)
        End Function
        
        Public Sub Setprog_TurnHandlerNull()
            Me(Me.tableisvReservationPassenger.prog_TurnHandlerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.prog_ActiveColumn)
        End Function
        
        Public Sub Setprog_ActiveNull()
            Me(Me.tableisvReservationPassenger.prog_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.prog_CommentColumn)
        End Function
        
        Public Sub Setprog_CommentNull()
            Me(Me.tableisvReservationPassenger.prog_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_AllowMoreTurnNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.prog_AllowMoreTurnColumn)
        End Function
        
        Public Sub Setprog_AllowMoreTurnNull()
            Me(Me.tableisvReservationPassenger.prog_AllowMoreTurnColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_RoundtourNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.prog_RoundtourColumn)
        End Function
        
        Public Sub Setprog_RoundtourNull()
            Me(Me.tableisvReservationPassenger.prog_RoundtourColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_IsB2BNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.prog_IsB2BColumn)
        End Function
        
        Public Sub Setprog_IsB2BNull()
            Me(Me.tableisvReservationPassenger.prog_IsB2BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.prog_trag_UniIdColumn)
        End Function
        
        Public Sub Setprog_trag_UniIdNull()
            Me(Me.tableisvReservationPassenger.prog_trag_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_TechIdColumn)
        End Function
        
        Public Sub Setres_TechIdNull()
            Me(Me.tableisvReservationPassenger.res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_SysActiveColumn)
        End Function
        
        Public Sub Setres_SysActiveNull()
            Me(Me.tableisvReservationPassenger.res_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechId_TourOperatorNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_client_TechId_TourOperatorColumn)
        End Function
        
        Public Sub Setres_client_TechId_TourOperatorNull()
            Me(Me.tableisvReservationPassenger.res_client_TechId_TourOperatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechId_SalesNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_client_TechId_SalesColumn)
        End Function
        
        Public Sub Setres_client_TechId_SalesNull()
            Me(Me.tableisvReservationPassenger.res_client_TechId_SalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_user_TechIdColumn)
        End Function
        
        Public Sub Setres_user_TechIdNull()
            Me(Me.tableisvReservationPassenger.res_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_office_TechIdColumn)
        End Function
        
        Public Sub Setres_office_TechIdNull()
            Me(Me.tableisvReservationPassenger.res_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_curr_UniIdColumn)
        End Function
        
        Public Sub Setres_curr_UniIdNull()
            Me(Me.tableisvReservationPassenger.res_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_client_TechIdColumn)
        End Function
        
        Public Sub Setres_client_TechIdNull()
            Me(Me.tableisvReservationPassenger.res_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_resstat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_resstat_UniIdColumn)
        End Function
        
        Public Sub Setres_resstat_UniIdNull()
            Me(Me.tableisvReservationPassenger.res_resstat_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_restype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_restype_UniIdColumn)
        End Function
        
        Public Sub Setres_restype_UniIdNull()
            Me(Me.tableisvReservationPassenger.res_restype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_program_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_program_UniIdColumn)
        End Function
        
        Public Sub Setres_program_UniIdNull()
            Me(Me.tableisvReservationPassenger.res_program_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_catalog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_catalog_UniIdColumn)
        End Function
        
        Public Sub Setres_catalog_UniIdNull()
            Me(Me.tableisvReservationPassenger.res_catalog_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_transtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_transtype_UniIdColumn)
        End Function
        
        Public Sub Setres_transtype_UniIdNull()
            Me(Me.tableisvReservationPassenger.res_transtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_NumberColumn)
        End Function
        
        Public Sub Setres_NumberNull()
            Me(Me.tableisvReservationPassenger.res_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberSalesNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_NumberSalesColumn)
        End Function
        
        Public Sub Setres_NumberSalesNull()
            Me(Me.tableisvReservationPassenger.res_NumberSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_PositionNumberColumn)
        End Function
        
        Public Sub Setres_PositionNumberNull()
            Me(Me.tableisvReservationPassenger.res_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_DateFromColumn)
        End Function
        
        Public Sub Setres_DateFromNull()
            Me(Me.tableisvReservationPassenger.res_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateToNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_DateToColumn)
        End Function
        
        Public Sub Setres_DateToNull()
            Me(Me.tableisvReservationPassenger.res_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_BookingDateNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_BookingDateColumn)
        End Function
        
        Public Sub Setres_BookingDateNull()
            Me(Me.tableisvReservationPassenger.res_BookingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ConditionalDateNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_ConditionalDateColumn)
        End Function
        
        Public Sub Setres_ConditionalDateNull()
            Me(Me.tableisvReservationPassenger.res_ConditionalDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_DeadlineDateColumn)
        End Function
        
        Public Sub Setres_DeadlineDateNull()
            Me(Me.tableisvReservationPassenger.res_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_AdultNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_AdultColumn)
        End Function
        
        Public Sub Setres_AdultNull()
            Me(Me.tableisvReservationPassenger.res_AdultColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ChildNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_ChildColumn)
        End Function
        
        Public Sub Setres_ChildNull()
            Me(Me.tableisvReservationPassenger.res_ChildColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_InfantNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_InfantColumn)
        End Function
        
        Public Sub Setres_InfantNull()
            Me(Me.tableisvReservationPassenger.res_InfantColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_CommentColumn)
        End Function
        
        Public Sub Setres_CommentNull()
            Me(Me.tableisvReservationPassenger.res_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_PriceColumn)
        End Function
        
        Public Sub Setres_PriceNull()
            Me(Me.tableisvReservationPassenger.res_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_MarginNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_MarginColumn)
        End Function
        
        Public Sub Setres_MarginNull()
            Me(Me.tableisvReservationPassenger.res_MarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_BrokerageNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_BrokerageColumn)
        End Function
        
        Public Sub Setres_BrokerageNull()
            Me(Me.tableisvReservationPassenger.res_BrokerageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_DiscountColumn)
        End Function
        
        Public Sub Setres_DiscountNull()
            Me(Me.tableisvReservationPassenger.res_DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ContractPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_ContractPrintedColumn)
        End Function
        
        Public Sub Setres_ContractPrintedNull()
            Me(Me.tableisvReservationPassenger.res_ContractPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_VoucherPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_VoucherPrintedColumn)
        End Function
        
        Public Sub Setres_VoucherPrintedNull()
            Me(Me.tableisvReservationPassenger.res_VoucherPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_OrderFormPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_OrderFormPrintedColumn)
        End Function
        
        Public Sub Setres_OrderFormPrintedNull()
            Me(Me.tableisvReservationPassenger.res_OrderFormPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TravCondPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_TravCondPrintedColumn)
        End Function
        
        Public Sub Setres_TravCondPrintedNull()
            Me(Me.tableisvReservationPassenger.res_TravCondPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TravelTicketPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_TravelTicketPrintedColumn)
        End Function
        
        Public Sub Setres_TravelTicketPrintedNull()
            Me(Me.tableisvReservationPassenger.res_TravelTicketPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_ClientNameColumn)
        End Function
        
        Public Sub Setres_ClientNameNull()
            Me(Me.tableisvReservationPassenger.res_ClientNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_ClientPostCodeColumn)
        End Function
        
        Public Sub Setres_ClientPostCodeNull()
            Me(Me.tableisvReservationPassenger.res_ClientPostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientCityNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_ClientCityColumn)
        End Function
        
        Public Sub Setres_ClientCityNull()
            Me(Me.tableisvReservationPassenger.res_ClientCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientAddressNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.res_ClientAddressColumn)
        End Function
        
    End Class
    
End Class
