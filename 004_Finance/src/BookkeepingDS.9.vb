' Gives each row of the isvBookkeeping_InvoiceCredited table a pair of null helpers per column.
' One reports whether the cell is database NULL, and the other writes NULL into it. Every method
' reaches its cell through the row's tableisvBookkeeping_InvoiceCredited field, which supplies the
' DataColumn objects, and then hands the work to the base DataRow. The columns prefixed inv_,
' invdet_ and pretence_ all sit side by side on one row, and no helper reads or changes any column
' but its own. Callers use the Is…Null method to tell a stored value apart from NULL before they
' act on the cell.
Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_InvoiceCreditedRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Passes the column object to DataRow.IsNull, which returns True only when the cell's
        ''' current value is DBNull. Looking the column up by object rather than by name skips a
        ''' string lookup on every call.
        ''' </summary>
        Public Function Isinv_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_paymode_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Writes Convert.DBNull, the same object as DBNull.Value, through the row indexer.
        ''' ColumnChanging and ColumnChanged fire, and an Unchanged row becomes Modified. The
        ''' database row is untouched until the table's changes are saved elsewhere.
        ''' </summary>
        Public Sub Setinv_paymode_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull makes this True. A currency id stored as 0 is a real value, so the method
        ''' returns False for it.
        ''' </summary>
        Public Function Isinv_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_curr_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' If the column has AllowDBNull set to False, the assignment throws NoNullAllowedException
        ''' and the cell keeps its old value. A ReadOnly column throws ReadOnlyException instead.
        ''' </summary>
        Public Sub Setinv_curr_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reads the Current version of the row. On a row that has been Deleted but not yet
        ''' accepted, the call throws DeletedRowInaccessibleException instead of returning False.
        ''' </summary>
        Public Function Isinv_office_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_office_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Inside a BeginEdit block the NULL is only a proposed value. Isinv_office_UniIdNull sees
        ''' it at once, CancelEdit puts the old value back, and EndEdit commits it.
        ''' </summary>
        Public Sub Setinv_office_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_office_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same check as the other id columns. It only inspects inv_center_UniId and says nothing
        ''' about whether related rows exist.
        ''' </summary>
        Public Function Isinv_center_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_center_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Clears only inv_center_UniId. Other id columns on the row, such as inv_office_UniId,
        ''' keep their values.
        ''' </summary>
        Public Sub Setinv_center_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_center_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when inv_user_UniId holds DBNull. Test it before reading the cell, so that
        ''' NULL is not treated as an id.
        ''' </summary>
        Public Function Isinv_user_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_user_UniIdColumn)
        End Function
        
        Public Sub Setinv_user_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_user_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' inv_client_UniId and inv_client_UniId_Agent are separate columns. This checks only the
        ''' first, so a row may have a client id and a NULL agent id, or the other way round.
        ''' </summary>
        Public Function Isinv_client_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_client_UniIdColumn)
        End Function
        
        Public Sub Setinv_client_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_client_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks inv_res_TechId alone. Other identifier columns on the row have no effect on the
        ''' result.
        ''' </summary>
        Public Function Isinv_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_res_TechIdColumn)
        End Function
        
        ''' <summary>
        ''' Writes NULL to inv_res_TechId. Because the base row raises its change events, any
        ''' DataView bound to the table re-evaluates its filter for this row.
        ''' </summary>
        Public Sub Setinv_res_TechIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' inv_inv_UniId_Storno, inv_inv_UniId_Correction and inv_inv_UniId_Advance are tested
        ''' independently. Any combination of them can be NULL on one row.
        ''' </summary>
        Public Function Isinv_inv_UniId_StornoNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_inv_UniId_StornoColumn)
        End Function
        
        ''' <summary>
        ''' Clears only the Storno reference. Nothing here also clears or sets inv_StornoDate, so
        ''' keeping the two in step is up to the caller.
        ''' </summary>
        Public Sub Setinv_inv_UniId_StornoNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_inv_UniId_StornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only for DBNull in inv_inv_UniId_Correction. The Storno and Advance references are
        ''' not consulted.
        ''' </summary>
        Public Function Isinv_inv_UniId_CorrectionNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_inv_UniId_CorrectionColumn)
        End Function
        
        Public Sub Setinv_inv_UniId_CorrectionNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_inv_UniId_CorrectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the Advance reference alone. inv_AdvanceSum is a separate column with its own
        ''' helper further down.
        ''' </summary>
        Public Function Isinv_inv_UniId_AdvanceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_inv_UniId_AdvanceColumn)
        End Function
        
        Public Sub Setinv_inv_UniId_AdvanceNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_inv_UniId_AdvanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_country_UniIdColumn)
        End Function
        
        Public Sub Setinv_country_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A blank invoice number is not NULL. If inv_Number holds "", this returns False, and it
        ''' returns True only after Setinv_NumberNull or a NULL loaded from the source.
        ''' </summary>
        Public Function Isinv_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_NumberColumn)
        End Function
        
        Public Sub Setinv_NumberNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same rule for text columns as inv_Number: whitespace or "" counts as a value. Only
        ''' DBNull gives True.
        ''' </summary>
        Public Function Isinv_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_NameColumn)
        End Function
        
        Public Sub Setinv_NameNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' inv_PostCode, inv_City and inv_Address are separate cells, so a NULL in one says nothing
        ''' about the others.
        ''' </summary>
        Public Function Isinv_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_PostCodeColumn)
        End Function
        
        Public Sub Setinv_PostCodeNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_CityColumn)
        End Function
        
        Public Sub Setinv_CityNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks inv_Address alone. Clearing the postcode or city leaves this result unchanged.
        ''' </summary>
        Public Function Isinv_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_AddressColumn)
        End Function
        
        Public Sub Setinv_AddressNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For date columns DateTime.MinValue is a stored value, not NULL. A row holding 0001-01-01
        ''' in inv_MakeOutDate returns False.
        ''' </summary>
        Public Function Isinv_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_MakeOutDateColumn)
        End Function
        
        Public Sub Setinv_MakeOutDateNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_MakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The date helpers (MakeOut, FulFilment, Deadline, Payment) each look at one column. The
        ''' code enforces no ordering or dependency between these dates.
        ''' </summary>
        Public Function Isinv_FulFilmentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_FulFilmentDateColumn)
        End Function
        
        Public Sub Setinv_FulFilmentDateNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_FulFilmentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_DeadlineDateColumn)
        End Function
        
        Public Sub Setinv_DeadlineDateNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' inv_PaymentDate and inv_CurrRatePayment are tested by separate helpers. One can be NULL
        ''' while the other holds a value.
        ''' </summary>
        Public Function Isinv_PaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_PaymentDateColumn)
        End Function
        
        Public Sub Setinv_PaymentDateNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PaymentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' inv_TripDateFrom and inv_TripDateTo are independent. Clearing one leaves the other's
        ''' Is…Null result as it was.
        ''' </summary>
        Public Function Isinv_TripDateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_TripDateFromColumn)
        End Function
        
        Public Sub Setinv_TripDateFromNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_TripDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_TripDateToNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_TripDateToColumn)
        End Function
        
        Public Sub Setinv_TripDateToNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_TripDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' inv_Price and inv_PriceHUF are separate columns. After Setinv_PriceNull, Isinv_PriceNull
        ''' is True, but Isinv_PriceHUFNull stays False if a HUF amount is stored.
        ''' </summary>
        Public Function Isinv_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_PriceColumn)
        End Function
        
        ''' <summary>
        ''' Clears only inv_Price. Nothing recalculates or clears inv_PriceHUF or the invdet_ price
        ''' columns.
        ''' </summary>
        Public Sub Setinv_PriceNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A price of 0 is a value. This returns True only for DBNull, so a zero total and an
        ''' unknown total are told apart here.
        ''' </summary>
        Public Function Isinv_PriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_PriceHUFColumn)
        End Function
        
        Public Sub Setinv_PriceHUFNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PriceHUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' inv_CurrRateFulFill and inv_CurrRatePayment are checked separately. A rate stored as 0
        ''' or 1 still gives False.
        ''' </summary>
        Public Function Isinv_CurrRateFulFillNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_CurrRateFulFillColumn)
        End Function
        
        Public Sub Setinv_CurrRateFulFillNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_CurrRateFulFillColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CurrRatePaymentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_CurrRatePaymentColumn)
        End Function
        
        Public Sub Setinv_CurrRatePaymentNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_CurrRatePaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' inv_CommentHeader and inv_CommentFooter are independent text cells, and an empty comment
        ''' is not NULL.
        ''' </summary>
        Public Function Isinv_CommentHeaderNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_CommentHeaderColumn)
        End Function
        
        Public Sub Setinv_CommentHeaderNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_CommentHeaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CommentFooterNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_CommentFooterColumn)
        End Function
        
        Public Sub Setinv_CommentFooterNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_CommentFooterColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For a Boolean column, False and NULL differ: a row with inv_Printed = False returns
        ''' False, and only DBNull returns True.
        ''' </summary>
        Public Function Isinv_PrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_PrintedColumn)
        End Function
        
        Public Sub Setinv_PrintedNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' inv_PrintCount = 0 is a stored count, so this returns False for it. NULL means no count
        ''' is stored at all.
        ''' </summary>
        Public Function Isinv_PrintCountNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_PrintCountColumn)
        End Function
        
        Public Sub Setinv_PrintCountNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PrintCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PackageNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_PackageColumn)
        End Function
        
        Public Sub Setinv_PackageNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PackageColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks inv_StornoDate alone. inv_inv_UniId_Storno has its own helper and is not
        ''' consulted.
        ''' </summary>
        Public Function Isinv_StornoDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_StornoDateColumn)
        End Function
        
        Public Sub Setinv_StornoDateNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_StornoDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' inv_Delivered and inv_DeliveredDate are tested separately. The code does not require a
        ''' date when the flag is set, or the reverse.
        ''' </summary>
        Public Function Isinv_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_DeliveredColumn)
        End Function
        
        Public Sub Setinv_DeliveredNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_DeliveredDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_DeliveredDateColumn)
        End Function
        
        Public Sub Setinv_DeliveredDateNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_DeliveredDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks inv_ContractPrice only. It is independent of inv_Price and inv_PriceHUF.
        ''' </summary>
        Public Function Isinv_ContractPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_ContractPriceColumn)
        End Function
        
        Public Sub Setinv_ContractPriceNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_ContractPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_PositionNumberColumn)
        End Function
        
        Public Sub Setinv_PositionNumberNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like the other Boolean columns, a stored False in inv_Generated is not NULL.
        ''' </summary>
        Public Function Isinv_GeneratedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_GeneratedColumn)
        End Function
        
        Public Sub Setinv_GeneratedNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_GeneratedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' inv_ReportFile and inv_Report are different columns. Each has its own pair of helpers,
        ''' and clearing one leaves the other in place.
        ''' </summary>
        Public Function Isinv_ReportFileNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_ReportFileColumn)
        End Function
        
        Public Sub Setinv_ReportFileNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_ReportFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' inv_Premium and inv_PremiumInvoiceReceived are independent cells, checked by separate
        ''' helpers.
        ''' </summary>
        Public Function Isinv_PremiumNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_PremiumColumn)
        End Function
        
        Public Sub Setinv_PremiumNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PremiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_lang_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_lang_UniIdColumn)
        End Function
        
        Public Sub Setinv_lang_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_lang_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_client_UniId_AgentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_client_UniId_AgentColumn)
        End Function
        
        Public Sub Setinv_client_UniId_AgentNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_client_UniId_AgentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored False in inv_VATClosed returns False. inv_VATDate is checked by its own helper
        ''' and does not affect this result.
        ''' </summary>
        Public Function Isinv_VATClosedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_VATClosedColumn)
        End Function
        
        Public Sub Setinv_VATClosedNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_VATClosedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_VATDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_VATDateColumn)
        End Function
        
        Public Sub Setinv_VATDateNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_VATDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' inv_ReservationNumber is separate from inv_Number. A blank string here counts as a
        ''' value.
        ''' </summary>
        Public Function Isinv_ReservationNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_ReservationNumberColumn)
        End Function
        
        Public Sub Setinv_ReservationNumberNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_ReservationNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PremiumInvoiceReceivedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_PremiumInvoiceReceivedColumn)
        End Function
        
        Public Sub Setinv_PremiumInvoiceReceivedNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PremiumInvoiceReceivedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ReportNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_ReportColumn)
        End Function
        
        Public Sub Setinv_ReportNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_ReportColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks inv_ts alone, with the same DBNull test as every other helper.
        ''' </summary>
        Public Function Isinv_tsNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_tsColumn)
        End Function
        
        ''' <summary>
        ''' If inv_ts is ReadOnly or disallows NULL in the table's schema, the assignment throws and
        ''' the cell is unchanged.
        ''' </summary>
        Public Sub Setinv_tsNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_tsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' inv_AdvanceSum = 0 returns False. Only DBNull returns True, so a zero advance and a
        ''' missing one stay distinct.
        ''' </summary>
        Public Function Isinv_AdvanceSumNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_AdvanceSumColumn)
        End Function
        
        Public Sub Setinv_AdvanceSumNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_AdvanceSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' inv_Discount and inv_Penalty have separate helpers. A zero discount is a value, not
        ''' NULL.
        ''' </summary>
        Public Function Isinv_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_DiscountColumn)
        End Function
        
        Public Sub Setinv_DiscountNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ExportedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_ExportedColumn)
        End Function
        
        Public Sub Setinv_ExportedNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_ExportedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks inv_bankacc_UniId only. An id of 0 counts as a stored value.
        ''' </summary>
        Public Function Isinv_bankacc_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_bankacc_UniIdColumn)
        End Function
        
        Public Sub Setinv_bankacc_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_bankacc_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PenaltyNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_PenaltyColumn)
        End Function
        
        Public Sub Setinv_PenaltyNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PenaltyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' inv_CreditedDate follows the date rule: DateTime.MinValue is a value, and only DBNull
        ''' returns True.
        ''' </summary>
        Public Function Isinv_CreditedDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_CreditedDateColumn)
        End Function
        
        Public Sub Setinv_CreditedDateNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_CreditedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The invdet_ columns start here. They belong to the same row object, so these helpers
        ''' touch the same DataRow as the inv_ helpers above.
        ''' </summary>
        Public Function Isinvdet_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.invdet_UniIdColumn)
        End Function
        
        Public Sub Setinvdet_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' invdet_inv_UniId is its own column. Its NULL state is not derived from, or kept equal
        ''' to, any inv_ column on the row.
        ''' </summary>
        Public Function Isinvdet_inv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.invdet_inv_UniIdColumn)
        End Function
        
        Public Sub Setinvdet_inv_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_inv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinvdet_stock_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.invdet_stock_UniIdColumn)
        End Function
        
        Public Sub Setinvdet_stock_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_stock_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinvdet_realserv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.invdet_realserv_UniIdColumn)
        End Function
        
        Public Sub Setinvdet_realserv_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_realserv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinvdet_vat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.invdet_vat_UniIdColumn)
        End Function
        
        Public Sub Setinvdet_vat_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_vat_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' An invdet_Amount of 0 is a value. This returns True only when the cell holds DBNull.
        ''' </summary>
        Public Function Isinvdet_AmountNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.invdet_AmountColumn)
        End Function
        
        Public Sub Setinvdet_AmountNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' invdet_NetPrice, invdet_NetPriceHUF, invdet_GrossPrice and invdet_GrossPriceHUF are four
        ''' separate cells. Clearing the net price leaves the gross price set, and none is
        ''' recomputed.
        ''' </summary>
        Public Function Isinvdet_NetPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.invdet_NetPriceColumn)
        End Function
        
        Public Sub Setinvdet_NetPriceNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_NetPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinvdet_NetPriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.invdet_NetPriceHUFColumn)
        End Function
        
        Public Sub Setinvdet_NetPriceHUFNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_NetPriceHUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks invdet_GrossPrice alone. A stored 0 returns False.
        ''' </summary>
        Public Function Isinvdet_GrossPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.invdet_GrossPriceColumn)
        End Function
        
        Public Sub Setinvdet_GrossPriceNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_GrossPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinvdet_GrossPriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.invdet_GrossPriceHUFColumn)
        End Function
        
        Public Sub Setinvdet_GrossPriceHUFNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_GrossPriceHUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' invdet_Name is separate from inv_Name and from Megnevezes, and a blank string is not
        ''' NULL.
        ''' </summary>
        Public Function Isinvdet_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.invdet_NameColumn)
        End Function
        
        Public Sub Setinvdet_NameNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the invdet_ft_UniId column alone, with the same DBNull test.
        ''' </summary>
        Public Function Isinvdet_ft_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.invdet_ft_UniIdColumn)
        End Function
        
        Public Sub Setinvdet_ft_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_ft_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinvdet_fp_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.invdet_fp_UniIdColumn)
        End Function
        
        Public Sub Setinvdet_fp_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_fp_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Megnevezes is a plain column of this table. The test is the same DBNull check as the
        ''' others.
        ''' </summary>
        Public Function IsMegnevezesNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.MegnevezesColumn)
        End Function
        
        Public Sub SetMegnevezesNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.MegnevezesColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the Tipus column. As with every helper here, an empty or zero value gives False.
        ''' </summary>
        Public Function IsTipusNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.TipusColumn)
        End Function
        
        Public Sub SetTipusNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.TipusColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The pretence_ columns start here, on the same row. pretence_UniId and pretence_TechId
        ''' are checked independently.
        ''' </summary>
        Public Function Ispretence_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.pretence_UniIdColumn)
        End Function
        
        Public Sub Setpretence_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.pretence_TechIdColumn)
        End Function
        
        Public Sub Setpretence_TechIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored False in pretence_SysActive is not NULL, so this returns False for it.
        ''' </summary>
        Public Function Ispretence_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.pretence_SysActiveColumn)
        End Function
        
        Public Sub Setpretence_SysActiveNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks pretence_pretencetype_UniId only. An id of 0 returns False.
        ''' </summary>
        Public Function Ispretence_pretencetype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.pretence_pretencetype_UniIdColumn)
        End Function
        
        Public Sub Setpretence_pretencetype_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_pretencetype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.pretence_NameColumn)
        End Function
        
        Public Sub Setpretence_NameNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' pretence_LedgerNumInterior, pretence_LedgerNumEU, pretence_LedgerNumNonEU and
        ''' pretence_LedgerNumVAT are four independent cells. Any subset of them can be NULL.
        ''' </summary>
        Public Function Ispretence_LedgerNumInteriorNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.pretence_LedgerNumInteriorColumn)
        End Function
        
        Public Sub Setpretence_LedgerNumInteriorNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_LedgerNumInteriorColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_LedgerNumEUNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.pretence_LedgerNumEUColumn)
        End Function
        
        Public Sub Setpretence_LedgerNumEUNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_LedgerNumEUColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_LedgerNumNonEUNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.pretence_LedgerNumNonEUColumn)
        End Function
        
        Public Sub Setpretence_LedgerNumNonEUNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_LedgerNumNonEUColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks pretence_LedgerNumVAT alone. A blank string counts as a value.
        ''' </summary>
        Public Function Ispretence_LedgerNumVATNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.pretence_LedgerNumVATColumn)
        End Function
        
        Public Sub Setpretence_LedgerNumVATNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.pretence_LedgerNumVATColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks pretence_CenterView with the same DataRow.IsNull call. On a Deleted row it throws
        ''' rather than returning a result.
        ''' </summary>
        Public Function Ispretence_CenterViewNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.pretence_CenterViewColumn)
        End Function
        
    End Class
    
End Class
