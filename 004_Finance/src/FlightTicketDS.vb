' Adds a strongly typed row class to a DataSet, with properties that read and write cells of the
' istFlightTicket table by DataColumn object rather than by name. Each getter takes the Object
' held in the cell, casts it to the property's type, and rethrows an InvalidCastException (for
' example when the cell holds DBNull) as a StrongTypingException with the original kept as the
' inner exception. Each setter assigns through the DataRow indexer, so the table's column checks,
' change events and row-state tracking run on every write. The only state the members share is the
' tableistFlightTicket reference, which supplies every column object. The Is…Null and Set…Null
' helpers at the end test or clear a cell without a typed cast, so callers can check a cell before
' reading it.
Partial Public Class FlightTicketDS
    Inherits System.Data.DataSet

    Partial Public Class istFlightTicketRow
        Inherits System.Data.DataRow

        ''' <summary>
        ''' Every property below works the same way: the getter reads through a column object held
        ''' by tableistFlightTicket and casts the result, and the setter writes the cell directly.
        ''' ft_Discount and ft_DiscountPercent are separate columns, and no code here keeps one in
        ''' step with the other, so code that changes one must update the other itself.
        ''' </summary>
        Public Property ft_Discount() As Decimal
            Get
                ' The Try wraps only the read and cast. The indexer does not throw for an empty
                ' cell; it returns DBNull.Value, so the failure shows up at the CType conversion.
                Try
                    ' Indexing by DataColumn skips a name lookup on each read. The column must
                    ' belong to this row's table, or the indexer throws ArgumentException. A cell
                    ' holding the Decimal 1500.00 comes back as 1500.00.
                    Return CType(Me(Me.tableistFlightTicket.ft_DiscountColumn), Decimal)
                Catch e As System.InvalidCastException
                    ' Rewraps the cast failure as StrongTypingException and keeps the original as
                    ' InnerException, so callers of any typed property here can catch a single
                    ' exception type. The message names DBNull as the cause.
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The indexer assignment validates the value against the column and raises
                ' ColumnChanging and ColumnChanged. It also moves an Unchanged row to Modified,
                ' while an Added row stays Added. A later AcceptChanges or RejectChanges decides
                ' whether the new value is kept.
                Me(Me.tableistFlightTicket.ft_DiscountColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as Decimal and returned without scaling or clamping, so a value is read back
        ''' exactly as it was written, whether 10 or 0.10 was meant as ten percent.
        ''' </summary>
        Public Property ft_DiscountPercent() As Decimal
            Get
                Try
                    ' Same cast and rewrap as ft_Discount: a stored 7.5 reads back as 7.5, while a
                    ' DBNull cell throws StrongTypingException instead of returning 0.
                    Return CType(Me(Me.tableistFlightTicket.ft_DiscountPercentColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' No range check is made here; a negative or above-100 value is stored unless the
                ' table's column rules or event handlers reject it during the assignment.
                Me(Me.tableistFlightTicket.ft_DiscountPercentColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ft_TAX and ft_TAXExtra are independent Decimal columns with identical accessors. No
        ''' property in this class adds them together, so any total has to be computed by the
        ''' caller.
        ''' </summary>
        Public Property ft_TAX() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_TAXColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistFlightTicket.ft_TAXColumn) = value
            End Set
        End Property

        Public Property ft_TAXExtra() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_TAXExtraColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistFlightTicket.ft_TAXExtraColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String getters use the same try-and-rewrap shape as the numeric ones. Converting DBNull
        ''' to String fails in VB, so an empty cell never comes back as Nothing or as an empty
        ''' string. Callers that allow a missing value must first check the cell with IsNull on its
        ''' column.
        ''' </summary>
        Public Property ft_PassangerName() As String
            Get
                Try
                    ' A cell holding text returns that text unchanged. A DBNull cell makes the
                    ' conversion throw InvalidCastException, which the Catch below rewraps.
                    Return CType(Me(Me.tableistFlightTicket.ft_PassangerNameColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' The string is stored as passed, with no trimming or length check at this level.
                ' A value that breaks a column limit, if one is set, fails inside the indexer
                ' instead.
                Me(Me.tableistFlightTicket.ft_PassangerNameColumn) = value
            End Set
        End Property

        Public Property ft_PassangerType() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_PassangerTypeColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicket.ft_PassangerTypeColumn) = value
            End Set
        End Property

        Public Property ft_Route() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_RouteColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicket.ft_RouteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CType from Object to Integer works for a boxed Integer cell (a stored 42 returns 42),
        ''' and DBNull fails and is rewrapped. Only the raw number is exposed; nothing here looks up
        ''' anything that the number refers to.
        ''' </summary>
        Public Property ft_destcountry_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_destcountry_UniIdColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistFlightTicket.ft_destcountry_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Zero is a valid stored value and reads back as 0, which is different from a DBNull cell,
        ''' which throws instead.
        ''' </summary>
        Public Property ft_Distance() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_DistanceColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistFlightTicket.ft_DistanceColumn) = value
            End Set
        End Property

        Public Property ft_Comment() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_CommentColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicket.ft_CommentColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed as Integer, unlike the Decimal amount columns such as ft_PriceExtra and
        ''' ft_HandlingFee, so fractional values cannot be passed through this property. The two
        ''' columns are independent, and neither accessor reads the other.
        ''' </summary>
        Public Property ft_ExtraPrice() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_ExtraPriceColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistFlightTicket.ft_ExtraPriceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Like the other _TechId and _UniId properties, this one carries only an Integer; neither
        ''' the getter nor the setter checks what the number refers to.
        ''' </summary>
        Public Property ft_cashrecdet_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_cashrecdet_TechIdColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistFlightTicket.ft_cashrecdet_TechIdColumn) = value
            End Set
        End Property

        Public Property ft_Segments() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_SegmentsColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistFlightTicket.ft_SegmentsColumn) = value
            End Set
        End Property

        Public Property ft_ImportFile() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_ImportFileColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicket.ft_ImportFileColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored Date exactly as it is, including any time-of-day part; no time-zone
        ''' or date-only conversion is applied.
        ''' </summary>
        Public Property ft_ImportDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_ImportDateColumn), Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' Stores the Date as passed, so callers that want only the day must strip the time
                ' before they assign.
                Me(Me.tableistFlightTicket.ft_ImportDateColumn) = value
            End Set
        End Property

        Public Property ft_curr_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_curr_UniIdColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistFlightTicket.ft_curr_UniIdColumn) = value
            End Set
        End Property

        Public Property ft_qualara_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_qualara_UniIdColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistFlightTicket.ft_qualara_UniIdColumn) = value
            End Set
        End Property

        Public Property ft_paymode_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_paymode_UniIdColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistFlightTicket.ft_paymode_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean getters also throw on DBNull instead of reading it as False. A cell that can be
        ''' True, False or empty must therefore be tested for DBNull before this property is read.
        ''' </summary>
        Public Property ft_NotInvoice() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_NotInvoiceColumn), Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistFlightTicket.ft_NotInvoiceColumn) = value
            End Set
        End Property

        Public Property ft_ExchangeType() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_ExchangeTypeColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicket.ft_ExchangeTypeColumn) = value
            End Set
        End Property

        Public Property ft_RegistrationFee() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_RegistrationFeeColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistFlightTicket.ft_RegistrationFeeColumn) = value
            End Set
        End Property

        Public Property ft_class_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_class_UniIdColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistFlightTicket.ft_class_UniIdColumn) = value
            End Set
        End Property

        Public Property ft_DepartureDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_DepartureDateColumn), Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableistFlightTicket.ft_DepartureDateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' selected and _nothing follow the same pattern as the ft_ columns and write into the same
        ''' row. Setting either one counts as a row change and affects RowState like any other
        ''' column.
        ''' </summary>
        Public Property selected() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.selectedColumn), Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistFlightTicket.selectedColumn) = value
            End Set
        End Property

        Public Property _nothing() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket._nothingColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicket._nothingColumn) = value
            End Set
        End Property

        Public Property ft_RecordLocator() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_RecordLocatorColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicket.ft_RecordLocatorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ft_TransactionNumber is an Integer, while ft_ExchangeNumber and ft_ConnectingNumber are
        ''' Strings. Leading zeros survive only in the String columns, because an Integer cell
        ''' written as 007 holds and returns 7.
        ''' </summary>
        Public Property ft_TransactionNumber() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_TransactionNumberColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistFlightTicket.ft_TransactionNumberColumn) = value
            End Set
        End Property

        Public Property ft_TourCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_TourCodeColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicket.ft_TourCodeColumn) = value
            End Set
        End Property

        Public Property ft_ElectronicTicket() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_ElectronicTicketColumn), Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistFlightTicket.ft_ElectronicTicketColumn) = value
            End Set
        End Property

        Public Property ft_ConnectingNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_ConnectingNumberColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicket.ft_ConnectingNumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A second discount pair kept in its own Decimal columns. With ft_Discount at 100 and
        ''' ft_Discount2 at 50, each getter returns only its own value, and no property here
        ''' combines them.
        ''' </summary>
        Public Property ft_Discount2() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_Discount2Column), Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistFlightTicket.ft_Discount2Column) = value
            End Set
        End Property

        Public Property ft_Discount2Percent() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_Discount2PercentColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistFlightTicket.ft_Discount2PercentColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flags such as ft_ManualPricing, ft_GlobalFares and ft_STP are stored
        ''' independently; setting one never changes another cell in the row.
        ''' </summary>
        Public Property ft_ManualPricing() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_ManualPricingColumn), Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistFlightTicket.ft_ManualPricingColumn) = value
            End Set
        End Property

        Public Property ft_GlobalFares() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_GlobalFaresColumn), Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistFlightTicket.ft_GlobalFaresColumn) = value
            End Set
        End Property

        Public Property ft_STP() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_STPColumn), Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistFlightTicket.ft_STPColumn) = value
            End Set
        End Property

        Public Property ft_ExchangeNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_ExchangeNumberColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicket.ft_ExchangeNumberColumn) = value
            End Set
        End Property

        Public Property ft_bookinguser_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_bookinguser_TechIdColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistFlightTicket.ft_bookinguser_TechIdColumn) = value
            End Set
        End Property

        Public Property ft_bookingoffice_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_bookingoffice_TechIdColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistFlightTicket.ft_bookingoffice_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the cell content with no rounding, so a stored 12.345 reads back as
        ''' 12.345 regardless of any currency precision.
        ''' </summary>
        Public Property ft_PriceExtra() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_PriceExtraColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistFlightTicket.ft_PriceExtraColumn) = value
            End Set
        End Property

        Public Property ft_HandlingFee() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_HandlingFeeColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistFlightTicket.ft_HandlingFeeColumn) = value
            End Set
        End Property

        Public Property ft_FreeText() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_FreeTextColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicket.ft_FreeTextColumn) = value
            End Set
        End Property

        Public Property ft_GroupName() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_GroupNameColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicket.ft_GroupNameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Another Decimal amount column, read and written with the same cast and indexer; it has
        ''' no link in this class to the other price columns.
        ''' </summary>
        Public Property ft_PriceHUF() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_PriceHUFColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistFlightTicket.ft_PriceHUFColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' An Integer column like the other _TechId properties: 0 reads back as 0, and only a
        ''' DBNull cell produces StrongTypingException.
        ''' </summary>
        Public Property ft_client_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_client_TechIdColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistFlightTicket.ft_client_TechIdColumn) = value
            End Set
        End Property

        Public Property ft_PositionNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_PositionNumberColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicket.ft_PositionNumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The last typed accessor. The members after it work on DBNull directly instead of going
        ''' through a typed cast, so they do not raise StrongTypingException for an empty cell.
        ''' </summary>
        Public Property ft_MISRC() As String
            Get
                Try
                    Return CType(Me(Me.tableistFlightTicket.ft_MISRCColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistFlightTicket.ft_MISRCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns True when the ft_SysActive cell holds DBNull. IsNull takes the column object and
        ''' makes no cast, so an empty cell gives True instead of an exception. This is the check to
        ''' run before any code casts this cell.
        ''' </summary>
        Public Function Isft_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_SysActiveColumn)
        End Function

        ''' <summary>
        ''' Clears the cell by writing System.Convert.DBNull, the same object as DBNull.Value.
        ''' Afterwards Isft_SysActiveNull returns True, and any cast of the cell to a value type
        ''' fails.
        ''' </summary>
        Public Sub Setft_SysActiveNull()
            ' This write goes through the indexer like the property setters, so it counts as a
            ' change: an Unchanged row becomes Modified, and a column that disallows DBNull can
            ' reject the value.
            Me(Me.tableistFlightTicket.ft_SysActiveColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same test for the ft_Type column. A True result means a cast of the cell would fail, so
        ''' branch on this first when empty is allowed.
        ''' </summary>
        Public Function Isft_TypeNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_TypeColumn)
        End Function

        ''' <summary>
        ''' Marks ft_Type as empty; calling it on a cell that is already DBNull just writes DBNull
        ''' again, but the row is still treated as changed.
        ''' </summary>
        Public Sub Setft_TypeNull()
            Me(Me.tableistFlightTicket.ft_TypeColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests ft_airlines_UniId for DBNull. For an Integer column, this is the only way to tell
        ''' an empty cell from a stored 0 without catching an exception.
        ''' </summary>
        Public Function Isft_airlines_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistFlightTicket.ft_airlines_UniIdColumn)
        End Function

        ''' <summary>
        ''' Clears ft_airlines_UniId to DBNull; to undo it before saving, call RejectChanges on the
        ''' row or assign a number again.
        ''' </summary>
        Public Sub Setft_airlines_UniIdNull()
            Me(Me.tableistFlightTicket.ft_airlines_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests ft_inv_UniId for DBNull, so callers can handle an empty cell with a plain If
        ''' instead of catching an exception.
        ''' </summary>
        Public Function Isft_inv_UniIdNull() As Boolean
            ' Uses the column object from tableistFlightTicket, like every member above, so it
            ' depends on the same table reference being set for this row.
            Return Me.IsNull(Me.tableistFlightTicket.ft_inv_UniIdColumn)
        End Function

    End Class

End Class
