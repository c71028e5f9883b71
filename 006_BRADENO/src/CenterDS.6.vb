' Gives each nullable column of the istCenter typed row a pair of members: an Is…Null function
' that passes the column to DataRow.IsNull, and a Set…Null sub that writes System.Convert.DBNull
' into it. Every member reaches its DataColumn through the row's tableistCenter reference, so the
' row must belong to that table's schema before any call. The Is members only read; the Set
' members change the current value, which raises the table's column-change events and moves an
' Unchanged row to Modified. The old value is kept as the Original version until AcceptChanges or
' RejectChanges.
Imports System
Imports System.Data

Partial Public Class CenterDS
    Inherits System.Data.DataSet
    
    Partial Public Class istCenterRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Clears ReservationStornoInvoice by indexing with the DataColumn object, not its name, so
        ''' no name lookup runs. If the column's AllowDBNull were False, the assignment would fail
        ''' with NoNullAllowedException instead of storing the null.
        ''' </summary>
        Public Sub Setcenter_ReservationStornoInvoiceNull()
            ' Convert.DBNull is the same singleton as DBNull.Value, so every Is…Null check that
            ' reads this column afterwards returns True.
            Me(Me.tableistCenter.center_ReservationStornoInvoiceColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull reads the row's default version: the proposed value while a BeginEdit is open,
        ''' otherwise the current value. A Set call made inside an open edit is therefore already
        ''' reported here before EndEdit runs.
        ''' </summary>
        Public Function Iscenter_GenerateAdvanceInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_GenerateAdvanceInvoiceColumn)
        End Function
        
        ''' <summary>
        ''' Worked example: on a row that was loaded and accepted (RowState Unchanged), this call
        ''' leaves RowState Modified. The Original version still holds the loaded value, and
        ''' RejectChanges would put it back.
        ''' </summary>
        Public Sub Setcenter_GenerateAdvanceInvoiceNull()
            Me(Me.tableistCenter.center_GenerateAdvanceInvoiceColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only a DBNull stored in ModulesCode makes this return True; any non-null content,
        ''' whatever it holds, gives False.
        ''' </summary>
        Public Function Iscenter_ModulesCodeNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ModulesCodeColumn)
        End Function
        
        ''' <summary>
        ''' On a row in the Added state the state stays Added after this call. Only Unchanged rows
        ''' flip to Modified.
        ''' </summary>
        Public Sub Setcenter_ModulesCodeNull()
            Me(Me.tableistCenter.center_ModulesCodeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored zero and a DBNull are different states here: a row holding 0 in EventLogMonth
        ''' yields False, and only after the matching Set call does it yield True.
        ''' </summary>
        Public Function Iscenter_EventLogMonthNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_EventLogMonthColumn)
        End Function
        
        ''' <summary>
        ''' The assignment raises the table's ColumnChanging and then ColumnChanged events for
        ''' EventLogMonth. A handler that throws in ColumnChanging stops the null from being stored.
        ''' </summary>
        Public Sub Setcenter_EventLogMonthNull()
            Me(Me.tableistCenter.center_EventLogMonthColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' No relation or parent table is consulted. True only says the column holds DBNull, not
        ''' whether a non-null value would match any other row.
        ''' </summary>
        Public Function Iscenter_tokeninvtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_tokeninvtype_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Works on a row built by NewRow that has not yet been added to the table. Such a row
        ''' stays Detached, and the null is carried into the table when the row is added.
        ''' </summary>
        Public Sub Setcenter_tokeninvtype_UniIdNull()
            Me(Me.tableistCenter.center_tokeninvtype_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' On a row that has been Deleted, the default version no longer exists, and this check
        ''' throws DeletedRowInaccessibleException instead of returning a value.
        ''' </summary>
        Public Function Iscenter_StornoAddReqNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoAddReqColumn)
        End Function
        
        ''' <summary>
        ''' Touches only StornoAddReq. Other storno-related columns of the same row keep their
        ''' values.
        ''' </summary>
        Public Sub Setcenter_StornoAddReqNull()
            Me(Me.tableistCenter.center_StornoAddReqColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns False for any non-null DutyNumber, including zero, so callers cannot use this to
        ''' detect a default number.
        ''' </summary>
        Public Function Iscenter_DutyNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_DutyNumberColumn)
        End Function
        
        ''' <summary>
        ''' After this call, DataSet.HasChanges reports True for a previously unchanged dataset,
        ''' because the row has become Modified.
        ''' </summary>
        Public Sub Setcenter_DutyNumberNull()
            Me(Me.tableistCenter.center_DutyNumberColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reads the current or proposed value only. A Collateral value that was nulled and then
        ''' rolled back with RejectChanges reports False again.
        ''' </summary>
        Public Function Iscenter_CollateralNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CollateralColumn)
        End Function
        
        ''' <summary>
        ''' Clearing Collateral leaves the Original version untouched, so GetChanges still carries
        ''' both the old value and the new DBNull for this row.
        ''' </summary>
        Public Sub Setcenter_CollateralNull()
            Me(Me.tableistCenter.center_CollateralColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' ProxyHost, ProxyPort, ProxyLogin and ProxyPassword are four independent columns, each
        ''' with its own check. A True here says nothing about the other three.
        ''' </summary>
        Public Function Iscenter_ProxyHostNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ProxyHostColumn)
        End Function
        
        ''' <summary>
        ''' Clears only the host. Removing all four proxy settings takes the four separate Set calls
        ''' that follow.
        ''' </summary>
        Public Sub Setcenter_ProxyHostNull()
            Me(Me.tableistCenter.center_ProxyHostColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A port of 0 is not null. Only DBNull in ProxyPort makes this True.
        ''' </summary>
        Public Function Iscenter_ProxyPortNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ProxyPortColumn)
        End Function
        
        ''' <summary>
        ''' Writing DBNull is the only way this member changes ProxyPort. No default port is
        ''' substituted.
        ''' </summary>
        Public Sub Setcenter_ProxyPortNull()
            Me(Me.tableistCenter.center_ProxyPortColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks ProxyLogin on the row's default version, so an uncommitted null set during an
        ''' open edit already counts.
        ''' </summary>
        Public Function Iscenter_ProxyLoginNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ProxyLoginColumn)
        End Function
        
        ''' <summary>
        ''' Leaves ProxyPassword as it is. Login and password are cleared independently.
        ''' </summary>
        Public Sub Setcenter_ProxyLoginNull()
            Me(Me.tableistCenter.center_ProxyLoginColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when ProxyPassword holds DBNull. The check does not inspect or compare the
        ''' stored content.
        ''' </summary>
        Public Function Iscenter_ProxyPasswordNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ProxyPasswordColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in ProxyPassword. The previous value stays readable through the Original
        ''' version until AcceptChanges runs.
        ''' </summary>
        Public Sub Setcenter_ProxyPasswordNull()
            Me(Me.tableistCenter.center_ProxyPasswordColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether the FlightTicketImport column holds DBNull. A stored False and a DBNull
        ''' give different results.
        ''' </summary>
        Public Function Iscenter_FlightTicketImportNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FlightTicketImportColumn)
        End Function
        
        ''' <summary>
        ''' If FlightTicketImport disallowed nulls in the schema, this assignment would raise
        ''' NoNullAllowedException and the row would keep its value.
        ''' </summary>
        Public Sub Setcenter_FlightTicketImportNull()
            Me(Me.tableistCenter.center_FlightTicketImportColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull in UpdateDir yields True. No file system check is made.
        ''' </summary>
        Public Function Iscenter_UpdateDirNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_UpdateDirColumn)
        End Function
        
        ''' <summary>
        ''' Clears UpdateDir on the current version only. The row's Original version still holds the
        ''' earlier path for RejectChanges.
        ''' </summary>
        Public Sub Setcenter_UpdateDirNull()
            Me(Me.tableistCenter.center_UpdateDirColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_TokenCodeNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_TokenCodeColumn)
        End Function
        
        Public Sub Setcenter_TokenCodeNull()
            Me(Me.tableistCenter.center_TokenCodeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns False whenever IndividualCatalogCode holds anything other than DBNull,
        ''' regardless of its content.
        ''' </summary>
        Public Function Iscenter_IndividualCatalogCodeNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_IndividualCatalogCodeColumn)
        End Function
        
        Public Sub Setcenter_IndividualCatalogCodeNull()
            Me(Me.tableistCenter.center_IndividualCatalogCodeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reads ReservationRetro from the default version. Between BeginEdit and CancelEdit, a
        ''' cleared value reports True, and after CancelEdit it reports the old state again.
        ''' </summary>
        Public Function Iscenter_ReservationRetroNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ReservationRetroColumn)
        End Function
        
        Public Sub Setcenter_ReservationRetroNull()
            Me(Me.tableistCenter.center_ReservationRetroColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_InvoiceClientTransferNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceClientTransferColumn)
        End Function
        
        Public Sub Setcenter_InvoiceClientTransferNull()
            Me(Me.tableistCenter.center_InvoiceClientTransferColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Independent of the ReservationStornoInvoice and StornoAddReq checks. Each storno flag is
        ''' read from its own column.
        ''' </summary>
        Public Function Iscenter_StornoInvoiceOnResModNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoInvoiceOnResModColumn)
        End Function
        
        Public Sub Setcenter_StornoInvoiceOnResModNull()
            Me(Me.tableistCenter.center_StornoInvoiceOnResModColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only for DBNull in PaymentDeadlineText. Text content is never inspected here.
        ''' </summary>
        Public Function Iscenter_PaymentDeadlineTextNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PaymentDeadlineTextColumn)
        End Function
        
        Public Sub Setcenter_PaymentDeadlineTextNull()
            Me(Me.tableistCenter.center_PaymentDeadlineTextColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_MediaOnReportsNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_MediaOnReportsColumn)
        End Function
        
        Public Sub Setcenter_MediaOnReportsNull()
            Me(Me.tableistCenter.center_MediaOnReportsColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_InsuranceInvoiceCopyNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InsuranceInvoiceCopyColumn)
        End Function
        
        Public Sub Setcenter_InsuranceInvoiceCopyNull()
            Me(Me.tableistCenter.center_InsuranceInvoiceCopyColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_FlightTicketInvoicingNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FlightTicketInvoicingColumn)
        End Function
        
        Public Sub Setcenter_FlightTicketInvoicingNull()
            Me(Me.tableistCenter.center_FlightTicketInvoicingColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' StornoDays of 0 gives False. Only DBNull gives True, so zero days and no setting stay
        ''' distinguishable.
        ''' </summary>
        Public Function Iscenter_StornoDaysNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoDaysColumn)
        End Function
        
        ''' <summary>
        ''' After this call, StornoDays is DBNull and any later check returns True until a value is
        ''' assigned again.
        ''' </summary>
        Public Sub Setcenter_StornoDaysNull()
            Me(Me.tableistCenter.center_StornoDaysColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_PaqReqUseContractPriceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PaqReqUseContractPriceColumn)
        End Function
        
        Public Sub Setcenter_PaqReqUseContractPriceNull()
            Me(Me.tableistCenter.center_PaqReqUseContractPriceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_StornoMustPrintNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoMustPrintColumn)
        End Function
        
        Public Sub Setcenter_StornoMustPrintNull()
            Me(Me.tableistCenter.center_StornoMustPrintColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The four margin columns (Top, Bottom, Left, Right) each have their own null flag. A
        ''' margin of 0 counts as set, not null.
        ''' </summary>
        Public Function Iscenter_TopMarginNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_TopMarginColumn)
        End Function
        
        ''' <summary>
        ''' Clears only TopMargin. Clearing all four margins takes four calls: this one and the
        ''' three that follow.
        ''' </summary>
        Public Sub Setcenter_TopMarginNull()
            Me(Me.tableistCenter.center_TopMarginColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_BottomMarginNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_BottomMarginColumn)
        End Function
        
        Public Sub Setcenter_BottomMarginNull()
            Me(Me.tableistCenter.center_BottomMarginColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_LeftMarginNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_LeftMarginColumn)
        End Function
        
        Public Sub Setcenter_LeftMarginNull()
            Me(Me.tableistCenter.center_LeftMarginColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_RightMarginNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_RightMarginColumn)
        End Function
        
        ''' <summary>
        ''' Completes the margin group. As with the others, it changes only RightMargin and marks
        ''' the row Modified if it was Unchanged.
        ''' </summary>
        Public Sub Setcenter_RightMarginNull()
            Me(Me.tableistCenter.center_RightMarginColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_VoucherDoubleNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_VoucherDoubleColumn)
        End Function
        
        Public Sub Setcenter_VoucherDoubleNull()
            Me(Me.tableistCenter.center_VoucherDoubleColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' TransDayDiff of 0 is a value and returns False. Only DBNull returns True.
        ''' </summary>
        Public Function Iscenter_TransDayDiffNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_TransDayDiffColumn)
        End Function
        
        Public Sub Setcenter_TransDayDiffNull()
            Me(Me.tableistCenter.center_TransDayDiffColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The FTinvoice… columns below each hold a separate setting with its own null flag.
        ''' Clearing one does not clear any other.
        ''' </summary>
        Public Function Iscenter_FTinvoiceNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FTinvoiceNumberColumn)
        End Function
        
        Public Sub Setcenter_FTinvoiceNumberNull()
            Me(Me.tableistCenter.center_FTinvoiceNumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_FTinvoicePassangerNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FTinvoicePassangerColumn)
        End Function
        
        Public Sub Setcenter_FTinvoicePassangerNull()
            Me(Me.tableistCenter.center_FTinvoicePassangerColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_FTinvoiceRealizeServiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FTinvoiceRealizeServiceColumn)
        End Function
        
        Public Sub Setcenter_FTinvoiceRealizeServiceNull()
            Me(Me.tableistCenter.center_FTinvoiceRealizeServiceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_FTinvoicePretenceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FTinvoicePretenceColumn)
        End Function
        
        Public Sub Setcenter_FTinvoicePretenceNull()
            Me(Me.tableistCenter.center_FTinvoicePretenceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_FTinvoiceAskNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FTinvoiceAskColumn)
        End Function
        
        Public Sub Setcenter_FTinvoiceAskNull()
            Me(Me.tableistCenter.center_FTinvoiceAskColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The FTRegFeeToPrice, FTRegFeeToTAX and FTRegFeeSeparate columns are read independently.
        ''' No member here enforces any combination among them.
        ''' </summary>
        Public Function Iscenter_FTRegFeeToPriceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FTRegFeeToPriceColumn)
        End Function
        
        Public Sub Setcenter_FTRegFeeToPriceNull()
            Me(Me.tableistCenter.center_FTRegFeeToPriceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_FTRegFeeToTAXNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FTRegFeeToTAXColumn)
        End Function
        
        Public Sub Setcenter_FTRegFeeToTAXNull()
            Me(Me.tableistCenter.center_FTRegFeeToTAXColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_FTRegFeeSeparateNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FTRegFeeSeparateColumn)
        End Function
        
        ''' <summary>
        ''' Nulling FTRegFeeSeparate leaves FTRegFeeToPrice and FTRegFeeToTAX as they were.
        ''' </summary>
        Public Sub Setcenter_FTRegFeeSeparateNull()
            Me(Me.tableistCenter.center_FTRegFeeSeparateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The …realserv_TechId columns that follow are checked one by one. True means only that
        ''' the column holds DBNull, not that a referenced row is missing.
        ''' </summary>
        Public Function Iscenter_ftpricerealserv_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ftpricerealserv_TechIdColumn)
        End Function
        
        Public Sub Setcenter_ftpricerealserv_TechIdNull()
            Me(Me.tableistCenter.center_ftpricerealserv_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_fttaxrealserv_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_fttaxrealserv_TechIdColumn)
        End Function
        
        Public Sub Setcenter_fttaxrealserv_TechIdNull()
            Me(Me.tableistCenter.center_fttaxrealserv_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_ftregfeerealserv_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ftregfeerealserv_TechIdColumn)
        End Function
        
        Public Sub Setcenter_ftregfeerealserv_TechIdNull()
            Me(Me.tableistCenter.center_ftregfeerealserv_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_fthandlingfeerealserv_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_fthandlingfeerealserv_TechIdColumn)
        End Function
        
        ''' <summary>
        ''' Clears only the handling-fee reference. The price, tax and registration-fee references
        ''' above stay as they are.
        ''' </summary>
        Public Sub Setcenter_fthandlingfeerealserv_TechIdNull()
            Me(Me.tableistCenter.center_fthandlingfeerealserv_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_InvoiceInHeaderNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceInHeaderColumn)
        End Function
        
        Public Sub Setcenter_InvoiceInHeaderNull()
            Me(Me.tableistCenter.center_InvoiceInHeaderColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_ServiceCommentOnContractNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ServiceCommentOnContractColumn)
        End Function
        
        Public Sub Setcenter_ServiceCommentOnContractNull()
            Me(Me.tableistCenter.center_ServiceCommentOnContractColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_CheckSupplierNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CheckSupplierNumberColumn)
        End Function
        
        Public Sub Setcenter_CheckSupplierNumberNull()
            Me(Me.tableistCenter.center_CheckSupplierNumberColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only for DBNull in Accompic_Url. The value is not parsed or validated.
        ''' </summary>
        Public Function Iscenter_Accompic_UrlNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_Accompic_UrlColumn)
        End Function
        
        Public Sub Setcenter_Accompic_UrlNull()
            Me(Me.tableistCenter.center_Accompic_UrlColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_PaypromptTextOnReservationNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PaypromptTextOnReservationColumn)
        End Function
        
        Public Sub Setcenter_PaypromptTextOnReservationNull()
            Me(Me.tableistCenter.center_PaypromptTextOnReservationColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' inv_PriceIsZero is read like any other column. A stored False and a null are separate
        ''' states.
        ''' </summary>
        Public Function Iscenter_inv_PriceIsZeroNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_inv_PriceIsZeroColumn)
        End Function
        
        Public Sub Setcenter_inv_PriceIsZeroNull()
            Me(Me.tableistCenter.center_inv_PriceIsZeroColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_GenerateInvoiceWithBrokerageNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_GenerateInvoiceWithBrokerageColumn)
        End Function
        
        Public Sub Setcenter_GenerateInvoiceWithBrokerageNull()
            Me(Me.tableistCenter.center_GenerateInvoiceWithBrokerageColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The OnInvoice and OnReceipt tokenstat references are two columns. Each check and each
        ''' clear affects only its own.
        ''' </summary>
        Public Function Iscenter_tokenstat_UniId_OnInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_tokenstat_UniId_OnInvoiceColumn)
        End Function
        
        Public Sub Setcenter_tokenstat_UniId_OnInvoiceNull()
            Me(Me.tableistCenter.center_tokenstat_UniId_OnInvoiceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_tokenstat_UniId_OnReceiptNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_tokenstat_UniId_OnReceiptColumn)
        End Function
        
        Public Sub Setcenter_tokenstat_UniId_OnReceiptNull()
            Me(Me.tableistCenter.center_tokenstat_UniId_OnReceiptColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_FTInvoiceRouteNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FTInvoiceRouteColumn)
        End Function
        
        Public Sub Setcenter_FTInvoiceRouteNull()
            Me(Me.tableistCenter.center_FTInvoiceRouteColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_FTInvoiceCommentNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FTInvoiceCommentColumn)
        End Function
        
        Public Sub Setcenter_FTInvoiceCommentNull()
            Me(Me.tableistCenter.center_FTInvoiceCommentColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The FTDiscount… columns mirror the registration-fee group above. Each has a separate
        ''' null flag, with no cross-check among them.
        ''' </summary>
        Public Function Iscenter_ftdiscountrealserv_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ftdiscountrealserv_TechIdColumn)
        End Function
        
        Public Sub Setcenter_ftdiscountrealserv_TechIdNull()
            Me(Me.tableistCenter.center_ftdiscountrealserv_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_FTDiscountToPriceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FTDiscountToPriceColumn)
        End Function
        
        Public Sub Setcenter_FTDiscountToPriceNull()
            Me(Me.tableistCenter.center_FTDiscountToPriceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_FTDiscountSeparateNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FTDiscountSeparateColumn)
        End Function
        
        Public Sub Setcenter_FTDiscountSeparateNull()
            Me(Me.tableistCenter.center_FTDiscountSeparateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports DBNull in UseCorrectionInvoice. Any stored value, true or false, yields False.
        ''' </summary>
        Public Function Iscenter_UseCorrectionInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_UseCorrectionInvoiceColumn)
        End Function
        
        Public Sub Setcenter_UseCorrectionInvoiceNull()
            Me(Me.tableistCenter.center_UseCorrectionInvoiceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_Default_realserv_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_Default_realserv_TechIdColumn)
        End Function
        
        Public Sub Setcenter_Default_realserv_TechIdNull()
            Me(Me.tableistCenter.center_Default_realserv_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_DefaultFT_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_DefaultFT_office_TechIdColumn)
        End Function
        
        Public Sub Setcenter_DefaultFT_office_TechIdNull()
            Me(Me.tableistCenter.center_DefaultFT_office_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like every check here, this reads without changing RowState, so it can be called freely
        ''' before deciding whether to clear.
        ''' </summary>
        Public Function Iscenter_ReservationMustInsuredNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ReservationMustInsuredColumn)
        End Function
        
        Public Sub Setcenter_ReservationMustInsuredNull()
            Me(Me.tableistCenter.center_ReservationMustInsuredColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_fprealserv_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_fprealserv_TechIdColumn)
        End Function
        
        Public Sub Setcenter_fprealserv_TechIdNull()
            Me(Me.tableistCenter.center_fprealserv_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_DefaultBSPPretence_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_DefaultBSPPretence_UniIdColumn)
        End Function
        
        Public Sub Setcenter_DefaultBSPPretence_UniIdNull()
            Me(Me.tableistCenter.center_DefaultBSPPretence_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' SMTPHost, SMTPPort, SMTPUser and SMTPPassword are four independent columns. Each check
        ''' reports on its own column only.
        ''' </summary>
        Public Function Iscenter_SMTPHostNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_SMTPHostColumn)
        End Function
        
        Public Sub Setcenter_SMTPHostNull()
            Me(Me.tableistCenter.center_SMTPHostColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A port of 0 returns False. Only DBNull in SMTPPort returns True.
        ''' </summary>
        Public Function Iscenter_SMTPPortNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_SMTPPortColumn)
        End Function
        
        Public Sub Setcenter_SMTPPortNull()
            Me(Me.tableistCenter.center_SMTPPortColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_SMTPUserNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_SMTPUserColumn)
        End Function
        
        Public Sub Setcenter_SMTPUserNull()
            Me(Me.tableistCenter.center_SMTPUserColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_SMTPPasswordNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_SMTPPasswordColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into SMTPPassword only. The old value stays in the Original version until
        ''' AcceptChanges or RejectChanges.
        ''' </summary>
        Public Sub Setcenter_SMTPPasswordNull()
            Me(Me.tableistCenter.center_SMTPPasswordColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The Atlas… columns (Daily, Monthly, Email, Subject, From) are separate. A null in one
        ''' says nothing about the others.
        ''' </summary>
        Public Function Iscenter_AtlasDailyNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_AtlasDailyColumn)
        End Function
        
        Public Sub Setcenter_AtlasDailyNull()
            Me(Me.tableistCenter.center_AtlasDailyColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_AtlasMonthlyNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_AtlasMonthlyColumn)
        End Function
        
        Public Sub Setcenter_AtlasMonthlyNull()
            Me(Me.tableistCenter.center_AtlasMonthlyColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_AtlasEmailNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_AtlasEmailColumn)
        End Function
        
        Public Sub Setcenter_AtlasEmailNull()
            Me(Me.tableistCenter.center_AtlasEmailColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_AtlasSubjectNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_AtlasSubjectColumn)
        End Function
        
        Public Sub Setcenter_AtlasSubjectNull()
            Me(Me.tableistCenter.center_AtlasSubjectColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_InsuranceSendingNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InsuranceSendingColumn)
        End Function
        
        Public Sub Setcenter_InsuranceSendingNull()
            Me(Me.tableistCenter.center_InsuranceSendingColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_AtlasFromNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_AtlasFromColumn)
        End Function
        
        ''' <summary>
        ''' Clearing AtlasFrom leaves AtlasEmail and AtlasSubject unchanged. Each Atlas column is
        ''' nulled by its own sub.
        ''' </summary>
        Public Sub Setcenter_AtlasFromNull()
            Me(Me.tableistCenter.center_AtlasFromColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The Colombus-related columns (user, office, folder and the flag) are checked one at a
        ''' time. True means only that this column holds DBNull.
        ''' </summary>
        Public Function Iscenter_user_TechId_ColombusNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_user_TechId_ColombusColumn)
        End Function
        
        Public Sub Setcenter_user_TechId_ColombusNull()
            Me(Me.tableistCenter.center_user_TechId_ColombusColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_office_TechId_ColombusNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_office_TechId_ColombusColumn)
        End Function
        
        Public Sub Setcenter_office_TechId_ColombusNull()
            Me(Me.tableistCenter.center_office_TechId_ColombusColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_ColombusFolderNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ColombusFolderColumn)
        End Function
        
        Public Sub Setcenter_ColombusFolderNull()
            Me(Me.tableistCenter.center_ColombusFolderColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Covers the Colombus column itself, separate from the user, office and folder columns
        ''' checked above.
        ''' </summary>
        Public Function Iscenter_ColombusNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ColombusColumn)
        End Function
        
        Public Sub Setcenter_ColombusNull()
            Me(Me.tableistCenter.center_ColombusColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_InsuranceInvoicePassengerNameNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InsuranceInvoicePassengerNameColumn)
        End Function
        
        Public Sub Setcenter_InsuranceInvoicePassengerNameNull()
            Me(Me.tableistCenter.center_InsuranceInvoicePassengerNameColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The FPinvoice… columns that follow form a group parallel to the FTinvoice… ones. Each
        ''' setting has its own column, check and clear.
        ''' </summary>
        Public Function Iscenter_FPinvoiceRealizeServiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FPinvoiceRealizeServiceColumn)
        End Function
        
        Public Sub Setcenter_FPinvoiceRealizeServiceNull()
            Me(Me.tableistCenter.center_FPinvoiceRealizeServiceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_FPinvoiceNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FPinvoiceNumberColumn)
        End Function
        
        Public Sub Setcenter_FPinvoiceNumberNull()
            Me(Me.tableistCenter.center_FPinvoiceNumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_FPinvoicePassangerNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FPinvoicePassangerColumn)
        End Function
        
        Public Sub Setcenter_FPinvoicePassangerNull()
            Me(Me.tableistCenter.center_FPinvoicePassangerColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_FPinvoiceAirlineNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FPinvoiceAirlineColumn)
        End Function
        
        ''' <summary>
        ''' Clears only FPinvoiceAirline. The route, number and passenger settings of the same row
        ''' are untouched.
        ''' </summary>
        Public Sub Setcenter_FPinvoiceAirlineNull()
            Me(Me.tableistCenter.center_FPinvoiceAirlineColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_FPinvoiceRouteNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FPinvoiceRouteColumn)
        End Function
        
        Public Sub Setcenter_FPinvoiceRouteNull()
            Me(Me.tableistCenter.center_FPinvoiceRouteColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like every Is…Null member here, this returns True only for DBNull in its column and
        ''' never modifies the row or its RowState.
        ''' </summary>
        Public Function Iscenter_FPinvoiceAskNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FPinvoiceAskColumn)
        End Function
        
    End Class
    
End Class
