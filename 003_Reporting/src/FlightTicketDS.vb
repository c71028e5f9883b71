' Gives rows of the isvFlightTicket table typed access: RefundDate reads and writes a DateTime,
' and each other column has a test for database null and, for most, a way to set it to null. Each
' member picks its DataColumn through tableisvFlightTicket and then works through the base
' DataRow, so everything depends on that object's column fields. The Is...Null functions only
' read. The Set...Null subs and the RefundDate setter write through the DataRow indexer, which
' raises ColumnChanging and ColumnChanged and moves an attached Unchanged row to Modified. Callers
' should run the matching null test before a typed read, because the RefundDate getter throws on
' DBNull instead of returning a default.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports Base
Imports Base.DB
Imports Base.XML

Partial Public Class FlightTicketDS
    Inherits DataSet
    Partial Public Class isvFlightTicketRow
        Inherits DataRow

        ''' <summary>
        ''' Wraps the RefundDate cell as a DateTime. Reading needs a non-null cell, and writing can
        ''' store only a real date, never DBNull.
        ''' </summary>
        Public Property RefundDate() As System.DateTime
            Get
                ' The Try covers only the cast below, so the Catch sees only failures of the
                ' conversion itself.
                Try
                    ' CType unboxes the stored object. If the cell holds DBNull.Value, as a NULL
                    ' loaded from SQL Server would, the conversion raises InvalidCastException and
                    ' control passes to the Catch instead of returning a value.
                    Return CType(Me(Me.tableisvFlightTicket.RefundDateColumn), System.DateTime)
                Catch e As System.InvalidCastException
                    ' Rethrows the cast failure as a StrongTypingException and keeps it as
                    ' InnerException. Other exceptions pass through unchanged, for example
                    ' DeletedRowInaccessibleException when the row has been deleted.
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As System.DateTime)
                ' DateTime is a value type, so this setter cannot clear the column. Clearing it
                ' means assigning DBNull.Value through the indexer with RefundDateColumn. The
                ' assignment fires the usual column events and marks an Unchanged attached row as
                ' Modified.
                Me(Me.tableisvFlightTicket.RefundDateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IsNull reads the default version of the row. While BeginEdit is open that is the
        ''' proposed value, so a null set inside the edit is seen here before EndEdit runs.
        ''' </summary>
        Public Function IsFizetesiModNull() As Boolean
            ' DataRow.IsNull rejects a column that belongs to another table with an
            ' ArgumentException, and a Nothing column with ArgumentNullException, so
            ' FizetesiModColumn must come from this row's table.
            Return Me.IsNull(Me.tableisvFlightTicket.FizetesiModColumn)
        End Function

        Public Sub SetFizetesiModNull()
            ' Convert.DBNull is the same object as DBNull.Value. A column whose AllowDBNull is
            ' False refuses it with NoNullAllowedException once the change reaches the table, so
            ' these setters suit only nullable columns.
            Me(Me.tableisvFlightTicket.FizetesiModColumn) = System.Convert.DBNull
        End Sub

        Public Function IsKiallitvaNull() As Boolean
            ' A True result means the cell holds DBNull. An empty string or a zero is a stored
            ' value and gives False.
            Return Me.IsNull(Me.tableisvFlightTicket.KiallitvaColumn)
        End Function

        Public Sub SetKiallitvaNull()
            ' On a Deleted row this assignment throws DeletedRowInaccessibleException, as every
            ' Set...Null below does, because a deleted row's current values can no longer be
            ' written.
            Me(Me.tableisvFlightTicket.KiallitvaColumn) = System.Convert.DBNull
        End Sub

        Public Function IsRepjegyArNull() As Boolean
            ' Only DBNull makes this True. A price stored as 0 returns False, so code that treats
            ' a missing price differently from a free one must test this before reading the value.
            Return Me.IsNull(Me.tableisvFlightTicket.RepjegyArColumn)
        End Function

        Public Sub SetRepjegyArNull()
            ' After this call IsRepjegyArNull returns True until a new value is written. An
            ' Unchanged row becomes Modified, and the earlier value stays readable through
            ' DataRowVersion.Original until AcceptChanges.
            Me(Me.tableisvFlightTicket.RepjegyArColumn) = System.Convert.DBNull
        End Sub

        Public Function IsRepjegyTaxNull() As Boolean
            ' Price and tax are separate columns with separate null states. A row can carry a
            ' price with a null tax, so any sum of the two needs both tests first.
            Return Me.IsNull(Me.tableisvFlightTicket.RepjegyTaxColumn)
        End Function

        Public Sub SetRepjegyTaxNull()
            Me(Me.tableisvFlightTicket.RepjegyTaxColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The curr_, paymode_ and airline_ columns below are each tested on their own. A null in
        ''' one tells nothing about the others in the same group.
        ''' </summary>
        Public Function Iscurr_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.curr_SysActiveColumn)
        End Function

        Public Sub Setcurr_SysActiveNull()
            ' Clearing this cell leaves every other curr_ column and ft_curr_UniId untouched. The
            ' row keeps no link between them, so keeping them consistent is up to the caller.
            Me(Me.tableisvFlightTicket.curr_SysActiveColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.curr_NameColumn)
        End Function

        Public Sub Setcurr_NameNull()
            Me(Me.tableisvFlightTicket.curr_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscurr_LongNameNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.curr_LongNameColumn)
        End Function

        Public Sub Setcurr_LongNameNull()
            Me(Me.tableisvFlightTicket.curr_LongNameColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscurr_CentNull() As Boolean
            ' A curr_Cent of 0 is a stored number and reports False. Only a cleared or
            ' never-filled cell reports True.
            Return Me.IsNull(Me.tableisvFlightTicket.curr_CentColumn)
        End Function

        Public Sub Setcurr_CentNull()
            Me(Me.tableisvFlightTicket.curr_CentColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' For example, a row with paymode_NameHun filled and paymode_NameFr null gives False from
        ''' Ispaymode_NameHunNull and True from Ispaymode_NameFrNull, since each name column is
        ''' checked separately.
        ''' </summary>
        Public Function Ispaymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.paymode_UniIdColumn)
        End Function

        Public Sub Setpaymode_UniIdNull()
            ' paymode_UniId, ft_paymode_UniId and inv_paymode_UniId are three distinct columns.
            ' Nulling this one does not change the other two.
            Me(Me.tableisvFlightTicket.paymode_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispaymode_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.paymode_SysActiveColumn)
        End Function

        Public Sub Setpaymode_SysActiveNull()
            Me(Me.tableisvFlightTicket.paymode_SysActiveColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispaymode_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.paymode_NameHunColumn)
        End Function

        Public Sub Setpaymode_NameHunNull()
            Me(Me.tableisvFlightTicket.paymode_NameHunColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispaymode_NameEngNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.paymode_NameEngColumn)
        End Function

        Public Sub Setpaymode_NameEngNull()
            Me(Me.tableisvFlightTicket.paymode_NameEngColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispaymode_NameGerNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.paymode_NameGerColumn)
        End Function

        Public Sub Setpaymode_NameGerNull()
            Me(Me.tableisvFlightTicket.paymode_NameGerColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispaymode_NameFrNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.paymode_NameFrColumn)
        End Function

        Public Sub Setpaymode_NameFrNull()
            Me(Me.tableisvFlightTicket.paymode_NameFrColumn) = System.Convert.DBNull
        End Sub

        Public Function Isairline_SysActiveNull() As Boolean
            ' The airline_ group starts here. Each Set...Null in it writes a single cell and
            ' raises its own ColumnChanged event, so listeners see one event per cleared column.
            Return Me.IsNull(Me.tableisvFlightTicket.airline_SysActiveColumn)
        End Function

        Public Sub Setairline_SysActiveNull()
            Me(Me.tableisvFlightTicket.airline_SysActiveColumn) = System.Convert.DBNull
        End Sub

        Public Function Isairline_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.airline_NameColumn)
        End Function

        Public Sub Setairline_NameNull()
            Me(Me.tableisvFlightTicket.airline_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Isairline_BSPCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.airline_BSPCodeColumn)
        End Function

        Public Sub Setairline_BSPCodeNull()
            Me(Me.tableisvFlightTicket.airline_BSPCodeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isairline_QUALARACodeNull() As Boolean
            ' The column is taken from its own field on the table object. Renaming the column in
            ' the schema does not affect this lookup, because it is by reference, not by name.
            Return Me.IsNull(Me.tableisvFlightTicket.airline_QUALARACodeColumn)
        End Function

        Public Sub Setairline_QUALARACodeNull()
            Me(Me.tableisvFlightTicket.airline_QUALARACodeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isairline_ImportantNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.airline_ImportantColumn)
        End Function

        Public Sub Setairline_ImportantNull()
            Me(Me.tableisvFlightTicket.airline_ImportantColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_SysActiveNull() As Boolean
            ' The ft_ columns form the largest group. Each pair uses the same two DataRow calls,
            ' so null handling for one column never spreads to its neighbours.
            Return Me.IsNull(Me.tableisvFlightTicket.ft_SysActiveColumn)
        End Function

        Public Sub Setft_SysActiveNull()
            Me(Me.tableisvFlightTicket.ft_SysActiveColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_TypeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_TypeColumn)
        End Function

        Public Sub Setft_TypeNull()
            Me(Me.tableisvFlightTicket.ft_TypeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_paymode_UniIdNull() As Boolean
            ' ft_paymode_UniId is separate from paymode_UniId above. A row can hold an identifier
            ' here while the paymode_ detail columns are null, or the reverse.
            Return Me.IsNull(Me.tableisvFlightTicket.ft_paymode_UniIdColumn)
        End Function

        Public Sub Setft_paymode_UniIdNull()
            Me(Me.tableisvFlightTicket.ft_paymode_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_airlines_UniIdNull() As Boolean
            ' Testing the identifier does not check whether the airline_ detail columns are
            ' filled. Each of those needs its own test.
            Return Me.IsNull(Me.tableisvFlightTicket.ft_airlines_UniIdColumn)
        End Function

        Public Sub Setft_airlines_UniIdNull()
            Me(Me.tableisvFlightTicket.ft_airlines_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_inv_UniIdNull() As Boolean
            ' ft_inv_UniId and inv_UniId are two columns. A True here says nothing about whether
            ' the inv_ group further down holds values.
            Return Me.IsNull(Me.tableisvFlightTicket.ft_inv_UniIdColumn)
        End Function

        Public Sub Setft_inv_UniIdNull()
            Me(Me.tableisvFlightTicket.ft_inv_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_user_TechIdColumn)
        End Function

        Public Sub Setft_user_TechIdNull()
            Me(Me.tableisvFlightTicket.ft_user_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_office_TechIdColumn)
        End Function

        Public Sub Setft_office_TechIdNull()
            Me(Me.tableisvFlightTicket.ft_office_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_bookinguser_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_bookinguser_TechIdColumn)
        End Function

        Public Sub Setft_bookinguser_TechIdNull()
            Me(Me.tableisvFlightTicket.ft_bookinguser_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_bookingoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_bookingoffice_TechIdColumn)
        End Function

        Public Sub Setft_bookingoffice_TechIdNull()
            ' Like every setter here, this writes DBNull to the current value only. Nothing is
            ' sent to the database until an adapter saves the row.
            Me(Me.tableisvFlightTicket.ft_bookingoffice_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_class_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_class_UniIdColumn)
        End Function

        Public Sub Setft_class_UniIdNull()
            Me(Me.tableisvFlightTicket.ft_class_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_curr_UniIdColumn)
        End Function

        Public Sub Setft_curr_UniIdNull()
            ' Within one BeginEdit and EndEdit block, several Set...Null calls stay proposed until
            ' EndEdit. CancelEdit brings the earlier values back.
            Me(Me.tableisvFlightTicket.ft_curr_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_qualara_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_qualara_UniIdColumn)
        End Function

        Public Sub Setft_qualara_UniIdNull()
            Me(Me.tableisvFlightTicket.ft_qualara_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_cashrecdet_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_cashrecdet_TechIdColumn)
        End Function

        Public Sub Setft_cashrecdet_TechIdNull()
            Me(Me.tableisvFlightTicket.ft_cashrecdet_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_destcountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_destcountry_UniIdColumn)
        End Function

        Public Sub Setft_destcountry_UniIdNull()
            Me(Me.tableisvFlightTicket.ft_destcountry_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_MakeOutDateNull() As Boolean
            ' Check this before converting the ft_MakeOutDate cell to DateTime. The same CType
            ' that RefundDate uses would throw InvalidCastException on DBNull.
            Return Me.IsNull(Me.tableisvFlightTicket.ft_MakeOutDateColumn)
        End Function

        Public Sub Setft_MakeOutDateNull()
            Me(Me.tableisvFlightTicket.ft_MakeOutDateColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_NumberColumn)
        End Function

        Public Sub Setft_NumberNull()
            Me(Me.tableisvFlightTicket.ft_NumberColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_PriceNull() As Boolean
            ' A False result guarantees only that the cell is not DBNull. It says nothing about
            ' the value's range, so a negative price also returns False.
            Return Me.IsNull(Me.tableisvFlightTicket.ft_PriceColumn)
        End Function

        Public Sub Setft_PriceNull()
            Me(Me.tableisvFlightTicket.ft_PriceColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_DiscountNull() As Boolean
            ' The discount cell and the percent cell are independent. Either may be null while the
            ' other holds a value.
            Return Me.IsNull(Me.tableisvFlightTicket.ft_DiscountColumn)
        End Function

        Public Sub Setft_DiscountNull()
            Me(Me.tableisvFlightTicket.ft_DiscountColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_DiscountPercentNull() As Boolean
            ' A percent of 0 is a real value and returns False. Callers working out a discount
            ' should treat a True result apart from a zero percent.
            Return Me.IsNull(Me.tableisvFlightTicket.ft_DiscountPercentColumn)
        End Function

        Public Sub Setft_DiscountPercentNull()
            Me(Me.tableisvFlightTicket.ft_DiscountPercentColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_TAXNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_TAXColumn)
        End Function

        Public Sub Setft_TAXNull()
            ' After clearing, code that adds ft_TAX to ft_TAXExtra must test both cells.
            ' Converting the DBNull would throw, not give zero.
            Me(Me.tableisvFlightTicket.ft_TAXColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_TAXExtraNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_TAXExtraColumn)
        End Function

        Public Sub Setft_TAXExtraNull()
            Me(Me.tableisvFlightTicket.ft_TAXExtraColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_PassangerNameNull() As Boolean
            ' A name of zero length is a stored value and returns False. Only DBNull returns True.
            Return Me.IsNull(Me.tableisvFlightTicket.ft_PassangerNameColumn)
        End Function

        Public Sub Setft_PassangerNameNull()
            Me(Me.tableisvFlightTicket.ft_PassangerNameColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_PassangerTypeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_PassangerTypeColumn)
        End Function

        Public Sub Setft_PassangerTypeNull()
            Me(Me.tableisvFlightTicket.ft_PassangerTypeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_RouteNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_RouteColumn)
        End Function

        Public Sub Setft_RouteNull()
            Me(Me.tableisvFlightTicket.ft_RouteColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_DistanceNull() As Boolean
            ' True means no distance is stored. A distance of 0 is a value and returns False.
            Return Me.IsNull(Me.tableisvFlightTicket.ft_DistanceColumn)
        End Function

        Public Sub Setft_DistanceNull()
            Me(Me.tableisvFlightTicket.ft_DistanceColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_CommentColumn)
        End Function

        Public Sub Setft_CommentNull()
            Me(Me.tableisvFlightTicket.ft_CommentColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_SegmentsNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_SegmentsColumn)
        End Function

        Public Sub Setft_SegmentsNull()
            Me(Me.tableisvFlightTicket.ft_SegmentsColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_ImportFileNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_ImportFileColumn)
        End Function

        Public Sub Setft_ImportFileNull()
            Me(Me.tableisvFlightTicket.ft_ImportFileColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_ImportDateNull() As Boolean
            ' Check this before converting the cell to a date, since the indexer hands back
            ' DBNull.Value, not Nothing, for an empty cell.
            Return Me.IsNull(Me.tableisvFlightTicket.ft_ImportDateColumn)
        End Function

        Public Sub Setft_ImportDateNull()
            Me(Me.tableisvFlightTicket.ft_ImportDateColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_NotInvoiceNull() As Boolean
            ' The result reports only whether the cell is null. For a Boolean column, a stored
            ' False still returns False here.
            Return Me.IsNull(Me.tableisvFlightTicket.ft_NotInvoiceColumn)
        End Function

        Public Sub Setft_NotInvoiceNull()
            Me(Me.tableisvFlightTicket.ft_NotInvoiceColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_ExchangeTypeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_ExchangeTypeColumn)
        End Function

        Public Sub Setft_ExchangeTypeNull()
            Me(Me.tableisvFlightTicket.ft_ExchangeTypeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_RegistrationFeeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_RegistrationFeeColumn)
        End Function

        Public Sub Setft_RegistrationFeeNull()
            ' Setting DBNull counts as a change even when the cell was already null. The row is
            ' still marked Modified and the events still fire.
            Me(Me.tableisvFlightTicket.ft_RegistrationFeeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_DepartureDateNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_DepartureDateColumn)
        End Function

        Public Sub Setft_DepartureDateNull()
            Me(Me.tableisvFlightTicket.ft_DepartureDateColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_RecordLocatorNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_RecordLocatorColumn)
        End Function

        Public Sub Setft_RecordLocatorNull()
            Me(Me.tableisvFlightTicket.ft_RecordLocatorColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_TransactionNumberNull() As Boolean
            ' The test works on a cell the typed getter could not read, so it is the way to tell a
            ' missing value apart before any conversion.
            Return Me.IsNull(Me.tableisvFlightTicket.ft_TransactionNumberColumn)
        End Function

        Public Sub Setft_TransactionNumberNull()
            Me(Me.tableisvFlightTicket.ft_TransactionNumberColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_TourCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_TourCodeColumn)
        End Function

        Public Sub Setft_TourCodeNull()
            Me(Me.tableisvFlightTicket.ft_TourCodeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_ElectronicTicketNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_ElectronicTicketColumn)
        End Function

        Public Sub Setft_ElectronicTicketNull()
            Me(Me.tableisvFlightTicket.ft_ElectronicTicketColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_ConnectingNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_ConnectingNumberColumn)
        End Function

        Public Sub Setft_ConnectingNumberNull()
            Me(Me.tableisvFlightTicket.ft_ConnectingNumberColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_Discount2Null() As Boolean
            ' ft_Discount2 keeps its own null state, separate from ft_Discount. Clearing one
            ' leaves the other's value and IsNull result as they were.
            Return Me.IsNull(Me.tableisvFlightTicket.ft_Discount2Column)
        End Function

        Public Sub Setft_Discount2Null()
            Me(Me.tableisvFlightTicket.ft_Discount2Column) = System.Convert.DBNull
        End Sub

        Public Function Isft_ManualPricingNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_ManualPricingColumn)
        End Function

        Public Sub Setft_ManualPricingNull()
            Me(Me.tableisvFlightTicket.ft_ManualPricingColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_GlobalFaresNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_GlobalFaresColumn)
        End Function

        Public Sub Setft_GlobalFaresNull()
            Me(Me.tableisvFlightTicket.ft_GlobalFaresColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_STPNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_STPColumn)
        End Function

        Public Sub Setft_STPNull()
            Me(Me.tableisvFlightTicket.ft_STPColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_ExchangeNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_ExchangeNumberColumn)
        End Function

        Public Sub Setft_ExchangeNumberNull()
            Me(Me.tableisvFlightTicket.ft_ExchangeNumberColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_PriceExtraNull() As Boolean
            ' As with ft_Price, only DBNull gives True. The two price cells must be checked
            ' separately before they are added together.
            Return Me.IsNull(Me.tableisvFlightTicket.ft_PriceExtraColumn)
        End Function

        Public Sub Setft_PriceExtraNull()
            Me(Me.tableisvFlightTicket.ft_PriceExtraColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_HandlingFeeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_HandlingFeeColumn)
        End Function

        Public Sub Setft_HandlingFeeNull()
            Me(Me.tableisvFlightTicket.ft_HandlingFeeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_FreeTextNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_FreeTextColumn)
        End Function

        Public Sub Setft_FreeTextNull()
            Me(Me.tableisvFlightTicket.ft_FreeTextColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_GroupNameNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_GroupNameColumn)
        End Function

        Public Sub Setft_GroupNameNull()
            Me(Me.tableisvFlightTicket.ft_GroupNameColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_PriceHUFNull() As Boolean
            ' Testing this cell tells nothing about ft_Price. Either cell can be null while the
            ' other holds a number.
            Return Me.IsNull(Me.tableisvFlightTicket.ft_PriceHUFColumn)
        End Function

        Public Sub Setft_PriceHUFNull()
            Me(Me.tableisvFlightTicket.ft_PriceHUFColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_client_TechIdNull() As Boolean
            ' ft_client_TechId is separate from inv_client_UniId below. A null here does not mean
            ' the invoice columns lack a client.
            Return Me.IsNull(Me.tableisvFlightTicket.ft_client_TechIdColumn)
        End Function

        Public Sub Setft_client_TechIdNull()
            Me(Me.tableisvFlightTicket.ft_client_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_PositionNumberColumn)
        End Function

        Public Sub Setft_PositionNumberNull()
            Me(Me.tableisvFlightTicket.ft_PositionNumberColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_MISRCNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.ft_MISRCColumn)
        End Function

        Public Sub Setft_MISRCNull()
            Me(Me.tableisvFlightTicket.ft_MISRCColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinv_UniIdNull() As Boolean
            ' The inv_ columns begin here. They have their own null states, so a row whose
            ' ft_inv_UniId is filled can still report True for any of them.
            Return Me.IsNull(Me.tableisvFlightTicket.inv_UniIdColumn)
        End Function

        Public Sub Setinv_UniIdNull()
            Me(Me.tableisvFlightTicket.inv_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinv_invtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.inv_invtype_UniIdColumn)
        End Function

        Public Sub Setinv_invtype_UniIdNull()
            Me(Me.tableisvFlightTicket.inv_invtype_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinv_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.inv_paymode_UniIdColumn)
        End Function

        Public Sub Setinv_paymode_UniIdNull()
            Me(Me.tableisvFlightTicket.inv_paymode_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinv_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.inv_curr_UniIdColumn)
        End Function

        Public Sub Setinv_curr_UniIdNull()
            Me(Me.tableisvFlightTicket.inv_curr_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinv_office_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.inv_office_UniIdColumn)
        End Function

        Public Sub Setinv_office_UniIdNull()
            Me(Me.tableisvFlightTicket.inv_office_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinv_center_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.inv_center_UniIdColumn)
        End Function

        Public Sub Setinv_center_UniIdNull()
            Me(Me.tableisvFlightTicket.inv_center_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinv_user_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.inv_user_UniIdColumn)
        End Function

        Public Sub Setinv_user_UniIdNull()
            Me(Me.tableisvFlightTicket.inv_user_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinv_client_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.inv_client_UniIdColumn)
        End Function

        Public Sub Setinv_client_UniIdNull()
            Me(Me.tableisvFlightTicket.inv_client_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinv_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.inv_res_TechIdColumn)
        End Function

        Public Sub Setinv_res_TechIdNull()
            Me(Me.tableisvFlightTicket.inv_res_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinv_inv_UniId_StornoNull() As Boolean
            ' The Storno, Correction and Advance identifiers are separate cells. Any mix of them
            ' may be null, and each needs its own test.
            Return Me.IsNull(Me.tableisvFlightTicket.inv_inv_UniId_StornoColumn)
        End Function

        Public Sub Setinv_inv_UniId_StornoNull()
            ' Clearing only this cell leaves inv_inv_UniId_Correction and inv_inv_UniId_Advance as
            ' they were.
            Me(Me.tableisvFlightTicket.inv_inv_UniId_StornoColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinv_inv_UniId_CorrectionNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.inv_inv_UniId_CorrectionColumn)
        End Function

        Public Sub Setinv_inv_UniId_CorrectionNull()
            Me(Me.tableisvFlightTicket.inv_inv_UniId_CorrectionColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinv_inv_UniId_AdvanceNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.inv_inv_UniId_AdvanceColumn)
        End Function

        Public Sub Setinv_inv_UniId_AdvanceNull()
            Me(Me.tableisvFlightTicket.inv_inv_UniId_AdvanceColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinv_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.inv_country_UniIdColumn)
        End Function

        Public Sub Setinv_country_UniIdNull()
            Me(Me.tableisvFlightTicket.inv_country_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinv_NumberNull() As Boolean
            ' True when the row holds no inv_Number value. An empty string would be a stored value
            ' and return False.
            Return Me.IsNull(Me.tableisvFlightTicket.inv_NumberColumn)
        End Function

        Public Sub Setinv_NumberNull()
            Me(Me.tableisvFlightTicket.inv_NumberColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinv_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.inv_NameColumn)
        End Function

        Public Sub Setinv_NameNull()
            Me(Me.tableisvFlightTicket.inv_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinv_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.inv_PostCodeColumn)
        End Function

        Public Sub Setinv_PostCodeNull()
            Me(Me.tableisvFlightTicket.inv_PostCodeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinv_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.inv_CityColumn)
        End Function

        Public Sub Setinv_CityNull()
            Me(Me.tableisvFlightTicket.inv_CityColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinv_AddressNull() As Boolean
            ' Like the other tests, this reads the default version and changes nothing. DataSet
            ' reads are safe across threads only while no code writes to the row.
            Return Me.IsNull(Me.tableisvFlightTicket.inv_AddressColumn)
        End Function

    End Class

End Class
