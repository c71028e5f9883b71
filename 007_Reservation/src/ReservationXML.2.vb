' Adds typed parts for a reservation schema to a DataSet: six delegate types for row-change
' handlers, null helpers on the reservation row, and the event-argument class that reservation row
' handlers receive. The row helpers come in pairs, one pair per column. An Is...Null function asks
' DataRow.IsNull about the cell, and a Set...Null sub writes DBNull into the cell through the row
' indexer. Both reach the column through the row's tableistReservation reference, so they work
' only on rows whose table field is set. A reservation row handler gets an
' istReservationRowChangeEvent whose Row and Action are fixed when it is built.
Partial Public Class ReservationXML
    Inherits DataSet
    
    ''' <summary>
    ''' Handler shape for reservation detail cont row changes. Like the other five delegates here,
    ''' it takes the sender plus a typed argument, so a subscriber reads the typed row without
    ''' casting from a general DataRowChangeEventArgs.
    ''' </summary>
    Public Delegate Sub istReservationDetailContRowChangeEventHandler(ByVal sender As Object, ByVal e As istReservationDetailContRowChangeEvent)
    
    ''' <summary>
    ''' Same sender-plus-typed-argument shape, for reservation detail rows.
    ''' </summary>
    Public Delegate Sub istReservationDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As istReservationDetailRowChangeEvent)
    
    ''' <summary>
    ''' Same shape, for reservation passenger rows.
    ''' </summary>
    Public Delegate Sub istReservationPassengerRowChangeEventHandler(ByVal sender As Object, ByVal e As istReservationPassengerRowChangeEvent)
    
    ''' <summary>
    ''' Same shape, for reservation passenger turn rows.
    ''' </summary>
    Public Delegate Sub istReservationPassengerTurnRowChangeEventHandler(ByVal sender As Object, ByVal e As istReservationPassengerTurnRowChangeEvent)
    
    ''' <summary>
    ''' Handler for reservation rows; its argument is the istReservationRowChangeEvent class below,
    ''' which exposes Row and Action.
    ''' </summary>
    Public Delegate Sub istReservationRowChangeEventHandler(ByVal sender As Object, ByVal e As istReservationRowChangeEvent)
    
    ''' <summary>
    ''' Same shape, for reservation turn rows.
    ''' </summary>
    Public Delegate Sub istReservationTurnRowChangeEventHandler(ByVal sender As Object, ByVal e As istReservationTurnRowChangeEvent)
    
    Partial Public Class istReservationRow
        Inherits DataRow
        
        ''' <summary>
        ''' True when the tech id cell holds DBNull. DataRow.IsNull reads the default row version,
        ''' which is the proposed value while an edit is open. On a deleted row it raises
        ''' DeletedRowInaccessibleException instead of returning a result. This holds for every
        ''' Is...Null function in this class, since all of them go through the same call.
        ''' </summary>
        Public Function Isres_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_TechIdColumn)
        End Function
        
        ''' <summary>
        ''' Clears the cell by writing System.Convert.DBNull through the row indexer, so the table's
        ''' column rules still apply. If AllowDBNull is False on this column, NoNullAllowedException
        ''' is thrown and nothing is cleared. A ReadOnly column throws ReadOnlyException. A
        ''' successful write raises the DataTable's column-change and row-change events. Every
        ''' Set...Null sub in this class takes this same path.
        ''' </summary>
        Public Sub Setres_TechIdNull()
            Me(Me.tableistReservation.res_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Round trip example: after Setres_SysActiveNull, this returns True until a non-null value
        ''' is stored in the column again. The pair keeps no state of its own; the answer comes only
        ''' from the cell.
        ''' </summary>
        Public Function Isres_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_SysActiveColumn)
        End Function
        
        ''' <summary>
        ''' Writing DBNull here counts as an ordinary change. A row in Unchanged state moves to
        ''' Modified, and the change is sent like any other edit when the data is saved.
        ''' </summary>
        Public Sub Setres_SysActiveNull()
            Me(Me.tableistReservation.res_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechId_TourOperatorNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_client_TechId_TourOperatorColumn)
        End Function
        
        ''' <summary>
        ''' Clears only the tour operator client id. The sales client id and the plain client id
        ''' columns are separate cells and keep their values.
        ''' </summary>
        Public Sub Setres_client_TechId_TourOperatorNull()
            Me(Me.tableistReservation.res_client_TechId_TourOperatorColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechId_SalesNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_client_TechId_SalesColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the sales client id does not touch res_client_TechIdColumn or
        ''' res_client_TechId_TourOperatorColumn; each must be nulled on its own.
        ''' </summary>
        Public Sub Setres_client_TechId_SalesNull()
            Me(Me.tableistReservation.res_client_TechId_SalesColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_user_TechIdColumn)
        End Function
        
        Public Sub Setres_user_TechIdNull()
            Me(Me.tableistReservation.res_user_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_office_TechIdColumn)
        End Function
        
        ''' <summary>
        ''' If this column is a child key in a DataRelation with constraints on, a DBNull key is
        ''' allowed. The row then simply has no parent, rather than failing the foreign-key check.
        ''' </summary>
        Public Sub Setres_office_TechIdNull()
            Me(Me.tableistReservation.res_office_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_curr_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Same DBNull write as the other setters; after it, Isres_curr_UniIdNull reports True
        ''' until a value is stored again.
        ''' </summary>
        Public Sub Setres_curr_UniIdNull()
            Me(Me.tableistReservation.res_curr_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_client_TechIdColumn)
        End Function
        
        Public Sub Setres_client_TechIdNull()
            Me(Me.tableistReservation.res_client_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_resstat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_resstat_UniIdColumn)
        End Function
        
        Public Sub Setres_resstat_UniIdNull()
            Me(Me.tableistReservation.res_resstat_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_restype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_restype_UniIdColumn)
        End Function
        
        Public Sub Setres_restype_UniIdNull()
            Me(Me.tableistReservation.res_restype_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_program_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_program_UniIdColumn)
        End Function
        
        Public Sub Setres_program_UniIdNull()
            Me(Me.tableistReservation.res_program_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_catalog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_catalog_UniIdColumn)
        End Function
        
        Public Sub Setres_catalog_UniIdNull()
            Me(Me.tableistReservation.res_catalog_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_transtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_transtype_UniIdColumn)
        End Function
        
        Public Sub Setres_transtype_UniIdNull()
            Me(Me.tableistReservation.res_transtype_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Use this before reading the reservation number. The raw cell then holds DBNull.Value,
        ''' not a number or an empty string.
        ''' </summary>
        Public Function Isres_NumberNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_NumberColumn)
        End Function
        
        Public Sub Setres_NumberNull()
            ' Inside BeginEdit this DBNull goes into the proposed version only. Isres_NumberNull
            ' already returns True while the edit is open, and CancelEdit brings the earlier
            ' number back.
            Me(Me.tableistReservation.res_NumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberSalesNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_NumberSalesColumn)
        End Function
        
        Public Sub Setres_NumberSalesNull()
            Me(Me.tableistReservation.res_NumberSalesColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_PositionNumberColumn)
        End Function
        
        Public Sub Setres_PositionNumberNull()
            Me(Me.tableistReservation.res_PositionNumberColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this together with Isres_DateToNull before comparing the two dates. A cleared date
        ''' has no value at all, so it is not equal to DateTime.MinValue.
        ''' </summary>
        Public Function Isres_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_DateFromColumn)
        End Function
        
        Public Sub Setres_DateFromNull()
            Me(Me.tableistReservation.res_DateFromColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateToNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_DateToColumn)
        End Function
        
        Public Sub Setres_DateToNull()
            ' Clearing the end date leaves the start date as it was. A range can be half-empty
            ' after this call, so readers must test each end on its own.
            Me(Me.tableistReservation.res_DateToColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_BookingDateNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_BookingDateColumn)
        End Function
        
        Public Sub Setres_BookingDateNull()
            Me(Me.tableistReservation.res_BookingDateColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ConditionalDateNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ConditionalDateColumn)
        End Function
        
        Public Sub Setres_ConditionalDateNull()
            Me(Me.tableistReservation.res_ConditionalDateColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_DeadlineDateColumn)
        End Function
        
        Public Sub Setres_DeadlineDateNull()
            Me(Me.tableistReservation.res_DeadlineDateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check the adult, child and infant columns one by one before using them in arithmetic.
        ''' For example, with adults 2 and a null child count, the child cell holds DBNull.Value and
        ''' not 0.
        ''' </summary>
        Public Function Isres_AdultNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_AdultColumn)
        End Function
        
        Public Sub Setres_AdultNull()
            Me(Me.tableistReservation.res_AdultColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ChildNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ChildColumn)
        End Function
        
        Public Sub Setres_ChildNull()
            ' Clears the child count only. The adult and infant counts, and any totals kept
            ' elsewhere, are not recalculated here.
            Me(Me.tableistReservation.res_ChildColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_InfantNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_InfantColumn)
        End Function
        
        Public Sub Setres_InfantNull()
            Me(Me.tableistReservation.res_InfantColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_CommentNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_CommentColumn)
        End Function
        
        Public Sub Setres_CommentNull()
            Me(Me.tableistReservation.res_CommentColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_PriceNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_PriceColumn)
        End Function
        
        ''' <summary>
        ''' Example: a row loaded with price 120 and then passed to this sub moves to Modified, and
        ''' Isres_PriceNull returns True. Calling RejectChanges on the row restores 120, after which
        ''' Isres_PriceNull returns False again.
        ''' </summary>
        Public Sub Setres_PriceNull()
            Me(Me.tableistReservation.res_PriceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_MarginNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_MarginColumn)
        End Function
        
        Public Sub Setres_MarginNull()
            Me(Me.tableistReservation.res_MarginColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_BrokerageNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_BrokerageColumn)
        End Function
        
        Public Sub Setres_BrokerageNull()
            Me(Me.tableistReservation.res_BrokerageColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Margin, brokerage and discount have separate cells. A null discount is DBNull, not zero,
        ''' so callers choose the default they need.
        ''' </summary>
        Public Function Isres_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_DiscountColumn)
        End Function
        
        Public Sub Setres_DiscountNull()
            Me(Me.tableistReservation.res_DiscountColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ContractPrintedNull() As Boolean
            ' The printed flags (contract, voucher, order form, travel conditions, ticket,
            ' confirmation) each have their own pair. Null means the cell holds no value, which is
            ' separate from any stored false value.
            Return Me.IsNull(Me.tableistReservation.res_ContractPrintedColumn)
        End Function
        
        Public Sub Setres_ContractPrintedNull()
            Me(Me.tableistReservation.res_ContractPrintedColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_VoucherPrintedNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_VoucherPrintedColumn)
        End Function
        
        Public Sub Setres_VoucherPrintedNull()
            Me(Me.tableistReservation.res_VoucherPrintedColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_OrderFormPrintedNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_OrderFormPrintedColumn)
        End Function
        
        Public Sub Setres_OrderFormPrintedNull()
            Me(Me.tableistReservation.res_OrderFormPrintedColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_TravCondPrintedNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_TravCondPrintedColumn)
        End Function
        
        Public Sub Setres_TravCondPrintedNull()
            Me(Me.tableistReservation.res_TravCondPrintedColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_TravelTicketPrintedNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_TravelTicketPrintedColumn)
        End Function
        
        Public Sub Setres_TravelTicketPrintedNull()
            Me(Me.tableistReservation.res_TravelTicketPrintedColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when the client name cell is DBNull. The other client address and contact cells are
        ''' checked by their own functions.
        ''' </summary>
        Public Function Isres_ClientNameNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientNameColumn)
        End Function
        
        Public Sub Setres_ClientNameNull()
            Me(Me.tableistReservation.res_ClientNameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientPostCodeColumn)
        End Function
        
        Public Sub Setres_ClientPostCodeNull()
            Me(Me.tableistReservation.res_ClientPostCodeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientCityNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientCityColumn)
        End Function
        
        Public Sub Setres_ClientCityNull()
            Me(Me.tableistReservation.res_ClientCityColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientAddressNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientAddressColumn)
        End Function
        
        Public Sub Setres_ClientAddressNull()
            ' Clears only the street address. Post code, city and country id stay set unless their
            ' own setters are called.
            Me(Me.tableistReservation.res_ClientAddressColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientCountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientCountry_UniIdColumn)
        End Function
        
        Public Sub Setres_ClientCountry_UniIdNull()
            Me(Me.tableistReservation.res_ClientCountry_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientPhoneNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientPhoneColumn)
        End Function
        
        Public Sub Setres_ClientPhoneNull()
            Me(Me.tableistReservation.res_ClientPhoneColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientMobileNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientMobileColumn)
        End Function
        
        Public Sub Setres_ClientMobileNull()
            Me(Me.tableistReservation.res_ClientMobileColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientFaxNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientFaxColumn)
        End Function
        
        Public Sub Setres_ClientFaxNull()
            Me(Me.tableistReservation.res_ClientFaxColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientMailNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientMailColumn)
        End Function
        
        Public Sub Setres_ClientMailNull()
            ' Same DBNull write. Clearing the mail cell does not affect phone, mobile or fax.
            Me(Me.tableistReservation.res_ClientMailColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ProgramNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ProgramColumn)
        End Function
        
        Public Sub Setres_ProgramNull()
            Me(Me.tableistReservation.res_ProgramColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ConfirmationPrintedNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ConfirmationPrintedColumn)
        End Function
        
        Public Sub Setres_ConfirmationPrintedNull()
            Me(Me.tableistReservation.res_ConfirmationPrintedColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The sub number is tested separately from res_Number, so a row can have a number and a
        ''' null sub number.
        ''' </summary>
        Public Function Isres_SubNumberNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_SubNumberColumn)
        End Function
        
        Public Sub Setres_SubNumberNull()
            Me(Me.tableistReservation.res_SubNumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_admin_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_admin_TechIdColumn)
        End Function
        
        Public Sub Setres_admin_TechIdNull()
            Me(Me.tableistReservation.res_admin_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_orgstatus_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_orgstatus_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Clears only the orgstatus cell. res_resstat_UniIdColumn is a different column and keeps
        ''' its value.
        ''' </summary>
        Public Sub Setres_orgstatus_UniIdNull()
            Me(Me.tableistReservation.res_orgstatus_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_SeveralNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_SeveralColumn)
        End Function
        
        Public Sub Setres_SeveralNull()
            Me(Me.tableistReservation.res_SeveralColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_AccomodationNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_AccomodationColumn)
        End Function
        
        Public Sub Setres_AccomodationNull()
            Me(Me.tableistReservation.res_AccomodationColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ResellerAgentNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ResellerAgentColumn)
        End Function
        
        Public Sub Setres_ResellerAgentNull()
            Me(Me.tableistReservation.res_ResellerAgentColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ResellerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ResellerConsigneeColumn)
        End Function
        
        Public Sub Setres_ResellerConsigneeNull()
            Me(Me.tableistReservation.res_ResellerConsigneeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_media_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_media_UniIdColumn)
        End Function
        
        Public Sub Setres_media_UniIdNull()
            Me(Me.tableistReservation.res_media_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_StornoInsuranceNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_StornoInsuranceColumn)
        End Function
        
        Public Sub Setres_StornoInsuranceNull()
            Me(Me.tableistReservation.res_StornoInsuranceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_OnlyTransportNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_OnlyTransportColumn)
        End Function
        
        Public Sub Setres_OnlyTransportNull()
            Me(Me.tableistReservation.res_OnlyTransportColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check before reading the storno date. A non-null value here does not clear or check
        ''' res_StornoInsurance, which is a separate cell.
        ''' </summary>
        Public Function Isres_StornoDateNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_StornoDateColumn)
        End Function
        
        Public Sub Setres_StornoDateNull()
            Me(Me.tableistReservation.res_StornoDateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' res_RowState is an ordinary data column with no link to DataRow.RowState. Testing it
        ''' says nothing about whether the row is Added, Modified or Deleted.
        ''' </summary>
        Public Function Isres_RowStateNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_RowStateColumn)
        End Function
        
        Public Sub Setres_RowStateNull()
            ' Writing DBNull to this column is itself an edit. DataRow.RowState of an Unchanged
            ' row becomes Modified, even though the column by the same name is now empty.
            Me(Me.tableistReservation.res_RowStateColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Row given to the constructor, stored with no null check. Row returns Nothing if the code
        ''' raising the event passed Nothing.
        ''' </summary>
        Private eventRow As istReservationRow
        
        ''' <summary>
        ''' The DataRowAction the event was raised for, such as Add, Change, Delete, Commit or
        ''' Rollback. It is kept beside the row so a handler can branch on it.
        ''' </summary>
        Private eventAction As DataRowAction
        
        ''' <summary>
        ''' Sets both values once. With no setters, one handler cannot alter the argument seen by
        ''' the next. The DebuggerStepThrough attribute on the class makes the debugger step over
        ''' these members.
        ''' </summary>
        Public Sub New(ByVal row As istReservationRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the same row reference the constructor received, so edits made through it go
        ''' straight into the table.
        ''' </summary>
        Public ReadOnly Property Row() As istReservationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' A handler branches on this value. For example, when it is DataRowAction.Delete, the
        ''' row's current values can no longer be read, and only DataRowVersion.Original is
        ''' available for a row that was not newly added.
        ''' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
