Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvReservationDebitRow
        Inherits Global.System.Data.DataRow
        
        Public Sub Setoffice_PostCodeNull()
            Me(Me.tableisvReservationDebit.office_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_CityColumn)
        End Function
        
        Public Sub Setoffice_CityNull()
            Me(Me.tableisvReservationDebit.office_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_AddressColumn)
        End Function
        
        Public Sub Setoffice_AddressNull()
            Me(Me.tableisvReservationDebit.office_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_TelephoneNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_TelephoneColumn)
        End Function
        
        Public Sub Setoffice_TelephoneNull()
            Me(Me.tableisvReservationDebit.office_TelephoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_FaxNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_FaxColumn)
        End Function
        
        Public Sub Setoffice_FaxNull()
            Me(Me.tableisvReservationDebit.office_FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_EmailNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_EmailColumn)
        End Function
        
        Public Sub Setoffice_EmailNull()
            Me(Me.tableisvReservationDebit.office_EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_ContactNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_ContactColumn)
        End Function
        
        Public Sub Setoffice_ContactNull()
            Me(Me.tableisvReservationDebit.office_ContactColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NUCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_NUCodeColumn)
        End Function
        
        Public Sub Setoffice_NUCodeNull()
            Me(Me.tableisvReservationDebit.office_NUCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_IATANull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_IATAColumn)
        End Function
        
        Public Sub Setoffice_IATANull()
            Me(Me.tableisvReservationDebit.office_IATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_ActiveColumn)
        End Function
        
        Public Sub Setoffice_ActiveNull()
            Me(Me.tableisvReservationDebit.office_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_QUALARA_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_QUALARA_UniIdColumn)
        End Function
        
        Public Sub Setoffice_QUALARA_UniIdNull()
            Me(Me.tableisvReservationDebit.office_QUALARA_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_trag_UniIdColumn)
        End Function
        
        Public Sub Setoffice_trag_UniIdNull()
            Me(Me.tableisvReservationDebit.office_trag_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_PCCNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_PCCColumn)
        End Function
        
        Public Sub Setoffice_PCCNull()
            Me(Me.tableisvReservationDebit.office_PCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_FilterFlightTicketsNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_FilterFlightTicketsColumn)
        End Function
        
        Public Sub Setoffice_FilterFlightTicketsNull()
            Me(Me.tableisvReservationDebit.office_FilterFlightTicketsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_DefaultDiscountPercentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_DefaultDiscountPercentColumn)
        End Function
        
        Public Sub Setoffice_DefaultDiscountPercentNull()
            Me(Me.tableisvReservationDebit.office_DefaultDiscountPercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_DiscountModifiableNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_DiscountModifiableColumn)
        End Function
        
        Public Sub Setoffice_DiscountModifiableNull()
            Me(Me.tableisvReservationDebit.office_DiscountModifiableColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpHostNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_SmtpHostColumn)
        End Function
        
        Public Sub Setoffice_SmtpHostNull()
            Me(Me.tableisvReservationDebit.office_SmtpHostColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpPortNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_SmtpPortColumn)
        End Function
        
        Public Sub Setoffice_SmtpPortNull()
            Me(Me.tableisvReservationDebit.office_SmtpPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpLoginNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_SmtpLoginColumn)
        End Function
        
        Public Sub Setoffice_SmtpLoginNull()
            Me(Me.tableisvReservationDebit.office_SmtpLoginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpPasswordNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_SmtpPasswordColumn)
        End Function
        
        Public Sub Setoffice_SmtpPasswordNull()
            Me(Me.tableisvReservationDebit.office_SmtpPasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpSubjectNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_SmtpSubjectColumn)
        End Function
        
        Public Sub Setoffice_SmtpSubjectNull()
            Me(Me.tableisvReservationDebit.office_SmtpSubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpToNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_SmtpToColumn)
        End Function
        
        Public Sub Setoffice_SmtpToNull()
            Me(Me.tableisvReservationDebit.office_SmtpToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_DefaultPrinterNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_DefaultPrinterNameColumn)
        End Function
        
        Public Sub Setoffice_DefaultPrinterNameNull()
            Me(Me.tableisvReservationDebit.office_DefaultPrinterNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_DefaultPrinterTrayNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_DefaultPrinterTrayColumn)
        End Function
        
        Public Sub Setoffice_DefaultPrinterTrayNull()
            Me(Me.tableisvReservationDebit.office_DefaultPrinterTrayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_BookkeepingCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_BookkeepingCodeColumn)
        End Function
        
        Public Sub Setoffice_BookkeepingCodeNull()
            Me(Me.tableisvReservationDebit.office_BookkeepingCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_CanInsuranceFromReservationNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_CanInsuranceFromReservationColumn)
        End Function
        
        Public Sub Setoffice_CanInsuranceFromReservationNull()
            Me(Me.tableisvReservationDebit.office_CanInsuranceFromReservationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_CanCancellationInsuranceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_CanCancellationInsuranceColumn)
        End Function
        
        Public Sub Setoffice_CanCancellationInsuranceNull()
            Me(Me.tableisvReservationDebit.office_CanCancellationInsuranceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_AtlasCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_AtlasCodeColumn)
        End Function
        
        Public Sub Setoffice_AtlasCodeNull()
            Me(Me.tableisvReservationDebit.office_AtlasCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NorrivikCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_NorrivikCodeColumn)
        End Function
        
        Public Sub Setoffice_NorrivikCodeNull()
            Me(Me.tableisvReservationDebit.office_NorrivikCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_TechIdColumn)
        End Function
        
        Public Sub Setuser_TechIdNull()
            Me(Me.tableisvReservationDebit.user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_SysActiveColumn)
        End Function
        
        Public Sub Setuser_SysActiveNull()
            Me(Me.tableisvReservationDebit.user_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_office_TechIdColumn)
        End Function
        
        Public Sub Setuser_office_TechIdNull()
            Me(Me.tableisvReservationDebit.user_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_changeoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_changeoffice_TechIdColumn)
        End Function
        
        Public Sub Setuser_changeoffice_TechIdNull()
            Me(Me.tableisvReservationDebit.user_changeoffice_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ChangeDateToNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_ChangeDateToColumn)
        End Function
        
        Public Sub Setuser_ChangeDateToNull()
            Me(Me.tableisvReservationDebit.user_ChangeDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ChangeDateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_ChangeDateFromColumn)
        End Function
        
        Public Sub Setuser_ChangeDateFromNull()
            Me(Me.tableisvReservationDebit.user_ChangeDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_LoginNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_LoginColumn)
        End Function
        
        Public Sub Setuser_LoginNull()
            Me(Me.tableisvReservationDebit.user_LoginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_PasswordNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_PasswordColumn)
        End Function
        
        Public Sub Setuser_PasswordNull()
            Me(Me.tableisvReservationDebit.user_PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_NameColumn)
        End Function
        
        Public Sub Setuser_NameNull()
            Me(Me.tableisvReservationDebit.user_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_NickNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_NickColumn)
        End Function
        
        Public Sub Setuser_NickNull()
            Me(Me.tableisvReservationDebit.user_NickColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_ActiveColumn)
        End Function
        
        Public Sub Setuser_ActiveNull()
            Me(Me.tableisvReservationDebit.user_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_CodeColumn)
        End Function
        
        Public Sub Setuser_CodeNull()
            Me(Me.tableisvReservationDebit.user_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ActivityNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_ActivityColumn)
        End Function
        
        Public Sub Setuser_ActivityNull()
            Me(Me.tableisvReservationDebit.user_ActivityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_DateOfBirthNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_DateOfBirthColumn)
        End Function
        
        Public Sub Setuser_DateOfBirthNull()
            Me(Me.tableisvReservationDebit.user_DateOfBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_BirthPlaceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_BirthPlaceColumn)
        End Function
        
        Public Sub Setuser_BirthPlaceNull()
            Me(Me.tableisvReservationDebit.user_BirthPlaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_MotherNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_MotherNameColumn)
        End Function
        
        Public Sub Setuser_MotherNameNull()
            Me(Me.tableisvReservationDebit.user_MotherNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_MaidenNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_MaidenNameColumn)
        End Function
        
        Public Sub Setuser_MaidenNameNull()
            Me(Me.tableisvReservationDebit.user_MaidenNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_IDCardNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_IDCardNumberColumn)
        End Function
        
        Public Sub Setuser_IDCardNumberNull()
            Me(Me.tableisvReservationDebit.user_IDCardNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_TAJNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_TAJNumberColumn)
        End Function
        
        Public Sub Setuser_TAJNumberNull()
            Me(Me.tableisvReservationDebit.user_TAJNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_TaxNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_TaxNumberColumn)
        End Function
        
        Public Sub Setuser_TaxNumberNull()
            Me(Me.tableisvReservationDebit.user_TaxNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_PensionOrgNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_PensionOrgColumn)
        End Function
        
        Public Sub Setuser_PensionOrgNull()
            Me(Me.tableisvReservationDebit.user_PensionOrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_PensionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_PensionNumberColumn)
        End Function
        
        Public Sub Setuser_PensionNumberNull()
            Me(Me.tableisvReservationDebit.user_PensionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_DateOfJoinNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_DateOfJoinColumn)
        End Function
        
        Public Sub Setuser_DateOfJoinNull()
            Me(Me.tableisvReservationDebit.user_DateOfJoinColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_DateOfLeaveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_DateOfLeaveColumn)
        End Function
        
        Public Sub Setuser_DateOfLeaveNull()
            Me(Me.tableisvReservationDebit.user_DateOfLeaveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_HolidaysNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_HolidaysColumn)
        End Function
        
        Public Sub Setuser_HolidaysNull()
            Me(Me.tableisvReservationDebit.user_HolidaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_LocaleNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_LocaleColumn)
        End Function
        
        Public Sub Setuser_LocaleNull()
            Me(Me.tableisvReservationDebit.user_LocaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_OrganizerNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_OrganizerColumn)
        End Function
        
        Public Sub Setuser_OrganizerNull()
            Me(Me.tableisvReservationDebit.user_OrganizerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_DivisionNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_DivisionColumn)
        End Function
        
        Public Sub Setuser_DivisionNull()
            Me(Me.tableisvReservationDebit.user_DivisionColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_RelnotesTimestampNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_RelnotesTimestampColumn)
        End Function
        
        Public Sub Setuser_RelnotesTimestampNull()
            Me(Me.tableisvReservationDebit.user_RelnotesTimestampColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_AllOfficeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.user_AllOfficeColumn)
        End Function
        
        Public Sub Setuser_AllOfficeNull()
            Me(Me.tableisvReservationDebit.user_AllOfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.curr_SysActiveColumn)
        End Function
        
        Public Sub Setcurr_SysActiveNull()
            Me(Me.tableisvReservationDebit.curr_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.curr_NameColumn)
        End Function
        
        Public Sub Setcurr_NameNull()
            Me(Me.tableisvReservationDebit.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_LongNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.curr_LongNameColumn)
        End Function
        
        Public Sub Setcurr_LongNameNull()
            Me(Me.tableisvReservationDebit.curr_LongNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_CentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.curr_CentColumn)
        End Function
        
        Public Sub Setcurr_CentNull()
            Me(Me.tableisvReservationDebit.curr_CentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.prog_SysActiveColumn)
        End Function
        
        Public Sub Setprog_SysActiveNull()
            Me(Me.tableisvReservationDebit.prog_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.prog_NameColumn)
        End Function
        
        Public Sub Setprog_NameNull()
            Me(Me.tableisvReservationDebit.prog_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_progtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.prog_progtype_UniIdColumn)
        End Function
        
        Public Sub Setprog_progtype_UniIdNull()
            Me(Me.tableisvReservationDebit.prog_progtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_catalog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.prog_catalog_UniIdColumn)
        End Function
        
        Public Sub Setprog_catalog_UniIdNull()
            Me(Me.tableisvReservationDebit.prog_catalog_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_B2BNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.prog_B2BColumn)
        End Function
        
        Public Sub Setprog_B2BNull()
            Me(Me.tableisvReservationDebit.prog_B2BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_B2CNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.prog_B2CColumn)
        End Function
        
        Public Sub Setprog_B2CNull()
            Me(Me.tableisvReservationDebit.prog_B2CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.prog_CodeColumn)
        End Function
        
        Public Sub Setprog_CodeNull()
            Me(Me.tableisvReservationDebit.prog_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_WebHomePageNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.prog_WebHomePageColumn)
        End Function
        
        Public Sub Setprog_WebHomePageNull()
            Me(Me.tableisvReservationDebit.prog_WebHomePageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_organizer_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.prog_organizer_UniIdColumn)
        End Function
        
        Public Sub Setprog_organizer_UniIdNull()
            Me(Me.tableisvReservationDebit.prog_organizer_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_ServiceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.prog_ServiceColumn)
        End Function
        
        Public Sub Setprog_ServiceNull()
            Me(Me.tableisvReservationDebit.prog_ServiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_TurnHandlerNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.prog_TurnHandlerColumn)
        End Function
        
        Public Sub Setprog_TurnHandlerNull()
            Me(Me.tableisvReservationDebit.prog_TurnHandlerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.prog_ActiveColumn)
        End Function
        
        Public Sub Setprog_ActiveNull()
            Me(Me.tableisvReservationDebit.prog_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.prog_CommentColumn)
        End Function
        
        Public Sub Setprog_CommentNull()
            Me(Me.tableisvReservationDebit.prog_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_AllowMoreTurnNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.prog_AllowMoreTurnColumn)
        End Function
        
        Public Sub Setprog_AllowMoreTurnNull()
            Me(Me.tableisvReservationDebit.prog_AllowMoreTurnColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_RoundtourNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.prog_RoundtourColumn)
        End Function
        
        Public Sub Setprog_RoundtourNull()
            Me(Me.tableisvReservationDebit.prog_RoundtourColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_TechIdColumn)
        End Function
        
        Public Sub Setres_TechIdNull()
            Me(Me.tableisvReservationDebit.res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_SysActiveColumn)
        End Function
        
        Public Sub Setres_SysActiveNull()
            Me(Me.tableisvReservationDebit.res_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechId_TourOperatorNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_client_TechId_TourOperatorColumn)
        End Function
        
        Public Sub Setres_client_TechId_TourOperatorNull()
            Me(Me.tableisvReservationDebit.res_client_TechId_TourOperatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechId_SalesNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_client_TechId_SalesColumn)
        End Function
        
        Public Sub Setres_client_TechId_SalesNull()
            Me(Me.tableisvReservationDebit.res_client_TechId_SalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_user_TechIdColumn)
        End Function
        
        Public Sub Setres_user_TechIdNull()
            Me(Me.tableisvReservationDebit.res_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_office_TechIdColumn)
        End Function
        
        Public Sub Setres_office_TechIdNull()
            Me(Me.tableisvReservationDebit.res_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_curr_UniIdColumn)
        End Function
        
        Public Sub Setres_curr_UniIdNull()
            Me(Me.tableisvReservationDebit.res_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_client_TechIdColumn)
        End Function
        
        Public Sub Setres_client_TechIdNull()
            Me(Me.tableisvReservationDebit.res_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_resstat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_resstat_UniIdColumn)
        End Function
        
        Public Sub Setres_resstat_UniIdNull()
            Me(Me.tableisvReservationDebit.res_resstat_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_restype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_restype_UniIdColumn)
        End Function
        
        Public Sub Setres_restype_UniIdNull()
            Me(Me.tableisvReservationDebit.res_restype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_program_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.res_program_UniIdColumn)
        End Function
        
        Public Sub Setres_program_UniIdNull()
            Me(Me.tableisvReservationDebit.res_program_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
