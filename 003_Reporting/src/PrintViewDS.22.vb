' Extends the typed row of the reservation-without-invoice view with one pair of members per
' nullable column: a function that answers whether the row's value in that column is DBNull, and a
' sub that stores DBNull there. Each member fetches its DataColumn from the row's
' tableisvReservationWithoutInvoice reference and hands it to the standard DataRow null test or
' column indexer. All behaviour about versions, events and row state therefore comes from
' System.Data. The checks only read and each setter writes a single column, so the pairs share no
' state beyond the row itself and can be called in any order.
Partial Public Class PrintViewDS
    Inherits System.Data.DataSet
    
    Partial Public Class isvReservationWithoutInvoiceRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Answers through DataRow.IsNull, which reads the row's default version: the proposed
        ''' value while a BeginEdit is open, otherwise the current value. A deleted row has no
        ''' default version, so the call throws DeletedRowInaccessibleException rather than
        ''' returning False.
        ''' </summary>
        Public Function Isuser_ActivityNull() As Boolean
            ' Passing the DataColumn object rather than its name avoids a name lookup. The
            ' framework still checks that the column belongs to this row's table and throws
            ' ArgumentException if it does not.
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_ActivityColumn)
        End Function
        
        ''' <summary>
        ''' Writes through the row's column indexer, so the usual DataRow rules apply.
        ''' ColumnChanging and ColumnChanged fire on the table, and an Unchanged row becomes
        ''' Modified. The write throws if the column is read-only or has AllowDBNull set to False.
        ''' </summary>
        Public Sub Setuser_ActivityNull()
            ' System.Convert.DBNull is the same object as DBNull.Value, so what is stored here is
            ' exactly the marker that the matching Is...Null function tests for.
            Me(Me.tableisvReservationWithoutInvoice.user_ActivityColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Use this as a guard before converting the stored value. DBNull cannot be cast to a value
        ''' type such as Date or Integer, so converting without this check raises
        ''' InvalidCastException on exactly the rows where it returns True.
        ''' </summary>
        Public Function Isuser_DateOfBirthNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_DateOfBirthColumn)
        End Function
        
        ''' <summary>
        ''' Inside an open BeginEdit only the proposed value becomes DBNull. Isuser_DateOfBirthNull
        ''' reports True at once, but the current version keeps the old value until EndEdit, and
        ''' CancelEdit discards the change.
        ''' </summary>
        Public Sub Setuser_DateOfBirthNull()
            Me(Me.tableisvReservationWithoutInvoice.user_DateOfBirthColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reading has no side effects: the row state stays as it is and no column events fire, so
        ''' the check can be called freely while looping over the table's rows.
        ''' </summary>
        Public Function Isuser_BirthPlaceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_BirthPlaceColumn)
        End Function
        
        ''' <summary>
        ''' Calling this on a field that already holds DBNull leaves it DBNull;
        ''' Isuser_BirthPlaceNull returns True both before and after the call.
        ''' </summary>
        Public Sub Setuser_BirthPlaceNull()
            Me(Me.tableisvReservationWithoutInvoice.user_BirthPlaceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_MotherNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_MotherNameColumn)
        End Function
        
        Public Sub Setuser_MotherNameNull()
            Me(Me.tableisvReservationWithoutInvoice.user_MotherNameColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Comparing the raw value with Nothing does not replace this check. A DBNull field holds a
        ''' real object, so testing it with Is Nothing gives False where this function gives True.
        ''' </summary>
        Public Function Isuser_MaidenNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_MaidenNameColumn)
        End Function
        
        Public Sub Setuser_MaidenNameNull()
            Me(Me.tableisvReservationWithoutInvoice.user_MaidenNameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_IDCardNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_IDCardNumberColumn)
        End Function
        
        Public Sub Setuser_IDCardNumberNull()
            Me(Me.tableisvReservationWithoutInvoice.user_IDCardNumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_TAJNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_TAJNumberColumn)
        End Function
        
        Public Sub Setuser_TAJNumberNull()
            Me(Me.tableisvReservationWithoutInvoice.user_TAJNumberColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull accepts any column type, so the same test serves text, number and date columns
        ''' alike; the column's DataType plays no part in the answer.
        ''' </summary>
        Public Function Isuser_TaxNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_TaxNumberColumn)
        End Function
        
        Public Sub Setuser_TaxNumberNull()
            Me(Me.tableisvReservationWithoutInvoice.user_TaxNumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_PensionOrgNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_PensionOrgColumn)
        End Function
        
        Public Sub Setuser_PensionOrgNull()
            Me(Me.tableisvReservationWithoutInvoice.user_PensionOrgColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_PensionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_PensionNumberColumn)
        End Function
        
        Public Sub Setuser_PensionNumberNull()
            Me(Me.tableisvReservationWithoutInvoice.user_PensionNumberColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each date column is tested alone. A row with a value in user_DateOfJoin and DBNull in
        ''' user_DateOfLeave gives False here and True from Isuser_DateOfLeaveNull, so code that
        ''' uses both dates needs both checks to be False.
        ''' </summary>
        Public Function Isuser_DateOfJoinNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_DateOfJoinColumn)
        End Function
        
        Public Sub Setuser_DateOfJoinNull()
            Me(Me.tableisvReservationWithoutInvoice.user_DateOfJoinColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_DateOfLeaveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_DateOfLeaveColumn)
        End Function
        
        ''' <summary>
        ''' Clears only user_DateOfLeave; user_DateOfJoin and every other column keep their values,
        ''' because each setter in this class writes exactly one column.
        ''' </summary>
        Public Sub Setuser_DateOfLeaveNull()
            Me(Me.tableisvReservationWithoutInvoice.user_DateOfLeaveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_HolidaysNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_HolidaysColumn)
        End Function
        
        ''' <summary>
        ''' Besides the column events, the table raises RowChanging and RowChanged once the write
        ''' completes. A handler that throws in ColumnChanging stops the value from being stored.
        ''' </summary>
        Public Sub Setuser_HolidaysNull()
            Me(Me.tableisvReservationWithoutInvoice.user_HolidaysColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_LocaleNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_LocaleColumn)
        End Function
        
        Public Sub Setuser_LocaleNull()
            Me(Me.tableisvReservationWithoutInvoice.user_LocaleColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_OrganizerNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_OrganizerColumn)
        End Function
        
        Public Sub Setuser_OrganizerNull()
            Me(Me.tableisvReservationWithoutInvoice.user_OrganizerColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_DivisionNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_DivisionColumn)
        End Function
        
        Public Sub Setuser_DivisionNull()
            Me(Me.tableisvReservationWithoutInvoice.user_DivisionColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the default version only. To learn whether user_RelnotesTimestamp was DBNull
        ''' before the row's pending changes, the overload IsNull(column, DataRowVersion.Original)
        ''' is needed, and that overload throws for an Added row that has no original version.
        ''' </summary>
        Public Function Isuser_RelnotesTimestampNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_RelnotesTimestampColumn)
        End Function
        
        Public Sub Setuser_RelnotesTimestampNull()
            Me(Me.tableisvReservationWithoutInvoice.user_RelnotesTimestampColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_AllOfficeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.user_AllOfficeColumn)
        End Function
        
        ''' <summary>
        ''' The change stays pending until it is accepted. RejectChanges on the row brings back the
        ''' previous user_AllOffice value, while AcceptChanges makes DBNull the original value as
        ''' well.
        ''' </summary>
        Public Sub Setuser_AllOfficeNull()
            Me(Me.tableisvReservationWithoutInvoice.user_AllOfficeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets a caller tell three states apart: DBNull gives True here, while any stored value,
        ''' whether true or false, gives False. The field's own value must be read separately once
        ''' this returns False.
        ''' </summary>
        Public Function Iscurr_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.curr_SysActiveColumn)
        End Function
        
        Public Sub Setcurr_SysActiveNull()
            Me(Me.tableisvReservationWithoutInvoice.curr_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.curr_NameColumn)
        End Function
        
        Public Sub Setcurr_NameNull()
            Me(Me.tableisvReservationWithoutInvoice.curr_NameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_LongNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.curr_LongNameColumn)
        End Function
        
        Public Sub Setcurr_LongNameNull()
            Me(Me.tableisvReservationWithoutInvoice.curr_LongNameColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull tests for the DBNull marker only, never for a default value. If curr_Cent holds 0
        ''' the answer is False, and only an absent value gives True.
        ''' </summary>
        Public Function Iscurr_CentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.curr_CentColumn)
        End Function
        
        Public Sub Setcurr_CentNull()
            Me(Me.tableisvReservationWithoutInvoice.curr_CentColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_TechIdColumn)
        End Function
        
        ''' <summary>
        ''' Throws DeletedRowInaccessibleException on a deleted row, because the indexer refuses to
        ''' write to a row whose current version is gone; the same holds for every setter in this
        ''' class.
        ''' </summary>
        Public Sub Setres_TechIdNull()
            Me(Me.tableisvReservationWithoutInvoice.res_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_SysActiveColumn)
        End Function
        
        Public Sub Setres_SysActiveNull()
            Me(Me.tableisvReservationWithoutInvoice.res_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechId_TourOperatorNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_client_TechId_TourOperatorColumn)
        End Function
        
        Public Sub Setres_client_TechId_TourOperatorNull()
            Me(Me.tableisvReservationWithoutInvoice.res_client_TechId_TourOperatorColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechId_SalesNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_client_TechId_SalesColumn)
        End Function
        
        Public Sub Setres_client_TechId_SalesNull()
            Me(Me.tableisvReservationWithoutInvoice.res_client_TechId_SalesColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports only whether res_user_TechId is DBNull; it says nothing about the user_ columns
        ''' of the same row, which have their own checks.
        ''' </summary>
        Public Function Isres_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_user_TechIdColumn)
        End Function
        
        Public Sub Setres_user_TechIdNull()
            Me(Me.tableisvReservationWithoutInvoice.res_user_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_office_TechIdColumn)
        End Function
        
        Public Sub Setres_office_TechIdNull()
            Me(Me.tableisvReservationWithoutInvoice.res_office_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_curr_UniIdColumn)
        End Function
        
        Public Sub Setres_curr_UniIdNull()
            Me(Me.tableisvReservationWithoutInvoice.res_curr_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_client_TechIdColumn)
        End Function
        
        Public Sub Setres_client_TechIdNull()
            Me(Me.tableisvReservationWithoutInvoice.res_client_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_resstat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_resstat_UniIdColumn)
        End Function
        
        Public Sub Setres_resstat_UniIdNull()
            Me(Me.tableisvReservationWithoutInvoice.res_resstat_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_restype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_restype_UniIdColumn)
        End Function
        
        Public Sub Setres_restype_UniIdNull()
            Me(Me.tableisvReservationWithoutInvoice.res_restype_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_program_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_program_UniIdColumn)
        End Function
        
        Public Sub Setres_program_UniIdNull()
            Me(Me.tableisvReservationWithoutInvoice.res_program_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_catalog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_catalog_UniIdColumn)
        End Function
        
        Public Sub Setres_catalog_UniIdNull()
            Me(Me.tableisvReservationWithoutInvoice.res_catalog_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_transtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_transtype_UniIdColumn)
        End Function
        
        Public Sub Setres_transtype_UniIdNull()
            Me(Me.tableisvReservationWithoutInvoice.res_transtype_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_NumberColumn)
        End Function
        
        ''' <summary>
        ''' When the table enforces constraints, the write is checked as it happens. A column that
        ''' takes part in a primary key does not allow DBNull, so it cannot be cleared this way.
        ''' </summary>
        Public Sub Setres_NumberNull()
            Me(Me.tableisvReservationWithoutInvoice.res_NumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberSalesNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_NumberSalesColumn)
        End Function
        
        Public Sub Setres_NumberSalesNull()
            Me(Me.tableisvReservationWithoutInvoice.res_NumberSalesColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_PositionNumberColumn)
        End Function
        
        Public Sub Setres_PositionNumberNull()
            Me(Me.tableisvReservationWithoutInvoice.res_PositionNumberColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A DataView row filter written as res_DateFrom IS NULL selects the same rows for which
        ''' this check returns True, since both test the DBNull marker in the default version.
        ''' </summary>
        Public Function Isres_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_DateFromColumn)
        End Function
        
        Public Sub Setres_DateFromNull()
            Me(Me.tableisvReservationWithoutInvoice.res_DateFromColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateToNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_DateToColumn)
        End Function
        
        Public Sub Setres_DateToNull()
            Me(Me.tableisvReservationWithoutInvoice.res_DateToColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True for a Modified row whose current value is DBNull even when its original
        ''' value held something, because only the default version is read.
        ''' </summary>
        Public Function Isres_BookingDateNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_BookingDateColumn)
        End Function
        
        Public Sub Setres_BookingDateNull()
            Me(Me.tableisvReservationWithoutInvoice.res_BookingDateColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ConditionalDateNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_ConditionalDateColumn)
        End Function
        
        Public Sub Setres_ConditionalDateNull()
            Me(Me.tableisvReservationWithoutInvoice.res_ConditionalDateColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_DeadlineDateColumn)
        End Function
        
        Public Sub Setres_DeadlineDateNull()
            Me(Me.tableisvReservationWithoutInvoice.res_DeadlineDateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' With res_Adult 2, res_Child DBNull and res_Infant 1, adding the three raw values fails
        ''' on the DBNull. Testing each one with its own check and counting a True as 0 gives a
        ''' total of 2 + 0 + 1 = 3.
        ''' </summary>
        Public Function Isres_AdultNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_AdultColumn)
        End Function
        
        Public Sub Setres_AdultNull()
            Me(Me.tableisvReservationWithoutInvoice.res_AdultColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ChildNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_ChildColumn)
        End Function
        
        ''' <summary>
        ''' After this call Isres_ChildNull returns True while res_Adult and res_Infant keep their
        ''' values. In the example above, the total then becomes 2 + 0 + 1 = 3 whatever res_Child
        ''' held before.
        ''' </summary>
        Public Sub Setres_ChildNull()
            Me(Me.tableisvReservationWithoutInvoice.res_ChildColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_InfantNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_InfantColumn)
        End Function
        
        Public Sub Setres_InfantNull()
            Me(Me.tableisvReservationWithoutInvoice.res_InfantColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_CommentColumn)
        End Function
        
        Public Sub Setres_CommentNull()
            Me(Me.tableisvReservationWithoutInvoice.res_CommentColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_PriceColumn)
        End Function
        
        Public Sub Setres_PriceNull()
            Me(Me.tableisvReservationWithoutInvoice.res_PriceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_MarginNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_MarginColumn)
        End Function
        
        ''' <summary>
        ''' Clears only res_Margin. The amounts held in res_Price, res_Brokerage and res_Discount
        ''' are not recomputed or cleared, since nothing here links the columns.
        ''' </summary>
        Public Sub Setres_MarginNull()
            Me(Me.tableisvReservationWithoutInvoice.res_MarginColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_BrokerageNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_BrokerageColumn)
        End Function
        
        Public Sub Setres_BrokerageNull()
            Me(Me.tableisvReservationWithoutInvoice.res_BrokerageColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' With res_Price 100 and res_Discount DBNull, subtracting the raw values fails. After this
        ''' check returns True, a caller that uses 0 for the discount gets 100 - 0 = 100.
        ''' </summary>
        Public Function Isres_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_DiscountColumn)
        End Function
        
        Public Sub Setres_DiscountNull()
            Me(Me.tableisvReservationWithoutInvoice.res_DiscountColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each printed column has its own check, so True from this one tells nothing about
        ''' res_VoucherPrinted or the other printed columns, which must be tested separately.
        ''' </summary>
        Public Function Isres_ContractPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_ContractPrintedColumn)
        End Function
        
        Public Sub Setres_ContractPrintedNull()
            Me(Me.tableisvReservationWithoutInvoice.res_ContractPrintedColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_VoucherPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_VoucherPrintedColumn)
        End Function
        
        ''' <summary>
        ''' Moves the flag to its third state. Afterwards neither a true nor a false value is
        ''' stored, and only Isres_VoucherPrintedNull tells it apart.
        ''' </summary>
        Public Sub Setres_VoucherPrintedNull()
            Me(Me.tableisvReservationWithoutInvoice.res_VoucherPrintedColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_OrderFormPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_OrderFormPrintedColumn)
        End Function
        
        Public Sub Setres_OrderFormPrintedNull()
            Me(Me.tableisvReservationWithoutInvoice.res_OrderFormPrintedColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_TravCondPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_TravCondPrintedColumn)
        End Function
        
        Public Sub Setres_TravCondPrintedNull()
            Me(Me.tableisvReservationWithoutInvoice.res_TravCondPrintedColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_TravelTicketPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_TravelTicketPrintedColumn)
        End Function
        
        ''' <summary>
        ''' After this write the row shows up in DataSet.GetChanges and in a DataAdapter update as
        ''' Modified. A row that was Added stays Added instead.
        ''' </summary>
        Public Sub Setres_TravelTicketPrintedNull()
            Me(Me.tableisvReservationWithoutInvoice.res_TravelTicketPrintedColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' res_ClientName is independent of the client_ columns of the same row, so a True here
        ''' does not mean that those fields are DBNull.
        ''' </summary>
        Public Function Isres_ClientNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_ClientNameColumn)
        End Function
        
        Public Sub Setres_ClientNameNull()
            Me(Me.tableisvReservationWithoutInvoice.res_ClientNameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_ClientPostCodeColumn)
        End Function
        
        Public Sub Setres_ClientPostCodeNull()
            Me(Me.tableisvReservationWithoutInvoice.res_ClientPostCodeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Works the same for a row reached through a DataView: the DataRowView's Row property
        ''' yields this row, and the check reads the same default version.
        ''' </summary>
        Public Function Isres_ClientCityNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_ClientCityColumn)
        End Function
        
        Public Sub Setres_ClientCityNull()
            Me(Me.tableisvReservationWithoutInvoice.res_ClientCityColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientAddressNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_ClientAddressColumn)
        End Function
        
        ''' <summary>
        ''' Each address part has its own setter. Clearing res_ClientAddress leaves
        ''' res_ClientPostCode and res_ClientCity as they were, so clearing all three takes three
        ''' calls.
        ''' </summary>
        Public Sub Setres_ClientAddressNull()
            Me(Me.tableisvReservationWithoutInvoice.res_ClientAddressColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientCountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_ClientCountry_UniIdColumn)
        End Function
        
        Public Sub Setres_ClientCountry_UniIdNull()
            Me(Me.tableisvReservationWithoutInvoice.res_ClientCountry_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientPhoneNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_ClientPhoneColumn)
        End Function
        
        Public Sub Setres_ClientPhoneNull()
            Me(Me.tableisvReservationWithoutInvoice.res_ClientPhoneColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientMobileNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_ClientMobileColumn)
        End Function
        
        Public Sub Setres_ClientMobileNull()
            Me(Me.tableisvReservationWithoutInvoice.res_ClientMobileColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientFaxNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_ClientFaxColumn)
        End Function
        
        Public Sub Setres_ClientFaxNull()
            Me(Me.tableisvReservationWithoutInvoice.res_ClientFaxColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientMailNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_ClientMailColumn)
        End Function
        
        Public Sub Setres_ClientMailNull()
            Me(Me.tableisvReservationWithoutInvoice.res_ClientMailColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ProgramNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_ProgramColumn)
        End Function
        
        Public Sub Setres_ProgramNull()
            Me(Me.tableisvReservationWithoutInvoice.res_ProgramColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Follows the same three-state pattern as the other printed flags: DBNull answers True,
        ''' while a stored flag of either value answers False.
        ''' </summary>
        Public Function Isres_ConfirmationPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_ConfirmationPrintedColumn)
        End Function
        
        Public Sub Setres_ConfirmationPrintedNull()
            Me(Me.tableisvReservationWithoutInvoice.res_ConfirmationPrintedColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_SubNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_SubNumberColumn)
        End Function
        
        Public Sub Setres_SubNumberNull()
            Me(Me.tableisvReservationWithoutInvoice.res_SubNumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_admin_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_admin_TechIdColumn)
        End Function
        
        Public Sub Setres_admin_TechIdNull()
            Me(Me.tableisvReservationWithoutInvoice.res_admin_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_orgstatus_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_orgstatus_UniIdColumn)
        End Function
        
        Public Sub Setres_orgstatus_UniIdNull()
            Me(Me.tableisvReservationWithoutInvoice.res_orgstatus_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only reads, so unlike the setters it also works on a column that is read-only or
        ''' disallows DBNull, since no value is written.
        ''' </summary>
        Public Function Isres_SeveralNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_SeveralColumn)
        End Function
        
        Public Sub Setres_SeveralNull()
            Me(Me.tableisvReservationWithoutInvoice.res_SeveralColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_AccomodationNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_AccomodationColumn)
        End Function
        
        Public Sub Setres_AccomodationNull()
            Me(Me.tableisvReservationWithoutInvoice.res_AccomodationColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ResellerAgentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_ResellerAgentColumn)
        End Function
        
        Public Sub Setres_ResellerAgentNull()
            Me(Me.tableisvReservationWithoutInvoice.res_ResellerAgentColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ResellerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_ResellerConsigneeColumn)
        End Function
        
        Public Sub Setres_ResellerConsigneeNull()
            Me(Me.tableisvReservationWithoutInvoice.res_ResellerConsigneeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_media_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_media_UniIdColumn)
        End Function
        
        Public Sub Setres_media_UniIdNull()
            Me(Me.tableisvReservationWithoutInvoice.res_media_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_StornoInsuranceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_StornoInsuranceColumn)
        End Function
        
        ''' <summary>
        ''' Like every DataRow write this is not synchronized; two threads clearing columns of the
        ''' same table at once need outside locking.
        ''' </summary>
        Public Sub Setres_StornoInsuranceNull()
            Me(Me.tableisvReservationWithoutInvoice.res_StornoInsuranceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_OnlyTransportNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.res_OnlyTransportColumn)
        End Function
        
        Public Sub Setres_OnlyTransportNull()
            Me(Me.tableisvReservationWithoutInvoice.res_OnlyTransportColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_UniIdColumn)
        End Function
        
        Public Sub Setclient_UniIdNull()
            Me(Me.tableisvReservationWithoutInvoice.client_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' res_client_TechId and client_TechId are distinct columns of this row with separate
        ''' checks. One can be DBNull while the other holds a value, so code that pairs them must
        ''' test both.
        ''' </summary>
        Public Function Isclient_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_TechIdColumn)
        End Function
        
        Public Sub Setclient_TechIdNull()
            Me(Me.tableisvReservationWithoutInvoice.client_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_SysActiveColumn)
        End Function
        
        ''' <summary>
        ''' Sets the flag to its third state for client_SysActive only; res_SysActive and
        ''' curr_SysActive are other columns and keep their values.
        ''' </summary>
        Public Sub Setclient_SysActiveNull()
            Me(Me.tableisvReservationWithoutInvoice.client_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_office_TechIdColumn)
        End Function
        
        Public Sub Setclient_office_TechIdNull()
            Me(Me.tableisvReservationWithoutInvoice.client_office_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_user_TechIdColumn)
        End Function
        
        Public Sub Setclient_user_TechIdNull()
            Me(Me.tableisvReservationWithoutInvoice.client_user_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A row with an original value and a cleared current value answers True here; after
        ''' RejectChanges the same call answers False again.
        ''' </summary>
        Public Function Isclient_clienttype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_clienttype_UniIdColumn)
        End Function
        
        Public Sub Setclient_clienttype_UniIdNull()
            Me(Me.tableisvReservationWithoutInvoice.client_clienttype_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isclient_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_country_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Like every setter in the class it writes one column through the indexer, so row state,
        ''' events and constraint checks follow the same rules as Setuser_ActivityNull.
        ''' </summary>
        Public Sub Setclient_country_UniIdNull()
            Me(Me.tableisvReservationWithoutInvoice.client_country_UniIdColumn) = System.Convert.DBNull
        End Sub
    End Class
    
End Class
