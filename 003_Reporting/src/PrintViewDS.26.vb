' Reports and clears database nulls, column by column, on one row of the isvPassengerListSupplier
' table of the PrintViewDS DataSet. Each Is…Null function hands the strongly typed column object,
' reached through the row's tableisvPassengerListSupplier reference, to DataRow.IsNull. Each
' Set…Null sub writes Convert.DBNull through the row's column indexer. The helpers share nothing
' but that table reference and the row's own storage, so they can be called in any order. A sub's
' write is seen at once by the matching function, and every helper touches exactly one column.
Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvPassengerListSupplierRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The indexer write runs the DataRow change machinery. A column whose AllowDBNull is False
        ''' rejects DBNull with NoNullAllowedException, at once or at EndEdit if BeginEdit is open.
        ''' Otherwise ColumnChanging and ColumnChanged fire on the table, and an Unchanged row
        ''' becomes Modified.
        ''' </summary>
        Public Sub Setrespass_mister_UniIdNull()
            Me(Me.tableisvPassengerListSupplier.respass_mister_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DataRow.IsNull reads the Default version. That is the proposed value while BeginEdit is
        ''' open, and the current value otherwise. A deleted row has neither, so the call throws
        ''' DeletedRowInaccessibleException rather than returning False.
        ''' </summary>
        Public Function Isrespass_accom_UniIdNull() As Boolean
            ' True comes back only for DBNull. A stored 0 or any other real value in this column
            ' gives False.
            Return Me.IsNull(Me.tableisvPassengerListSupplier.respass_accom_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Only the accom reference is cleared. The other respass_ columns keep their values, and
        ''' there is no grouped clear, so several columns need several calls.
        ''' </summary>
        Public Sub Setrespass_accom_UniIdNull()
            Me(Me.tableisvPassengerListSupplier.respass_accom_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Worked example: call Setrespass_insdet_UniIdNull on an Unchanged row holding 7 here.
        ''' This function then returns True and RowState reads Modified. RejectChanges would put 7
        ''' back, because the Original version still holds it.
        ''' </summary>
        Public Function Isrespass_insdet_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.respass_insdet_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' After this write, AcceptChanges makes DBNull the Original value as well. From then on
        ''' RejectChanges can no longer restore the earlier value.
        ''' </summary>
        Public Sub Setrespass_insdet_UniIdNull()
            Me(Me.tableisvPassengerListSupplier.respass_insdet_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The office_ columns sit side by side in this one row and are tested independently. A
        ''' null office_TechId does not make office_Name or any other office_ column null.
        ''' </summary>
        Public Function Isoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_TechIdColumn)
        End Function
        
        Public Sub Setoffice_TechIdNull()
            Me(Me.tableisvPassengerListSupplier.office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Option Strict is Off, so reading the raw value and assigning it to a Boolean or Integer
        ''' variable would attempt a late-bound conversion of DBNull at run time. That conversion
        ''' throws InvalidCastException, and checking here first avoids it.
        ''' </summary>
        Public Function Isoffice_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_SysActiveColumn)
        End Function
        
        ''' <summary>
        ''' A ColumnChanging handler receives DBNull as ProposedValue and may replace it. So after
        ''' this sub returns, the column holds whatever the handlers left, usually but not
        ''' necessarily DBNull.
        ''' </summary>
        Public Sub Setoffice_SysActiveNull()
            Me(Me.tableisvPassengerListSupplier.office_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Passing the DataColumn object skips the by-name lookup that the string overload of
        ''' IsNull needs, which matters when many rows are scanned.
        ''' </summary>
        Public Function Isoffice_center_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_center_TechIdColumn)
        End Function
        
        Public Sub Setoffice_center_TechIdNull()
            Me(Me.tableisvPassengerListSupplier.office_center_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_NameColumn)
        End Function
        
        Public Sub Setoffice_NameNull()
            Me(Me.tableisvPassengerListSupplier.office_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_PostCodeColumn)
        End Function
        
        ''' <summary>
        ''' PostCode, City and Address are cleared by three separate writes, each raising its own
        ''' ColumnChanged. Wrapping the calls in BeginEdit and EndEdit makes RowChanged fire once,
        ''' at EndEdit, instead of after every write.
        ''' </summary>
        Public Sub Setoffice_PostCodeNull()
            Me(Me.tableisvPassengerListSupplier.office_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_CityColumn)
        End Function
        
        Public Sub Setoffice_CityNull()
            Me(Me.tableisvPassengerListSupplier.office_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_AddressColumn)
        End Function
        
        Public Sub Setoffice_AddressNull()
            Me(Me.tableisvPassengerListSupplier.office_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_TelephoneNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_TelephoneColumn)
        End Function
        
        Public Sub Setoffice_TelephoneNull()
            Me(Me.tableisvPassengerListSupplier.office_TelephoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull checks that the column belongs to this row's table and throws ArgumentException
        ''' if it does not. Taking the column from the row's own table reference keeps that check
        ''' satisfied.
        ''' </summary>
        Public Function Isoffice_FaxNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_FaxColumn)
        End Function
        
        Public Sub Setoffice_FaxNull()
            Me(Me.tableisvPassengerListSupplier.office_FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_EmailNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_EmailColumn)
        End Function
        
        Public Sub Setoffice_EmailNull()
            Me(Me.tableisvPassengerListSupplier.office_EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_ContactNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_ContactColumn)
        End Function
        
        Public Sub Setoffice_ContactNull()
            Me(Me.tableisvPassengerListSupplier.office_ContactColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NUCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_NUCodeColumn)
        End Function
        
        Public Sub Setoffice_NUCodeNull()
            Me(Me.tableisvPassengerListSupplier.office_NUCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_IATANull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_IATAColumn)
        End Function
        
        Public Sub Setoffice_IATANull()
            Me(Me.tableisvPassengerListSupplier.office_IATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_ActiveColumn)
        End Function
        
        Public Sub Setoffice_ActiveNull()
            Me(Me.tableisvPassengerListSupplier.office_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_QUALARA_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_QUALARA_UniIdColumn)
        End Function
        
        Public Sub Setoffice_QUALARA_UniIdNull()
            Me(Me.tableisvPassengerListSupplier.office_QUALARA_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_trag_UniIdColumn)
        End Function
        
        Public Sub Setoffice_trag_UniIdNull()
            Me(Me.tableisvPassengerListSupplier.office_trag_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_PCCNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_PCCColumn)
        End Function
        
        Public Sub Setoffice_PCCNull()
            Me(Me.tableisvPassengerListSupplier.office_PCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_FilterFlightTicketsNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_FilterFlightTicketsColumn)
        End Function
        
        Public Sub Setoffice_FilterFlightTicketsNull()
            Me(Me.tableisvPassengerListSupplier.office_FilterFlightTicketsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Worked example: a stored discount of 0 gives False, because zero is a value. Only after
        ''' Setoffice_DefaultDiscountPercentNull does this return True.
        ''' </summary>
        Public Function Isoffice_DefaultDiscountPercentNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_DefaultDiscountPercentColumn)
        End Function
        
        Public Sub Setoffice_DefaultDiscountPercentNull()
            Me(Me.tableisvPassengerListSupplier.office_DefaultDiscountPercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_DiscountModifiableNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_DiscountModifiableColumn)
        End Function
        
        Public Sub Setoffice_DiscountModifiableNull()
            Me(Me.tableisvPassengerListSupplier.office_DiscountModifiableColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpHostNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_SmtpHostColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the host leaves port, login, password, subject and recipient in place. Code
        ''' that treats the mail settings as one unit must clear and test each column itself.
        ''' </summary>
        Public Sub Setoffice_SmtpHostNull()
            Me(Me.tableisvPassengerListSupplier.office_SmtpHostColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A port stored as 0 is not null here. Only DBNull makes this True, so a 0 must be handled
        ''' by the caller as an ordinary value.
        ''' </summary>
        Public Function Isoffice_SmtpPortNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_SmtpPortColumn)
        End Function
        
        Public Sub Setoffice_SmtpPortNull()
            Me(Me.tableisvPassengerListSupplier.office_SmtpPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpLoginNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_SmtpLoginColumn)
        End Function
        
        Public Sub Setoffice_SmtpLoginNull()
            Me(Me.tableisvPassengerListSupplier.office_SmtpLoginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpPasswordNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_SmtpPasswordColumn)
        End Function
        
        Public Sub Setoffice_SmtpPasswordNull()
            Me(Me.tableisvPassengerListSupplier.office_SmtpPasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpSubjectNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_SmtpSubjectColumn)
        End Function
        
        Public Sub Setoffice_SmtpSubjectNull()
            Me(Me.tableisvPassengerListSupplier.office_SmtpSubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpToNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_SmtpToColumn)
        End Function
        
        Public Sub Setoffice_SmtpToNull()
            Me(Me.tableisvPassengerListSupplier.office_SmtpToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_DefaultPrinterNameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_DefaultPrinterNameColumn)
        End Function
        
        Public Sub Setoffice_DefaultPrinterNameNull()
            Me(Me.tableisvPassengerListSupplier.office_DefaultPrinterNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_DefaultPrinterTrayNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_DefaultPrinterTrayColumn)
        End Function
        
        ''' <summary>
        ''' Printer name and tray are independent columns. A row can keep a tray after its name is
        ''' cleared, so both should be tested before either is used.
        ''' </summary>
        Public Sub Setoffice_DefaultPrinterTrayNull()
            Me(Me.tableisvPassengerListSupplier.office_DefaultPrinterTrayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_BookkeepingCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_BookkeepingCodeColumn)
        End Function
        
        Public Sub Setoffice_BookkeepingCodeNull()
            Me(Me.tableisvPassengerListSupplier.office_BookkeepingCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull here is neither True nor False. Code that wants a default for a missing flag has
        ''' to apply it itself, since this only reports the null.
        ''' </summary>
        Public Function Isoffice_CanInsuranceFromReservationNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_CanInsuranceFromReservationColumn)
        End Function
        
        Public Sub Setoffice_CanInsuranceFromReservationNull()
            Me(Me.tableisvPassengerListSupplier.office_CanInsuranceFromReservationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_CanCancellationInsuranceNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.office_CanCancellationInsuranceColumn)
        End Function
        
        Public Sub Setoffice_CanCancellationInsuranceNull()
            Me(Me.tableisvPassengerListSupplier.office_CanCancellationInsuranceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The user_ group is tested the same way. Each check reads only its own column of this
        ''' row, not any separate user table.
        ''' </summary>
        Public Function Isuser_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_TechIdColumn)
        End Function
        
        Public Sub Setuser_TechIdNull()
            Me(Me.tableisvPassengerListSupplier.user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_SysActiveColumn)
        End Function
        
        Public Sub Setuser_SysActiveNull()
            Me(Me.tableisvPassengerListSupplier.user_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_office_TechIdColumn)
        End Function
        
        Public Sub Setuser_office_TechIdNull()
            Me(Me.tableisvPassengerListSupplier.user_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The office and change-office references are separate columns, so clearing one keeps the
        ''' other. A row may hold a change office with no home office, or the reverse.
        ''' </summary>
        Public Function Isuser_changeoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_changeoffice_TechIdColumn)
        End Function
        
        Public Sub Setuser_changeoffice_TechIdNull()
            Me(Me.tableisvPassengerListSupplier.user_changeoffice_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ChangeDateToNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_ChangeDateToColumn)
        End Function
        
        Public Sub Setuser_ChangeDateToNull()
            Me(Me.tableisvPassengerListSupplier.user_ChangeDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clearing ChangeDateFrom leaves ChangeDateTo as it was. A row can therefore end with only
        ''' one end of the range set, and both functions should be consulted before the range is
        ''' used.
        ''' </summary>
        Public Function Isuser_ChangeDateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_ChangeDateFromColumn)
        End Function
        
        Public Sub Setuser_ChangeDateFromNull()
            Me(Me.tableisvPassengerListSupplier.user_ChangeDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_LoginNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_LoginColumn)
        End Function
        
        Public Sub Setuser_LoginNull()
            Me(Me.tableisvPassengerListSupplier.user_LoginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_PasswordNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_PasswordColumn)
        End Function
        
        Public Sub Setuser_PasswordNull()
            Me(Me.tableisvPassengerListSupplier.user_PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_NameColumn)
        End Function
        
        Public Sub Setuser_NameNull()
            Me(Me.tableisvPassengerListSupplier.user_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_NickNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_NickColumn)
        End Function
        
        Public Sub Setuser_NickNull()
            Me(Me.tableisvPassengerListSupplier.user_NickColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_ActiveColumn)
        End Function
        
        Public Sub Setuser_ActiveNull()
            ' Calling this twice stores DBNull again. The second write still goes through the
            ' indexer, so change events fire again and an Unchanged row is marked Modified even
            ' though the value did not differ.
            Me(Me.tableisvPassengerListSupplier.user_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_CodeColumn)
        End Function
        
        Public Sub Setuser_CodeNull()
            Me(Me.tableisvPassengerListSupplier.user_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ActivityNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_ActivityColumn)
        End Function
        
        Public Sub Setuser_ActivityNull()
            Me(Me.tableisvPassengerListSupplier.user_ActivityColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull is distinct from any stored date. A row holding DateTime.MinValue gives False
        ''' here, so such placeholder dates are not reported as null.
        ''' </summary>
        Public Function Isuser_DateOfBirthNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_DateOfBirthColumn)
        End Function
        
        Public Sub Setuser_DateOfBirthNull()
            Me(Me.tableisvPassengerListSupplier.user_DateOfBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_BirthPlaceNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_BirthPlaceColumn)
        End Function
        
        Public Sub Setuser_BirthPlaceNull()
            Me(Me.tableisvPassengerListSupplier.user_BirthPlaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_MotherNameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_MotherNameColumn)
        End Function
        
        Public Sub Setuser_MotherNameNull()
            Me(Me.tableisvPassengerListSupplier.user_MotherNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_MaidenNameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_MaidenNameColumn)
        End Function
        
        Public Sub Setuser_MaidenNameNull()
            Me(Me.tableisvPassengerListSupplier.user_MaidenNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_IDCardNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_IDCardNumberColumn)
        End Function
        
        Public Sub Setuser_IDCardNumberNull()
            Me(Me.tableisvPassengerListSupplier.user_IDCardNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_TAJNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_TAJNumberColumn)
        End Function
        
        Public Sub Setuser_TAJNumberNull()
            Me(Me.tableisvPassengerListSupplier.user_TAJNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_TaxNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_TaxNumberColumn)
        End Function
        
        Public Sub Setuser_TaxNumberNull()
            Me(Me.tableisvPassengerListSupplier.user_TaxNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_PensionOrgNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_PensionOrgColumn)
        End Function
        
        Public Sub Setuser_PensionOrgNull()
            Me(Me.tableisvPassengerListSupplier.user_PensionOrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_PensionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_PensionNumberColumn)
        End Function
        
        Public Sub Setuser_PensionNumberNull()
            Me(Me.tableisvPassengerListSupplier.user_PensionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_DateOfJoinNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_DateOfJoinColumn)
        End Function
        
        Public Sub Setuser_DateOfJoinNull()
            Me(Me.tableisvPassengerListSupplier.user_DateOfJoinColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_DateOfLeaveNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_DateOfLeaveColumn)
        End Function
        
        ''' <summary>
        ''' The join and leave dates clear independently. After Setuser_DateOfLeaveNull the join
        ''' date still holds its value and Isuser_DateOfJoinNull keeps returning False if it did
        ''' before.
        ''' </summary>
        Public Sub Setuser_DateOfLeaveNull()
            Me(Me.tableisvPassengerListSupplier.user_DateOfLeaveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_HolidaysNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_HolidaysColumn)
        End Function
        
        Public Sub Setuser_HolidaysNull()
            Me(Me.tableisvPassengerListSupplier.user_HolidaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_LocaleNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_LocaleColumn)
        End Function
        
        Public Sub Setuser_LocaleNull()
            Me(Me.tableisvPassengerListSupplier.user_LocaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_OrganizerNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_OrganizerColumn)
        End Function
        
        Public Sub Setuser_OrganizerNull()
            Me(Me.tableisvPassengerListSupplier.user_OrganizerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_DivisionNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_DivisionColumn)
        End Function
        
        Public Sub Setuser_DivisionNull()
            Me(Me.tableisvPassengerListSupplier.user_DivisionColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_RelnotesTimestampNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_RelnotesTimestampColumn)
        End Function
        
        Public Sub Setuser_RelnotesTimestampNull()
            Me(Me.tableisvPassengerListSupplier.user_RelnotesTimestampColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_AllOfficeNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.user_AllOfficeColumn)
        End Function
        
        Public Sub Setuser_AllOfficeNull()
            Me(Me.tableisvPassengerListSupplier.user_AllOfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The curr_ group follows the same pattern. Each helper reads or writes only the column
        ''' named in its call.
        ''' </summary>
        Public Function Iscurr_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.curr_SysActiveColumn)
        End Function
        
        Public Sub Setcurr_SysActiveNull()
            Me(Me.tableisvPassengerListSupplier.curr_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.curr_NameColumn)
        End Function
        
        Public Sub Setcurr_NameNull()
            Me(Me.tableisvPassengerListSupplier.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_LongNameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.curr_LongNameColumn)
        End Function
        
        Public Sub Setcurr_LongNameNull()
            Me(Me.tableisvPassengerListSupplier.curr_LongNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Worked example: a stored Cent of 0 gives False. After Setcurr_CentNull this gives True
        ''' until a value is written to the column again.
        ''' </summary>
        Public Function Iscurr_CentNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.curr_CentColumn)
        End Function
        
        Public Sub Setcurr_CentNull()
            Me(Me.tableisvPassengerListSupplier.curr_CentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The prog_ columns are checked one by one. A null prog_SysActive says nothing about
        ''' prog_Name or the other prog_ values in the same row.
        ''' </summary>
        Public Function Isprog_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.prog_SysActiveColumn)
        End Function
        
        Public Sub Setprog_SysActiveNull()
            Me(Me.tableisvPassengerListSupplier.prog_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.prog_NameColumn)
        End Function
        
        Public Sub Setprog_NameNull()
            Me(Me.tableisvPassengerListSupplier.prog_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_progtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.prog_progtype_UniIdColumn)
        End Function
        
        Public Sub Setprog_progtype_UniIdNull()
            Me(Me.tableisvPassengerListSupplier.prog_progtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_catalog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.prog_catalog_UniIdColumn)
        End Function
        
        Public Sub Setprog_catalog_UniIdNull()
            Me(Me.tableisvPassengerListSupplier.prog_catalog_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_B2BNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.prog_B2BColumn)
        End Function
        
        Public Sub Setprog_B2BNull()
            Me(Me.tableisvPassengerListSupplier.prog_B2BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' B2B and B2C are separate columns. One can be DBNull while the other holds a value, so
        ''' each needs its own check.
        ''' </summary>
        Public Function Isprog_B2CNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.prog_B2CColumn)
        End Function
        
        Public Sub Setprog_B2CNull()
            Me(Me.tableisvPassengerListSupplier.prog_B2CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.prog_CodeColumn)
        End Function
        
        Public Sub Setprog_CodeNull()
            Me(Me.tableisvPassengerListSupplier.prog_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_WebHomePageNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.prog_WebHomePageColumn)
        End Function
        
        Public Sub Setprog_WebHomePageNull()
            Me(Me.tableisvPassengerListSupplier.prog_WebHomePageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_organizer_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.prog_organizer_UniIdColumn)
        End Function
        
        Public Sub Setprog_organizer_UniIdNull()
            Me(Me.tableisvPassengerListSupplier.prog_organizer_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_ServiceNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.prog_ServiceColumn)
        End Function
        
        ''' <summary>
        ''' A DataView sorted or filtered on this column may reposition or drop the row once the
        ''' value becomes DBNull. DBNull compares lower than every value when the view sorts.
        ''' </summary>
        Public Sub Setprog_ServiceNull()
            Me(Me.tableisvPassengerListSupplier.prog_ServiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_TurnHandlerNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.prog_TurnHandlerColumn)
        End Function
        
        Public Sub Setprog_TurnHandlerNull()
            Me(Me.tableisvPassengerListSupplier.prog_TurnHandlerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.prog_ActiveColumn)
        End Function
        
        Public Sub Setprog_ActiveNull()
            Me(Me.tableisvPassengerListSupplier.prog_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.prog_CommentColumn)
        End Function
        
        Public Sub Setprog_CommentNull()
            Me(Me.tableisvPassengerListSupplier.prog_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_AllowMoreTurnNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.prog_AllowMoreTurnColumn)
        End Function
        
        Public Sub Setprog_AllowMoreTurnNull()
            Me(Me.tableisvPassengerListSupplier.prog_AllowMoreTurnColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The res_ group starts here. As elsewhere, the check uses the Default version, so inside
        ''' an open edit it reports the proposed value, not the committed one.
        ''' </summary>
        Public Function Isres_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_TechIdColumn)
        End Function
        
        Public Sub Setres_TechIdNull()
            Me(Me.tableisvPassengerListSupplier.res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_SysActiveColumn)
        End Function
        
        Public Sub Setres_SysActiveNull()
            Me(Me.tableisvPassengerListSupplier.res_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The tour-operator client reference is its own column, tested apart from the sales client
        ''' column that follows.
        ''' </summary>
        Public Function Isres_client_TechId_TourOperatorNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_client_TechId_TourOperatorColumn)
        End Function
        
        ''' <summary>
        ''' Only the tour-operator reference is cleared. The sales client column keeps whatever it
        ''' held.
        ''' </summary>
        Public Sub Setres_client_TechId_TourOperatorNull()
            Me(Me.tableisvPassengerListSupplier.res_client_TechId_TourOperatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports DBNull for the sales client column alone. It answers independently of the
        ''' tour-operator check, so either reference may be null while the other is set.
        ''' </summary>
        Public Function Isres_client_TechId_SalesNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.res_client_TechId_SalesColumn)
        End Function
        
    End Class
    
End Class
