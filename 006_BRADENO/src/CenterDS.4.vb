' Exposes each column of one istCenter row as a typed property that reads and writes the cell
' through the column object held in tableistCenter. Each getter converts the boxed cell value to
' the property's type at run time. If the cell is DBNull, the getter wraps the resulting
' InvalidCastException in a StrongTypingException, so callers must check for a null cell before
' reading a column that may be empty. Each setter writes straight into the same cell through the
' DataRow indexer, so every write follows the usual row rules for state, edit versions and table
' column events.
Partial Public Class CenterDS
    Inherits Global.System.Data.DataSet

    Partial Public Class istCenterRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Byte-typed, so values run from 0 to 255; a stored 7 reads back as 7. If the cell held a
        ''' wider number such as 300, the conversion would raise OverflowException, which the Catch
        ''' below does not intercept, so it reaches the caller unwrapped.
        ''' </summary>
        Public Property center_VersionMinor() As Byte
            Get
                ' The Try spans only the indexer read and the conversion. Any InvalidCastException
                ' raised there is reported as a null-value error, whatever its actual source.
                Try
                    ' Indexing by the DataColumn object instead of by column name skips a name
                    ' lookup on every read. The indexer returns a boxed Object that CType converts
                    ' at run time.
                    Return CType(Me(Me.tableistCenter.center_VersionMinorColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    ' The original cast exception is kept as InnerException, so a caller catching
                    ' StrongTypingException can still inspect the underlying failure.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte)
                ' Writing through the indexer on an attached row in Unchanged state switches
                ' RowState to Modified. Between BeginEdit and EndEdit, the value is held as the
                ' proposed version until the edit ends.
                Me(Me.tableistCenter.center_VersionMinorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same Byte pattern as center_VersionMinor. Each property reads only its own cell, so a
        ''' DBNull in one throws only for that property and leaves the other readable.
        ''' </summary>
        Public Property center_VersionBuild() As Byte
            Get
                Try
                    ' An empty cell here fails the conversion rather than yielding 0, so zero and
                    ' missing stay distinguishable to callers.
                    Return CType(Me(Me.tableistCenter.center_VersionBuildColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte)
                ' The assignment happens even when the new value equals the current one, so the
                ' row can be marked Modified without any visible change.
                Me(Me.tableistCenter.center_VersionBuildColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' For this String column, an empty string is an ordinary stored value and comes back
        ''' as-is. A DBNull cell throws instead, so empty and missing are two different outcomes.
        ''' </summary>
        Public Property center_PdfFilesPath() As String
            Get
                Try
                    ' CType to String on the boxed cell returns the stored text unchanged; nothing
                    ' here trims it or checks its format.
                    Return CType(Me(Me.tableistCenter.center_PdfFilesPathColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' The setter stores the string without trimming or length checks. Any MaxLength
                ' limit set on the column is enforced by the indexer write, which then throws
                ' ArgumentException.
                Me(Me.tableistCenter.center_PdfFilesPathColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag read: a stored True returns True. A DBNull cell never quietly reads as
        ''' False; it throws StrongTypingException.
        ''' </summary>
        Public Property center_BookKeepingMarkDelivered() As Boolean
            Get
                Try
                    ' There is no fallback value. A caller wanting False for a missing flag must
                    ' test the cell for DBNull before calling this getter.
                    Return CType(Me(Me.tableistCenter.center_BookKeepingMarkDeliveredColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' The Boolean is boxed into the cell. The owning table raises its column-changing
                ' and column-changed events around the write, so handlers there can see or reject
                ' the new value.
                Me(Me.tableistCenter.center_BookKeepingMarkDeliveredColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Independent flag with the same read rules. Setting it has no effect on any other column
        ''' of the row.
        ''' </summary>
        Public Property center_UsePartnerBookingCode() As Boolean
            Get
                Try
                    ' A stored True or False converts directly, and only an unconvertible cell
                    ' such as DBNull reaches the Catch.
                    Return CType(Me(Me.tableistCenter.center_UsePartnerBookingCodeColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' A write inside an open edit stays proposed until EndEdit; CancelEdit discards it
                ' and restores the prior value.
                Me(Me.tableistCenter.center_UsePartnerBookingCodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same Boolean pattern; reading it before the column has been filled for a new row throws
        ''' if the cell is DBNull.
        ''' </summary>
        Public Property center_InvoiceAdvance() As Boolean
            Get
                Try
                    ' The conversion runs on every read, so repeated reads of an unchanged cell
                    ' repeat the unboxing work rather than caching a result.
                    Return CType(Me(Me.tableistCenter.center_InvoiceAdvanceColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Writing True to an Unchanged attached row marks it Modified. The original value
                ' stays available in the Original row version until AcceptChanges.
                Me(Me.tableistCenter.center_InvoiceAdvanceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag read with the same DBNull-to-StrongTypingException rule as the other flags
        ''' in this row.
        ''' </summary>
        Public Property center_InvoicePaymentrequest() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_InvoicePaymentrequestColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' The write goes to the Current version; RejectChanges on the row would put back
                ' the Original value stored before this assignment.
                Me(Me.tableistCenter.center_InvoicePaymentrequestColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same flag pattern. A caller reading several flags in sequence gets an exception at the
        ''' first one whose cell is DBNull, and the later reads are not performed.
        ''' </summary>
        Public Property center_InvoiceOppress() As Boolean
            Get
                Try
                    ' Only InvalidCastException is translated. Any other exception from the
                    ' indexer propagates unchanged to the caller.
                    Return CType(Me(Me.tableistCenter.center_InvoiceOppressColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_InvoiceOppressColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean column read and written like the other flags. The setter accepts only True or
        ''' False, so this property cannot store DBNull.
        ''' </summary>
        Public Property center_InvoiceNumberYearly() As Boolean
            Get
                Try
                    ' A cell holding True returns True. A DBNull cell makes the conversion throw,
                    ' and the Catch rewraps that exception.
                    Return CType(Me(Me.tableistCenter.center_InvoiceNumberYearlyColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_InvoiceNumberYearlyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same Boolean read pattern. It is a separate cell from center_InvoiceNumberYearly, so the
        ''' two values may differ freely.
        ''' </summary>
        Public Property center_CashReceiptNumberYearly() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_CashReceiptNumberYearlyColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_CashReceiptNumberYearlyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the full stored Date, time of day included. Comparisons against a date-only
        ''' value must drop the time part themselves.
        ''' </summary>
        Public Property center_FinancialCloseDate() As Date
            Get
                Try
                    ' CType to Date accepts a boxed Date directly. A DBNull cell fails the
                    ' conversion and is rewrapped below.
                    Return CType(Me(Me.tableistCenter.center_FinancialCloseDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' Date is a value type, so the setter cannot clear the cell. In VB, passing
                ' Nothing gives Date.MinValue, which is stored as a real date rather than as
                ' DBNull.
                Me(Me.tableistCenter.center_FinancialCloseDateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag using the shared read rules; a missing value throws instead of defaulting.
        ''' </summary>
        Public Property center_InvoiceMargin() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_InvoiceMarginColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_InvoiceMarginColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same Boolean pattern. The flag only reports the stored value; nothing in this class
        ''' applies it to other columns.
        ''' </summary>
        Public Property center_ClientCodeIsNumber() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_ClientCodeIsNumberColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_ClientCodeIsNumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read via CType with the DBNull check turned into StrongTypingException, like the
        ''' other flags.
        ''' </summary>
        Public Property center_InvoiceCheckFulFilment() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_InvoiceCheckFulFilmentColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_InvoiceCheckFulFilmentColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same flag pattern. Its value is read fresh from the cell each time, so a write elsewhere
        ''' on the row shows up on the next read.
        ''' </summary>
        Public Property center_GenerateInvoice() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_GenerateInvoiceColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_GenerateInvoiceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Byte range limits this count to 0 through 255. For example, 30 round-trips unchanged
        ''' through the setter and getter.
        ''' </summary>
        Public Property center_GenerateDays() As Byte
            Get
                Try
                    ' A DBNull cell throws rather than reading as 0, so 0 is returned only when 0
                    ' is actually stored.
                    Return CType(Me(Me.tableistCenter.center_GenerateDaysColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte)
                ' The Byte parameter rules out negative or oversized values at the call site, so
                ' the cell only ever receives 0 to 255 through this setter.
                Me(Me.tableistCenter.center_GenerateDaysColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag with the shared DBNull rule.
        ''' </summary>
        Public Property center_Ticket() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_TicketColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_TicketColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same Boolean pattern; separate from center_Ticket, so the two can be set independently.
        ''' </summary>
        Public Property center_Voucher() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_VoucherColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_VoucherColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag read through CType, with the usual StrongTypingException on DBNull.
        ''' </summary>
        Public Property center_InvoiceWithoutInsurance() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_InvoiceWithoutInsuranceColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_InvoiceWithoutInsuranceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same flag pattern; reading does not change the row, and only the setter affects
        ''' RowState.
        ''' </summary>
        Public Property center_DetailedAdvanceInvoice() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_DetailedAdvanceInvoiceColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_DetailedAdvanceInvoiceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag using the same typed read and write as the other flags.
        ''' </summary>
        Public Property center_InvoiceRequired() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_InvoiceRequiredColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_InvoiceRequiredColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The Unique flags that follow are separate Boolean cells. Each reads and writes only its
        ''' own column, and none of them checks the others.
        ''' </summary>
        Public Property center_UniqueOrder() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_UniqueOrderColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_UniqueOrderColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same Boolean pattern as center_UniqueOrder, stored in its own column.
        ''' </summary>
        Public Property center_UniqueOrderForm() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_UniqueOrderFormColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_UniqueOrderFormColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag; a DBNull cell throws StrongTypingException.
        ''' </summary>
        Public Property center_UniqueVoucher() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_UniqueVoucherColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_UniqueVoucherColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag with the shared read and write rules.
        ''' </summary>
        Public Property center_UniqueConfirmation() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_UniqueConfirmationColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_UniqueConfirmationColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Last of the Unique flags, with the same pattern.
        ''' </summary>
        Public Property center_UniqueRequest() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_UniqueRequestColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_UniqueRequestColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The Integer is returned as stored. Nothing in this getter checks that it matches a row
        ''' elsewhere, so any such check must happen outside this property.
        ''' </summary>
        Public Property center_DefaultSupplierCurrency_UniId() As Integer
            Get
                Try
                    ' A DBNull cell here means no identifier is stored and surfaces as
                    ' StrongTypingException, never as 0.
                    Return CType(Me(Me.tableistCenter.center_DefaultSupplierCurrency_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_DefaultSupplierCurrency_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer range is -2,147,483,648 to 2,147,483,647. A wider number in the cell would raise
        ''' OverflowException, which escapes the Catch.
        ''' </summary>
        Public Property center_ReservationDeadline() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_ReservationDeadlineColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_ReservationDeadlineColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same Integer pattern. Negative values are accepted by the setter as-is, since no range
        ''' check is made here.
        ''' </summary>
        Public Property center_ReservationConditional() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_ReservationConditionalColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_ReservationConditionalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer read via CType. The value is returned without any bound check, so callers must
        ''' validate it against their own limits.
        ''' </summary>
        Public Property center_ReservationMaxLength() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_ReservationMaxLengthColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_ReservationMaxLengthColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Separate Boolean cell from center_InvoiceandCashReceipt. Setting one never changes the
        ''' other.
        ''' </summary>
        Public Property center_CashReceiptandInvoice() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_CashReceiptandInvoiceColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_CashReceiptandInvoiceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The counterpart flag; read and written on its own column with the same DBNull rule.
        ''' </summary>
        Public Property center_InvoiceandCashReceipt() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_InvoiceandCashReceiptColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_InvoiceandCashReceiptColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag read with the shared DBNull-to-StrongTypingException conversion.
        ''' </summary>
        Public Property center_ManualCashRegister() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_ManualCashRegisterColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_ManualCashRegisterColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same Boolean pattern used by every flag in this row.
        ''' </summary>
        Public Property center_CheckonInvoice() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_CheckonInvoiceColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_CheckonInvoiceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag for its own column, independent of center_NonPackageWithGeneralProfit.
        ''' </summary>
        Public Property center_PackageWithGeneralProfit() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_PackageWithGeneralProfitColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_PackageWithGeneralProfitColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The sibling flag. Both may be True at once, because nothing here enforces exclusivity.
        ''' </summary>
        Public Property center_NonPackageWithGeneralProfit() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_NonPackageWithGeneralProfitColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_NonPackageWithGeneralProfitColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Byte caps the value at 255; zero is a valid stored value and is distinct from DBNull,
        ''' which throws.
        ''' </summary>
        Public Property center_PackageDiscount() As Byte
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_PackageDiscountColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte)
                Me(Me.tableistCenter.center_PackageDiscountColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag with the same typed read and write.
        ''' </summary>
        Public Property center_PaySupplierAfterConfirmed() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_PaySupplierAfterConfirmedColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_PaySupplierAfterConfirmedColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag. The getter returns only what is stored and triggers no action of its own.
        ''' </summary>
        Public Property center_CurrencyRateImport() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_CurrencyRateImportColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_CurrencyRateImportColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag in its own column, separate from center_ReservationStornoInvoice.
        ''' </summary>
        Public Property center_ReservationStornoInvoiceAdvance() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_ReservationStornoInvoiceAdvanceColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_ReservationStornoInvoiceAdvanceColumn) = value
            End Set
        End Property

        Public Property center_ReservationStornoInvoice() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_ReservationStornoInvoiceColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_ReservationStornoInvoiceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag following the shared pattern.
        ''' </summary>
        Public Property center_GenerateAdvanceInvoice() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_GenerateAdvanceInvoiceColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_GenerateAdvanceInvoiceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' An opaque Integer passed through unchanged. This class neither splits nor validates its
        ''' contents.
        ''' </summary>
        Public Property center_ModulesCode() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_ModulesCodeColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_ModulesCodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer read through CType, with no range check here; for example, 0 or a negative
        ''' number is returned as stored.
        ''' </summary>
        Public Property center_EventLogMonth() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_EventLogMonthColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_EventLogMonthColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The Integer identifier is returned as stored; a DBNull cell throws rather than yielding
        ''' 0.
        ''' </summary>
        Public Property center_tokeninvtype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_tokeninvtype_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_tokeninvtype_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag using the shared DBNull rule.
        ''' </summary>
        Public Property center_StornoAddReq() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_StornoAddReqColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_StornoAddReqColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Kept as a String, so the text round-trips exactly, including any leading zeros or spaces
        ''' it contains.
        ''' </summary>
        Public Property center_DutyNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_DutyNumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' The setter stores the text unchanged. Any MaxLength limit on the column is
                ' enforced by the indexer write.
                Me(Me.tableistCenter.center_DutyNumberColumn) = value
            End Set
        End Property

    End Class

End Class
