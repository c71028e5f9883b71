' Adds, to the reservation row of a typed DataSet, one check and one clearing setter per nullable
' column, covering fields prefixed user_, curr_, res_, resstat_, catalog_ and client_. Each check
' passes the column object from the row's table field to DataRow.IsNull. Each setter writes
' Convert.DBNull through the row's column indexer, so the matching check sees the change at once.
' No state is kept apart from the row's own values. Because the setters use the standard DataRow
' assignment, row state, edit blocks and column change events follow the usual DataSet rules.
Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvReservationRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Returns True only when the field holds DBNull. It reads the row without changing it,
        ''' raises no events and leaves RowState as it was.
        ''' </summary>
        Public Function Isuser_BirthPlaceNull() As Boolean
            ' The DataColumn overload avoids a lookup by name. The column object must belong to
            ' this row's table, and it does, because it comes from the row's own table field.
            Return Me.IsNull(Me.tableisvReservation.user_BirthPlaceColumn)
        End Function
        
        ''' <summary>
        ''' Clears the field by storing DBNull. An Unchanged row turns Modified, an Added row stays
        ''' Added, and a Detached row stays Detached until it is added to a table.
        ''' </summary>
        Public Sub Setuser_BirthPlaceNull()
            ' Convert.DBNull is DBNull.Value. The plain indexer assignment runs the table's
            ' ColumnChanging and ColumnChanged events, and their handlers can reject the change by
            ' throwing.
            Me(Me.tableisvReservation.user_BirthPlaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: on an Unchanged row with a name stored, this returns False. After
        ''' Setuser_MotherNameNull it returns True and RowState is Modified. RejectChanges then
        ''' restores the name, and this returns False again.
        ''' </summary>
        Public Function Isuser_MotherNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_MotherNameColumn)
        End Function
        
        ''' <summary>
        ''' If this column was defined with AllowDBNull set to False, the assignment fails with an
        ''' exception instead of clearing the field, so a setter here is not sure to succeed.
        ''' </summary>
        Public Sub Setuser_MotherNameNull()
            Me(Me.tableisvReservation.user_MotherNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Between BeginEdit and EndEdit, the DBNull written by the paired setter is only a
        ''' proposed value, yet this check already sees it. CancelEdit discards it, and the check
        ''' reverts.
        ''' </summary>
        Public Function Isuser_MaidenNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_MaidenNameColumn)
        End Function
        
        ''' <summary>
        ''' Once AcceptChanges runs on the row, its table or the DataSet, the stored DBNull becomes
        ''' the row's original value, and RejectChanges can no longer bring back the earlier value.
        ''' </summary>
        Public Sub Setuser_MaidenNameNull()
            Me(Me.tableisvReservation.user_MaidenNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' On a row whose RowState is Deleted the current values can no longer be read, so this
        ''' check throws instead of returning. Test RowState first when scanning rows with pending
        ''' deletions.
        ''' </summary>
        Public Function Isuser_IDCardNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_IDCardNumberColumn)
        End Function
        
        ''' <summary>
        ''' Assigning to a Deleted row throws as well, so this setter, like each other setter in the
        ''' class, needs a row that is not deleted.
        ''' </summary>
        Public Sub Setuser_IDCardNumberNull()
            Me(Me.tableisvReservation.user_IDCardNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each check reads only its own column. A True here says nothing about user_IDCardNumber
        ''' or user_TaxNumber, which have their own checks.
        ''' </summary>
        Public Function Isuser_TAJNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_TAJNumberColumn)
        End Function
        
        ''' <summary>
        ''' A row that was Unchanged before this setter ran is returned by GetChanges with
        ''' DataRowState.Modified until its changes are accepted.
        ''' </summary>
        Public Sub Setuser_TAJNumberNull()
            Me(Me.tableisvReservation.user_TAJNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_TaxNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_TaxNumberColumn)
        End Function
        
        Public Sub Setuser_TaxNumberNull()
            Me(Me.tableisvReservation.user_TaxNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' user_PensionOrg and user_PensionNumber are cleared independently. Calling one setter
        ''' leaves the other column holding whatever it had.
        ''' </summary>
        Public Function Isuser_PensionOrgNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_PensionOrgColumn)
        End Function
        
        Public Sub Setuser_PensionOrgNull()
            Me(Me.tableisvReservation.user_PensionOrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_PensionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_PensionNumberColumn)
        End Function
        
        Public Sub Setuser_PensionNumberNull()
            Me(Me.tableisvReservation.user_PensionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For a date column only DBNull counts as null. A stored DateTime.MinValue is a real
        ''' value, so this returns False for it.
        ''' </summary>
        Public Function Isuser_DateOfJoinNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_DateOfJoinColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the date stores DBNull, not DateTime.MinValue, so later readers see the field
        ''' as empty rather than as a very early date.
        ''' </summary>
        Public Sub Setuser_DateOfJoinNull()
            Me(Me.tableisvReservation.user_DateOfJoinColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A row may hold user_DateOfJoin while this column is DBNull. Each date is cleared by its
        ''' own setter, and nothing here ties the two together.
        ''' </summary>
        Public Function Isuser_DateOfLeaveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_DateOfLeaveColumn)
        End Function
        
        Public Sub Setuser_DateOfLeaveNull()
            Me(Me.tableisvReservation.user_DateOfLeaveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored 0 is a value, so this returns False for it. Only DBNull yields True, which
        ''' keeps zero apart from a field that was never filled.
        ''' </summary>
        Public Function Isuser_HolidaysNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_HolidaysColumn)
        End Function
        
        Public Sub Setuser_HolidaysNull()
            Me(Me.tableisvReservation.user_HolidaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_LocaleNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_LocaleColumn)
        End Function
        
        Public Sub Setuser_LocaleNull()
            Me(Me.tableisvReservation.user_LocaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_OrganizerNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_OrganizerColumn)
        End Function
        
        Public Sub Setuser_OrganizerNull()
            Me(Me.tableisvReservation.user_OrganizerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_DivisionNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_DivisionColumn)
        End Function
        
        Public Sub Setuser_DivisionNull()
            Me(Me.tableisvReservation.user_DivisionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A timestamp column follows the same rule: any stored instant reads as not null, and only
        ''' DBNull makes this return True.
        ''' </summary>
        Public Function Isuser_RelnotesTimestampNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_RelnotesTimestampColumn)
        End Function
        
        Public Sub Setuser_RelnotesTimestampNull()
            Me(Me.tableisvReservation.user_RelnotesTimestampColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A Boolean column has three states here. True and False are both values and make this
        ''' return False, while DBNull makes it return True.
        ''' </summary>
        Public Function Isuser_AllOfficeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_AllOfficeColumn)
        End Function
        
        Public Sub Setuser_AllOfficeNull()
            Me(Me.tableisvReservation.user_AllOfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_WorkTimeOnlyNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.user_WorkTimeOnlyColumn)
        End Function
        
        ''' <summary>
        ''' After this setter runs, the column holds neither True nor False, and only the paired
        ''' check reports that third state.
        ''' </summary>
        Public Sub Setuser_WorkTimeOnlyNull()
            Me(Me.tableisvReservation.user_WorkTimeOnlyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The curr_ columns sit in the same row as the res_ and client_ ones. This check and its
        ''' setter act on this row alone and touch no row in any other table.
        ''' </summary>
        Public Function Iscurr_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.curr_SysActiveColumn)
        End Function
        
        Public Sub Setcurr_SysActiveNull()
            Me(Me.tableisvReservation.curr_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.curr_NameColumn)
        End Function
        
        Public Sub Setcurr_NameNull()
            Me(Me.tableisvReservation.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_LongNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.curr_LongNameColumn)
        End Function
        
        Public Sub Setcurr_LongNameNull()
            Me(Me.tableisvReservation.curr_LongNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_CentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.curr_CentColumn)
        End Function
        
        Public Sub Setcurr_CentNull()
            Me(Me.tableisvReservation.curr_CentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' If res_TechId is part of the table's primary key or a unique constraint, that constraint
        ''' checks the DBNull stored here and may refuse it.
        ''' </summary>
        Public Function Isres_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_TechIdColumn)
        End Function
        
        Public Sub Setres_TechIdNull()
            Me(Me.tableisvReservation.res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_SysActiveColumn)
        End Function
        
        Public Sub Setres_SysActiveNull()
            Me(Me.tableisvReservation.res_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The tour-operator and sales client ids have separate checks, so a row can carry one and
        ''' not the other. Each setter clears exactly one of them.
        ''' </summary>
        Public Function Isres_client_TechId_TourOperatorNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_client_TechId_TourOperatorColumn)
        End Function
        
        Public Sub Setres_client_TechId_TourOperatorNull()
            Me(Me.tableisvReservation.res_client_TechId_TourOperatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechId_SalesNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_client_TechId_SalesColumn)
        End Function
        
        Public Sub Setres_client_TechId_SalesNull()
            Me(Me.tableisvReservation.res_client_TechId_SalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_user_TechIdColumn)
        End Function
        
        Public Sub Setres_user_TechIdNull()
            Me(Me.tableisvReservation.res_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_office_TechIdColumn)
        End Function
        
        Public Sub Setres_office_TechIdNull()
            Me(Me.tableisvReservation.res_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' If a DataRelation in the DataSet uses this column as its child key, clearing it leaves
        ''' the row without a parent in that relation, and GetParentRow for that relation returns
        ''' Nothing.
        ''' </summary>
        Public Function Isres_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_curr_UniIdColumn)
        End Function
        
        Public Sub Setres_curr_UniIdNull()
            Me(Me.tableisvReservation.res_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_client_TechIdColumn)
        End Function
        
        Public Sub Setres_client_TechIdNull()
            Me(Me.tableisvReservation.res_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_resstat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_resstat_UniIdColumn)
        End Function
        
        Public Sub Setres_resstat_UniIdNull()
            Me(Me.tableisvReservation.res_resstat_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_restype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_restype_UniIdColumn)
        End Function
        
        Public Sub Setres_restype_UniIdNull()
            Me(Me.tableisvReservation.res_restype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_program_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_program_UniIdColumn)
        End Function
        
        Public Sub Setres_program_UniIdNull()
            Me(Me.tableisvReservation.res_program_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_catalog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_catalog_UniIdColumn)
        End Function
        
        Public Sub Setres_catalog_UniIdNull()
            Me(Me.tableisvReservation.res_catalog_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_transtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_transtype_UniIdColumn)
        End Function
        
        Public Sub Setres_transtype_UniIdNull()
            Me(Me.tableisvReservation.res_transtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_NumberColumn)
        End Function
        
        Public Sub Setres_NumberNull()
            Me(Me.tableisvReservation.res_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberSalesNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_NumberSalesColumn)
        End Function
        
        Public Sub Setres_NumberSalesNull()
            Me(Me.tableisvReservation.res_NumberSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_PositionNumberColumn)
        End Function
        
        Public Sub Setres_PositionNumberNull()
            Me(Me.tableisvReservation.res_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each end of the date range is cleared on its own, so a row can hold res_DateFrom while
        ''' res_DateTo is DBNull. Code that subtracts the two has to test both checks first.
        ''' </summary>
        Public Function Isres_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_DateFromColumn)
        End Function
        
        Public Sub Setres_DateFromNull()
            Me(Me.tableisvReservation.res_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateToNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_DateToColumn)
        End Function
        
        ''' <summary>
        ''' Example: with res_DateFrom stored and Setres_DateToNull called, Isres_DateFromNull gives
        ''' False and Isres_DateToNull gives True.
        ''' </summary>
        Public Sub Setres_DateToNull()
            Me(Me.tableisvReservation.res_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_BookingDateNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_BookingDateColumn)
        End Function
        
        Public Sub Setres_BookingDateNull()
            Me(Me.tableisvReservation.res_BookingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ConditionalDateNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_ConditionalDateColumn)
        End Function
        
        Public Sub Setres_ConditionalDateNull()
            Me(Me.tableisvReservation.res_ConditionalDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Deadline, conditional and booking dates are separate columns. Clearing the deadline
        ''' neither clears nor moves the other two.
        ''' </summary>
        Public Function Isres_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_DeadlineDateColumn)
        End Function
        
        Public Sub Setres_DeadlineDateNull()
            Me(Me.tableisvReservation.res_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: with Adult 2, Child DBNull and Infant 0, this gives False, Isres_ChildNull
        ''' gives True and Isres_InfantNull gives False. A head count that treats null as zero
        ''' yields 2.
        ''' </summary>
        Public Function Isres_AdultNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_AdultColumn)
        End Function
        
        Public Sub Setres_AdultNull()
            Me(Me.tableisvReservation.res_AdultColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ChildNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_ChildColumn)
        End Function
        
        Public Sub Setres_ChildNull()
            Me(Me.tableisvReservation.res_ChildColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_InfantNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_InfantColumn)
        End Function
        
        Public Sub Setres_InfantNull()
            Me(Me.tableisvReservation.res_InfantColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_CommentColumn)
        End Function
        
        Public Sub Setres_CommentNull()
            Me(Me.tableisvReservation.res_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clearing res_Price leaves res_Margin, res_Brokerage and res_Discount unchanged, since
        ''' each setter writes exactly one column.
        ''' </summary>
        Public Function Isres_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_PriceColumn)
        End Function
        
        Public Sub Setres_PriceNull()
            Me(Me.tableisvReservation.res_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_MarginNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_MarginColumn)
        End Function
        
        Public Sub Setres_MarginNull()
            Me(Me.tableisvReservation.res_MarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_BrokerageNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_BrokerageColumn)
        End Function
        
        Public Sub Setres_BrokerageNull()
            Me(Me.tableisvReservation.res_BrokerageColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A discount of 0 is stored as a value and reads as not null, unlike a discount cleared by
        ''' the paired setter.
        ''' </summary>
        Public Function Isres_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_DiscountColumn)
        End Function
        
        Public Sub Setres_DiscountNull()
            Me(Me.tableisvReservation.res_DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each printed flag is independent. Setres_ContractPrintedNull leaves res_VoucherPrinted,
        ''' res_OrderFormPrinted and the other printed flags as they were.
        ''' </summary>
        Public Function Isres_ContractPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_ContractPrintedColumn)
        End Function
        
        Public Sub Setres_ContractPrintedNull()
            Me(Me.tableisvReservation.res_ContractPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_VoucherPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_VoucherPrintedColumn)
        End Function
        
        Public Sub Setres_VoucherPrintedNull()
            Me(Me.tableisvReservation.res_VoucherPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_OrderFormPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_OrderFormPrintedColumn)
        End Function
        
        Public Sub Setres_OrderFormPrintedNull()
            Me(Me.tableisvReservation.res_OrderFormPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TravCondPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_TravCondPrintedColumn)
        End Function
        
        Public Sub Setres_TravCondPrintedNull()
            Me(Me.tableisvReservation.res_TravCondPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TravelTicketPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_TravelTicketPrintedColumn)
        End Function
        
        Public Sub Setres_TravelTicketPrintedNull()
            Me(Me.tableisvReservation.res_TravelTicketPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The res_Client fields are separate columns from the client_ fields further down, so
        ''' clearing res_ClientName does not clear client_Name.
        ''' </summary>
        Public Function Isres_ClientNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_ClientNameColumn)
        End Function
        
        Public Sub Setres_ClientNameNull()
            Me(Me.tableisvReservation.res_ClientNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_ClientPostCodeColumn)
        End Function
        
        Public Sub Setres_ClientPostCodeNull()
            Me(Me.tableisvReservation.res_ClientPostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientCityNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_ClientCityColumn)
        End Function
        
        Public Sub Setres_ClientCityNull()
            Me(Me.tableisvReservation.res_ClientCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientAddressNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_ClientAddressColumn)
        End Function
        
        Public Sub Setres_ClientAddressNull()
            Me(Me.tableisvReservation.res_ClientAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientCountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_ClientCountry_UniIdColumn)
        End Function
        
        Public Sub Setres_ClientCountry_UniIdNull()
            Me(Me.tableisvReservation.res_ClientCountry_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: with only res_ClientMail stored, this check and those for mobile and fax return
        ''' True, while Isres_ClientMailNull returns False.
        ''' </summary>
        Public Function Isres_ClientPhoneNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_ClientPhoneColumn)
        End Function
        
        Public Sub Setres_ClientPhoneNull()
            Me(Me.tableisvReservation.res_ClientPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientMobileNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_ClientMobileColumn)
        End Function
        
        Public Sub Setres_ClientMobileNull()
            Me(Me.tableisvReservation.res_ClientMobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientFaxNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_ClientFaxColumn)
        End Function
        
        Public Sub Setres_ClientFaxNull()
            Me(Me.tableisvReservation.res_ClientFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientMailNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_ClientMailColumn)
        End Function
        
        Public Sub Setres_ClientMailNull()
            Me(Me.tableisvReservation.res_ClientMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ProgramNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_ProgramColumn)
        End Function
        
        Public Sub Setres_ProgramNull()
            Me(Me.tableisvReservation.res_ProgramColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ConfirmationPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_ConfirmationPrintedColumn)
        End Function
        
        ''' <summary>
        ''' Calling this setter twice in a row leaves the field DBNull both times. The second call
        ''' only runs the column change events again.
        ''' </summary>
        Public Sub Setres_ConfirmationPrintedNull()
            Me(Me.tableisvReservation.res_ConfirmationPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_SubNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_SubNumberColumn)
        End Function
        
        Public Sub Setres_SubNumberNull()
            Me(Me.tableisvReservation.res_SubNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_admin_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_admin_TechIdColumn)
        End Function
        
        Public Sub Setres_admin_TechIdNull()
            Me(Me.tableisvReservation.res_admin_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_orgstatus_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_orgstatus_UniIdColumn)
        End Function
        
        Public Sub Setres_orgstatus_UniIdNull()
            Me(Me.tableisvReservation.res_orgstatus_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_SeveralNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_SeveralColumn)
        End Function
        
        Public Sub Setres_SeveralNull()
            Me(Me.tableisvReservation.res_SeveralColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_AccomodationNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_AccomodationColumn)
        End Function
        
        Public Sub Setres_AccomodationNull()
            Me(Me.tableisvReservation.res_AccomodationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ResellerAgentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_ResellerAgentColumn)
        End Function
        
        Public Sub Setres_ResellerAgentNull()
            Me(Me.tableisvReservation.res_ResellerAgentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ResellerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_ResellerConsigneeColumn)
        End Function
        
        Public Sub Setres_ResellerConsigneeNull()
            Me(Me.tableisvReservation.res_ResellerConsigneeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_media_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_media_UniIdColumn)
        End Function
        
        Public Sub Setres_media_UniIdNull()
            Me(Me.tableisvReservation.res_media_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_StornoInsuranceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_StornoInsuranceColumn)
        End Function
        
        Public Sub Setres_StornoInsuranceNull()
            Me(Me.tableisvReservation.res_StornoInsuranceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_OnlyTransportNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_OnlyTransportColumn)
        End Function
        
        Public Sub Setres_OnlyTransportNull()
            Me(Me.tableisvReservation.res_OnlyTransportColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' res_StornoDate is separate from res_StornoInsurance. A row can carry the date while the
        ''' insurance column is DBNull, or the reverse.
        ''' </summary>
        Public Function Isres_StornoDateNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_StornoDateColumn)
        End Function
        
        Public Sub Setres_StornoDateNull()
            Me(Me.tableisvReservation.res_StornoDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' resstat_Name is separate from res_resstat_UniId. Clearing the name leaves the id in
        ''' place, so within one row the id can be set while the name is DBNull.
        ''' </summary>
        Public Function Isresstat_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.resstat_NameColumn)
        End Function
        
        Public Sub Setresstat_NameNull()
            Me(Me.tableisvReservation.resstat_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscatalog_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.catalog_NameColumn)
        End Function
        
        Public Sub Setcatalog_NameNull()
            Me(Me.tableisvReservation.catalog_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' client_UniId and client_TechId each have their own check, so a row can hold one id while
        ''' the other is DBNull.
        ''' </summary>
        Public Function Isclient_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_UniIdColumn)
        End Function
        
        Public Sub Setclient_UniIdNull()
            Me(Me.tableisvReservation.client_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_TechIdColumn)
        End Function
        
        Public Sub Setclient_TechIdNull()
            Me(Me.tableisvReservation.client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_SysActiveColumn)
        End Function
        
        Public Sub Setclient_SysActiveNull()
            Me(Me.tableisvReservation.client_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_office_TechIdColumn)
        End Function
        
        Public Sub Setclient_office_TechIdNull()
            Me(Me.tableisvReservation.client_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_user_TechIdColumn)
        End Function
        
        Public Sub Setclient_user_TechIdNull()
            Me(Me.tableisvReservation.client_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_clienttype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_clienttype_UniIdColumn)
        End Function
        
        Public Sub Setclient_clienttype_UniIdNull()
            Me(Me.tableisvReservation.client_clienttype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' client_country_UniId and res_ClientCountry_UniId are different columns, so their null
        ''' checks can give different answers for the same row.
        ''' </summary>
        Public Function Isclient_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_country_UniIdColumn)
        End Function
        
        Public Sub Setclient_country_UniIdNull()
            Me(Me.tableisvReservation.client_country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_trag_UniIdColumn)
        End Function
        
        Public Sub Setclient_trag_UniIdNull()
            Me(Me.tableisvReservation.client_trag_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_NameColumn)
        End Function
        
        Public Sub Setclient_NameNull()
            Me(Me.tableisvReservation.client_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_CompressedNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_CompressedNameColumn)
        End Function
        
        Public Sub Setclient_CompressedNameNull()
            Me(Me.tableisvReservation.client_CompressedNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_CodeColumn)
        End Function
        
        Public Sub Setclient_CodeNull()
            Me(Me.tableisvReservation.client_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_DateNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_DateColumn)
        End Function
        
        Public Sub Setclient_DateNull()
            Me(Me.tableisvReservation.client_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_KeepBookingClientCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_KeepBookingClientCodeColumn)
        End Function
        
        Public Sub Setclient_KeepBookingClientCodeNull()
            Me(Me.tableisvReservation.client_KeepBookingClientCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' client_Active and client_SysActive are separate columns with separate checks, so a row
        ''' can have one cleared and the other set.
        ''' </summary>
        Public Function Isclient_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_ActiveColumn)
        End Function
        
        Public Sub Setclient_ActiveNull()
            Me(Me.tableisvReservation.client_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like each check above, this returns True only when client_TAXNumber holds DBNull, and it
        ''' changes nothing in the row.
        ''' </summary>
        Public Function Isclient_TAXNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_TAXNumberColumn)
        End Function
        
    End Class
    
End Class
