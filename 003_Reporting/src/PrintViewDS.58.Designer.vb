Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvTimeTableRow
        Inherits Global.System.Data.DataRow
        
        Public Function Istimetab_workstatus_UniId2Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_workstatus_UniId2Column)
        End Function
        
        Public Sub Settimetab_workstatus_UniId2Null()
            Me(Me.tableisvTimeTable.timetab_workstatus_UniId2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istimetab_workstatus_UniId3Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_workstatus_UniId3Column)
        End Function
        
        Public Sub Settimetab_workstatus_UniId3Null()
            Me(Me.tableisvTimeTable.timetab_workstatus_UniId3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istimetab_workstatus_UniId4Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_workstatus_UniId4Column)
        End Function
        
        Public Sub Settimetab_workstatus_UniId4Null()
            Me(Me.tableisvTimeTable.timetab_workstatus_UniId4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istimetab_workstatus_UniId5Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_workstatus_UniId5Column)
        End Function
        
        Public Sub Settimetab_workstatus_UniId5Null()
            Me(Me.tableisvTimeTable.timetab_workstatus_UniId5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istimetab_workstatus_UniId6Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_workstatus_UniId6Column)
        End Function
        
        Public Sub Settimetab_workstatus_UniId6Null()
            Me(Me.tableisvTimeTable.timetab_workstatus_UniId6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istimetab_workstatus_UniId7Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_workstatus_UniId7Column)
        End Function
        
        Public Sub Settimetab_workstatus_UniId7Null()
            Me(Me.tableisvTimeTable.timetab_workstatus_UniId7Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istimetab_PrePostNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_PrePostColumn)
        End Function
        
        Public Sub Settimetab_PrePostNull()
            Me(Me.tableisvTimeTable.timetab_PrePostColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istimetab_RegDateNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.timetab_RegDateColumn)
        End Function
        
        Public Sub Settimetab_RegDateNull()
            Me(Me.tableisvTimeTable.timetab_RegDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_TechIdColumn)
        End Function
        
        Public Sub Setuser_TechIdNull()
            Me(Me.tableisvTimeTable.user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_SysActiveColumn)
        End Function
        
        Public Sub Setuser_SysActiveNull()
            Me(Me.tableisvTimeTable.user_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_office_TechIdColumn)
        End Function
        
        Public Sub Setuser_office_TechIdNull()
            Me(Me.tableisvTimeTable.user_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_changeoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_changeoffice_TechIdColumn)
        End Function
        
        Public Sub Setuser_changeoffice_TechIdNull()
            Me(Me.tableisvTimeTable.user_changeoffice_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ChangeDateToNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_ChangeDateToColumn)
        End Function
        
        Public Sub Setuser_ChangeDateToNull()
            Me(Me.tableisvTimeTable.user_ChangeDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ChangeDateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_ChangeDateFromColumn)
        End Function
        
        Public Sub Setuser_ChangeDateFromNull()
            Me(Me.tableisvTimeTable.user_ChangeDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_LoginNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_LoginColumn)
        End Function
        
        Public Sub Setuser_LoginNull()
            Me(Me.tableisvTimeTable.user_LoginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_PasswordNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_PasswordColumn)
        End Function
        
        Public Sub Setuser_PasswordNull()
            Me(Me.tableisvTimeTable.user_PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_NameColumn)
        End Function
        
        Public Sub Setuser_NameNull()
            Me(Me.tableisvTimeTable.user_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_NickNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_NickColumn)
        End Function
        
        Public Sub Setuser_NickNull()
            Me(Me.tableisvTimeTable.user_NickColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_ActiveColumn)
        End Function
        
        Public Sub Setuser_ActiveNull()
            Me(Me.tableisvTimeTable.user_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_CodeColumn)
        End Function
        
        Public Sub Setuser_CodeNull()
            Me(Me.tableisvTimeTable.user_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ActivityNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_ActivityColumn)
        End Function
        
        Public Sub Setuser_ActivityNull()
            Me(Me.tableisvTimeTable.user_ActivityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_DateOfBirthNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_DateOfBirthColumn)
        End Function
        
        Public Sub Setuser_DateOfBirthNull()
            Me(Me.tableisvTimeTable.user_DateOfBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_BirthPlaceNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_BirthPlaceColumn)
        End Function
        
        Public Sub Setuser_BirthPlaceNull()
            Me(Me.tableisvTimeTable.user_BirthPlaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_MotherNameNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_MotherNameColumn)
        End Function
        
        Public Sub Setuser_MotherNameNull()
            Me(Me.tableisvTimeTable.user_MotherNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_MaidenNameNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_MaidenNameColumn)
        End Function
        
        Public Sub Setuser_MaidenNameNull()
            Me(Me.tableisvTimeTable.user_MaidenNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_IDCardNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_IDCardNumberColumn)
        End Function
        
        Public Sub Setuser_IDCardNumberNull()
            Me(Me.tableisvTimeTable.user_IDCardNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_TAJNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_TAJNumberColumn)
        End Function
        
        Public Sub Setuser_TAJNumberNull()
            Me(Me.tableisvTimeTable.user_TAJNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_TaxNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_TaxNumberColumn)
        End Function
        
        Public Sub Setuser_TaxNumberNull()
            Me(Me.tableisvTimeTable.user_TaxNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_PensionOrgNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_PensionOrgColumn)
        End Function
        
        Public Sub Setuser_PensionOrgNull()
            Me(Me.tableisvTimeTable.user_PensionOrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_PensionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_PensionNumberColumn)
        End Function
        
        Public Sub Setuser_PensionNumberNull()
            Me(Me.tableisvTimeTable.user_PensionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_DateOfJoinNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_DateOfJoinColumn)
        End Function
        
        Public Sub Setuser_DateOfJoinNull()
            Me(Me.tableisvTimeTable.user_DateOfJoinColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_DateOfLeaveNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_DateOfLeaveColumn)
        End Function
        
        Public Sub Setuser_DateOfLeaveNull()
            Me(Me.tableisvTimeTable.user_DateOfLeaveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_HolidaysNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_HolidaysColumn)
        End Function
        
        Public Sub Setuser_HolidaysNull()
            Me(Me.tableisvTimeTable.user_HolidaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_LocaleNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_LocaleColumn)
        End Function
        
        Public Sub Setuser_LocaleNull()
            Me(Me.tableisvTimeTable.user_LocaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_OrganizerNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_OrganizerColumn)
        End Function
        
        Public Sub Setuser_OrganizerNull()
            Me(Me.tableisvTimeTable.user_OrganizerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_DivisionNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_DivisionColumn)
        End Function
        
        Public Sub Setuser_DivisionNull()
            Me(Me.tableisvTimeTable.user_DivisionColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_RelnotesTimestampNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_RelnotesTimestampColumn)
        End Function
        
        Public Sub Setuser_RelnotesTimestampNull()
            Me(Me.tableisvTimeTable.user_RelnotesTimestampColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_AllOfficeNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.user_AllOfficeColumn)
        End Function
        
        Public Sub Setuser_AllOfficeNull()
            Me(Me.tableisvTimeTable.user_AllOfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_TechIdColumn)
        End Function
        
        Public Sub Setoffice_TechIdNull()
            Me(Me.tableisvTimeTable.office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_SysActiveColumn)
        End Function
        
        Public Sub Setoffice_SysActiveNull()
            Me(Me.tableisvTimeTable.office_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_center_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_center_TechIdColumn)
        End Function
        
        Public Sub Setoffice_center_TechIdNull()
            Me(Me.tableisvTimeTable.office_center_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_NameColumn)
        End Function
        
        Public Sub Setoffice_NameNull()
            Me(Me.tableisvTimeTable.office_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_PostCodeColumn)
        End Function
        
        Public Sub Setoffice_PostCodeNull()
            Me(Me.tableisvTimeTable.office_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_CityColumn)
        End Function
        
        Public Sub Setoffice_CityNull()
            Me(Me.tableisvTimeTable.office_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_AddressColumn)
        End Function
        
        Public Sub Setoffice_AddressNull()
            Me(Me.tableisvTimeTable.office_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_TelephoneNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_TelephoneColumn)
        End Function
        
        Public Sub Setoffice_TelephoneNull()
            Me(Me.tableisvTimeTable.office_TelephoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_FaxNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_FaxColumn)
        End Function
        
        Public Sub Setoffice_FaxNull()
            Me(Me.tableisvTimeTable.office_FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_EmailNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_EmailColumn)
        End Function
        
        Public Sub Setoffice_EmailNull()
            Me(Me.tableisvTimeTable.office_EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_ContactNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_ContactColumn)
        End Function
        
        Public Sub Setoffice_ContactNull()
            Me(Me.tableisvTimeTable.office_ContactColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NUCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_NUCodeColumn)
        End Function
        
        Public Sub Setoffice_NUCodeNull()
            Me(Me.tableisvTimeTable.office_NUCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_IATANull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_IATAColumn)
        End Function
        
        Public Sub Setoffice_IATANull()
            Me(Me.tableisvTimeTable.office_IATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_ActiveColumn)
        End Function
        
        Public Sub Setoffice_ActiveNull()
            Me(Me.tableisvTimeTable.office_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_QUALARA_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_QUALARA_UniIdColumn)
        End Function
        
        Public Sub Setoffice_QUALARA_UniIdNull()
            Me(Me.tableisvTimeTable.office_QUALARA_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_trag_UniIdColumn)
        End Function
        
        Public Sub Setoffice_trag_UniIdNull()
            Me(Me.tableisvTimeTable.office_trag_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_PCCNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_PCCColumn)
        End Function
        
        Public Sub Setoffice_PCCNull()
            Me(Me.tableisvTimeTable.office_PCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_FilterFlightTicketsNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_FilterFlightTicketsColumn)
        End Function
        
        Public Sub Setoffice_FilterFlightTicketsNull()
            Me(Me.tableisvTimeTable.office_FilterFlightTicketsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_DefaultDiscountPercentNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_DefaultDiscountPercentColumn)
        End Function
        
        Public Sub Setoffice_DefaultDiscountPercentNull()
            Me(Me.tableisvTimeTable.office_DefaultDiscountPercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_DiscountModifiableNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_DiscountModifiableColumn)
        End Function
        
        Public Sub Setoffice_DiscountModifiableNull()
            Me(Me.tableisvTimeTable.office_DiscountModifiableColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpHostNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_SmtpHostColumn)
        End Function
        
        Public Sub Setoffice_SmtpHostNull()
            Me(Me.tableisvTimeTable.office_SmtpHostColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpPortNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_SmtpPortColumn)
        End Function
        
        Public Sub Setoffice_SmtpPortNull()
            Me(Me.tableisvTimeTable.office_SmtpPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpLoginNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_SmtpLoginColumn)
        End Function
        
        Public Sub Setoffice_SmtpLoginNull()
            Me(Me.tableisvTimeTable.office_SmtpLoginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpPasswordNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_SmtpPasswordColumn)
        End Function
        
        Public Sub Setoffice_SmtpPasswordNull()
            Me(Me.tableisvTimeTable.office_SmtpPasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpSubjectNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_SmtpSubjectColumn)
        End Function
        
        Public Sub Setoffice_SmtpSubjectNull()
            Me(Me.tableisvTimeTable.office_SmtpSubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpToNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_SmtpToColumn)
        End Function
        
        Public Sub Setoffice_SmtpToNull()
            Me(Me.tableisvTimeTable.office_SmtpToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_DefaultPrinterNameNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_DefaultPrinterNameColumn)
        End Function
        
        Public Sub Setoffice_DefaultPrinterNameNull()
            Me(Me.tableisvTimeTable.office_DefaultPrinterNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_DefaultPrinterTrayNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_DefaultPrinterTrayColumn)
        End Function
        
        Public Sub Setoffice_DefaultPrinterTrayNull()
            Me(Me.tableisvTimeTable.office_DefaultPrinterTrayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_BookkeepingCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_BookkeepingCodeColumn)
        End Function
        
        Public Sub Setoffice_BookkeepingCodeNull()
            Me(Me.tableisvTimeTable.office_BookkeepingCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_CanInsuranceFromReservationNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_CanInsuranceFromReservationColumn)
        End Function
        
        Public Sub Setoffice_CanInsuranceFromReservationNull()
            Me(Me.tableisvTimeTable.office_CanInsuranceFromReservationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_CanCancellationInsuranceNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.office_CanCancellationInsuranceColumn)
        End Function
        
        Public Sub Setoffice_CanCancellationInsuranceNull()
            Me(Me.tableisvTimeTable.office_CanCancellationInsuranceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isstatusname1Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.statusname1Column)
        End Function
        
        Public Sub Setstatusname1Null()
            Me(Me.tableisvTimeTable.statusname1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isstatusname2Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.statusname2Column)
        End Function
        
        Public Sub Setstatusname2Null()
            Me(Me.tableisvTimeTable.statusname2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isstatusname3Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.statusname3Column)
        End Function
        
        Public Sub Setstatusname3Null()
            Me(Me.tableisvTimeTable.statusname3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isstatusname4Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.statusname4Column)
        End Function
        
        Public Sub Setstatusname4Null()
            Me(Me.tableisvTimeTable.statusname4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isstatusname5Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.statusname5Column)
        End Function
        
        Public Sub Setstatusname5Null()
            Me(Me.tableisvTimeTable.statusname5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isstatusname6Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.statusname6Column)
        End Function
        
        Public Sub Setstatusname6Null()
            Me(Me.tableisvTimeTable.statusname6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isstatusname7Null() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.statusname7Column)
        End Function
        
        Public Sub Setstatusname7Null()
            Me(Me.tableisvTimeTable.statusname7Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUgyintezoNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.UgyintezoColumn)
        End Function
        
        Public Sub SetUgyintezoNull()
            Me(Me.tableisvTimeTable.UgyintezoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIrodaNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.IrodaColumn)
        End Function
        
        Public Sub SetIrodaNull()
            Me(Me.tableisvTimeTable.IrodaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHetSorszamNull() As Boolean
            Return Me.IsNull(Me.tableisvTimeTable.HetSorszamColumn)
        End Function
        
        Public Sub SetHetSorszamNull()
            Me(Me.tableisvTimeTable.HetSorszamColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class isvTimeTableRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvTimeTableRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvTimeTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As isvTimeTableRow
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
