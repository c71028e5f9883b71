' Defines a typed DataSet member that holds reservation records: a DataTable subclass with a fixed
' column schema and a matching DataRow subclass with typed accessors. InitClass builds the 56
' columns in a fixed order and makes res_UniId an auto-numbered, non-null, read-only primary key.
' The table overrides row creation so that every row it makes is an istReservationRow, and the row
' constructor keeps a typed reference to that table for its property accessors. Row change and
' delete notifications first go through the DataTable base handlers and are then raised again as
' typed events carrying the cast row. Getters cast the stored value and turn the
' InvalidCastException that DBNull causes into a StrongTypingException.
Partial Public Class SeatingDS
    Inherits DataSet

    Partial Public Class istReservationDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the schema one column at a time, and Columns.Add gives each column its ordinal in
        ''' call order: res_UniId is 0, res_TechId is 1, and res_OnlyTransport is 55. ItemArray and
        ''' ordinal-based access follow this order, so inserting or reordering lines shifts every
        ''' later ordinal. Every column is created with Nothing as its expression, which makes it a
        ''' plain stored column rather than a computed one. MappingType.Element makes each column
        ''' serialize as a child element when the DataSet is written as XML.
        ''' </summary>
        Private Sub InitClass()
            ' The key column is created here with no constraints yet; the key settings are applied
            ' after all columns exist.
            Me.columnres_UniId = New System.Data.DataColumn("res_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_UniId)
            Me.columnres_TechId = New System.Data.DataColumn("res_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_TechId)
            ' Boolean columns accept only True, False or DBNull, and the typed getter throws
            ' StrongTypingException on DBNull rather than returning False.
            Me.columnres_SysActive = New System.Data.DataColumn("res_SysActive", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_SysActive)
            Me.columnres_client_TechId_TourOperator = New System.Data.DataColumn("res_client_TechId_TourOperator", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_client_TechId_TourOperator)
            Me.columnres_client_TechId_Sales = New System.Data.DataColumn("res_client_TechId_Sales", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_client_TechId_Sales)
            Me.columnres_user_TechId = New System.Data.DataColumn("res_user_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_user_TechId)
            Me.columnres_office_TechId = New System.Data.DataColumn("res_office_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_office_TechId)
            ' The _UniId and _TechId Int32 columns hold plain numbers here; nothing in this table
            ' ties them to another table by a relation or foreign-key constraint.
            Me.columnres_curr_UniId = New System.Data.DataColumn("res_curr_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_curr_UniId)
            Me.columnres_client_TechId = New System.Data.DataColumn("res_client_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_client_TechId)
            Me.columnres_resstat_UniId = New System.Data.DataColumn("res_resstat_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_resstat_UniId)
            Me.columnres_restype_UniId = New System.Data.DataColumn("res_restype_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_restype_UniId)
            Me.columnres_program_UniId = New System.Data.DataColumn("res_program_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_program_UniId)
            Me.columnres_catalog_UniId = New System.Data.DataColumn("res_catalog_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_catalog_UniId)
            Me.columnres_transtype_UniId = New System.Data.DataColumn("res_transtype_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_transtype_UniId)
            ' Reservation numbers are stored as String, not Int32, so leading zeros or mixed
            ' characters survive, and sorting on this column is textual ("10" sorts before "9").
            Me.columnres_Number = New System.Data.DataColumn("res_Number", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_Number)
            Me.columnres_NumberSales = New System.Data.DataColumn("res_NumberSales", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_NumberSales)
            Me.columnres_PositionNumber = New System.Data.DataColumn("res_PositionNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_PositionNumber)
            ' The date columns are independent DateTime values, and the schema does not enforce
            ' any ordering such as res_DateFrom being on or before res_DateTo.
            Me.columnres_DateFrom = New System.Data.DataColumn("res_DateFrom", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_DateFrom)
            Me.columnres_DateTo = New System.Data.DataColumn("res_DateTo", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_DateTo)
            Me.columnres_BookingDate = New System.Data.DataColumn("res_BookingDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_BookingDate)
            Me.columnres_ConditionalDate = New System.Data.DataColumn("res_ConditionalDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_ConditionalDate)
            Me.columnres_DeadlineDate = New System.Data.DataColumn("res_DeadlineDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_DeadlineDate)
            ' The traveller counts use Byte, so each count is limited to 0 through 255; a larger
            ' value cannot be passed to the typed Byte setter and is rejected when converted into
            ' the column.
            Me.columnres_Adult = New System.Data.DataColumn("res_Adult", GetType(System.Byte), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_Adult)
            Me.columnres_Child = New System.Data.DataColumn("res_Child", GetType(System.Byte), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_Child)
            Me.columnres_Infant = New System.Data.DataColumn("res_Infant", GetType(System.Byte), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_Infant)
            Me.columnres_Comment = New System.Data.DataColumn("res_Comment", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_Comment)
            ' The money columns use Decimal, so amounts such as 0.10 + 0.20 add to exactly 0.30,
            ' with none of the binary rounding a Double would show.
            Me.columnres_Price = New System.Data.DataColumn("res_Price", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_Price)
            Me.columnres_Margin = New System.Data.DataColumn("res_Margin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_Margin)
            Me.columnres_Brokerage = New System.Data.DataColumn("res_Brokerage", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_Brokerage)
            Me.columnres_Discount = New System.Data.DataColumn("res_Discount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_Discount)
            Me.columnres_ContractPrinted = New System.Data.DataColumn("res_ContractPrinted", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_ContractPrinted)
            Me.columnres_VoucherPrinted = New System.Data.DataColumn("res_VoucherPrinted", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_VoucherPrinted)
            Me.columnres_OrderFormPrinted = New System.Data.DataColumn("res_OrderFormPrinted", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_OrderFormPrinted)
            Me.columnres_TravCondPrinted = New System.Data.DataColumn("res_TravCondPrinted", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_TravCondPrinted)
            Me.columnres_TravelTicketPrinted = New System.Data.DataColumn("res_TravelTicketPrinted", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_TravelTicketPrinted)
            Me.columnres_ClientName = New System.Data.DataColumn("res_ClientName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_ClientName)
            Me.columnres_ClientPostCode = New System.Data.DataColumn("res_ClientPostCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_ClientPostCode)
            Me.columnres_ClientCity = New System.Data.DataColumn("res_ClientCity", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_ClientCity)
            Me.columnres_ClientAddress = New System.Data.DataColumn("res_ClientAddress", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_ClientAddress)
            ' This country column follows the same Int32 id pattern as the foreign ids above,
            ' while the other client contact fields are free text.
            Me.columnres_ClientCountry_UniId = New System.Data.DataColumn("res_ClientCountry_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_ClientCountry_UniId)
            Me.columnres_ClientPhone = New System.Data.DataColumn("res_ClientPhone", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_ClientPhone)
            Me.columnres_ClientMobile = New System.Data.DataColumn("res_ClientMobile", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_ClientMobile)
            Me.columnres_ClientFax = New System.Data.DataColumn("res_ClientFax", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_ClientFax)
            Me.columnres_ClientMail = New System.Data.DataColumn("res_ClientMail", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_ClientMail)
            Me.columnres_Program = New System.Data.DataColumn("res_Program", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_Program)
            Me.columnres_ConfirmationPrinted = New System.Data.DataColumn("res_ConfirmationPrinted", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_ConfirmationPrinted)
            Me.columnres_SubNumber = New System.Data.DataColumn("res_SubNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_SubNumber)
            Me.columnres_admin_TechId = New System.Data.DataColumn("res_admin_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_admin_TechId)
            Me.columnres_orgstatus_UniId = New System.Data.DataColumn("res_orgstatus_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_orgstatus_UniId)
            Me.columnres_Several = New System.Data.DataColumn("res_Several", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_Several)
            Me.columnres_Accomodation = New System.Data.DataColumn("res_Accomodation", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_Accomodation)
            Me.columnres_ResellerAgent = New System.Data.DataColumn("res_ResellerAgent", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_ResellerAgent)
            Me.columnres_ResellerConsignee = New System.Data.DataColumn("res_ResellerConsignee", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_ResellerConsignee)
            Me.columnres_media_UniId = New System.Data.DataColumn("res_media_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_media_UniId)
            Me.columnres_StornoInsurance = New System.Data.DataColumn("res_StornoInsurance", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_StornoInsurance)
            Me.columnres_OnlyTransport = New System.Data.DataColumn("res_OnlyTransport", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_OnlyTransport)
            ' Added after all columns so that the column it names exists. Passing True as the last
            ' argument makes this the table's primary key, so adding a second row with an existing
            ' res_UniId raises a ConstraintException, and Rows.Find can look rows up by this
            ' value.
            Me.Constraints.Add(New System.Data.UniqueConstraint("SeatingDSKey2", New System.Data.DataColumn() {Me.columnres_UniId}, True))
            ' With auto-increment on, each new row receives the next number when it is created.
            ' Nothing here sets the seed or step, so with the DataColumn defaults (seed 0, step 1)
            ' the first three rows get 0, 1 and 2.
            Me.columnres_UniId.AutoIncrement = True
            ' Together with auto-increment this keeps the key filled. This is why the res_UniId
            ' getter, unlike the others, has no DBNull handling.
            Me.columnres_UniId.AllowDBNull = False
            ' Once a row belongs to the table, an assignment to this column through the row
            ' indexer, as the res_UniId setter makes, is refused with a ReadOnlyException. Keys
            ' come from auto-increment or from loaded data rather than from callers.
            Me.columnres_UniId.ReadOnly = True
            ' The primary-key constraint above already makes this column unique, and this flag
            ' reports the same rule without adding a second constraint.
            Me.columnres_UniId.Unique = True

        End Sub
        ''' <summary>
        ''' NewRow routes through the NewRowFromBuilder override, so the cast cannot fail. The
        ''' returned row is detached until the caller adds it to Rows, and only then do the key
        ''' constraint and the row events apply to it.
        ''' </summary>
        Public Function NewistReservationRow() As istReservationRow
            Return CType(Me.NewRow, istReservationRow)
        End Function

        ''' <summary>
        ''' The DataTable base calls this for every row it creates, whether through NewRow, a load
        ''' or a merge, so every row of this table is an istReservationRow and the casts in the
        ''' event handlers below hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            Return New istReservationRow(builder)

        End Function

        ''' <summary>
        ''' Reports the row class to the DataTable base, which uses it when it builds row arrays,
        ''' for example for Select results, so their elements can be cast to istReservationRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type

            Return GetType(istReservationRow)

        End Function

        ''' <summary>
        ''' The base handler runs first, so subscribers to the untyped RowChanged event see the
        ''' change before subscribers to the typed event. e.Action says which change happened, such
        ''' as Add, Change or Commit.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)

            MyBase.OnRowChanged(e)

            ' The cast is safe because NewRowFromBuilder creates every row of this table.
            RaiseEvent istReservationRowChanged(Me, New istReservationRowChangeEvent(CType(e.Row, istReservationRow), e.Action))

        End Sub

        ''' <summary>
        ''' Raised before the change takes effect. An exception thrown by a handler here, typed or
        ''' untyped, propagates out of the assignment or Add call and stops the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)

            MyBase.OnRowChanging(e)

            RaiseEvent istReservationRowChanging(Me, New istReservationRowChangeEvent(CType(e.Row, istReservationRow), e.Action))

        End Sub

        ''' <summary>
        ''' Raised after the row is marked deleted. Its current values can no longer be read, so a
        ''' typed getter called on e.Row throws DeletedRowInaccessibleException, which its
        ''' InvalidCastException handler does not catch.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)

            MyBase.OnRowDeleted(e)

            RaiseEvent istReservationRowDeleted(Me, New istReservationRowChangeEvent(CType(e.Row, istReservationRow), e.Action))

        End Sub

        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read through the typed
        ''' properties, so handlers that need the reservation's data must read it here and not in
        ''' the Deleted event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)

            MyBase.OnRowDeleting(e)

            RaiseEvent istReservationRowDeleting(Me, New istReservationRowChangeEvent(CType(e.Row, istReservationRow), e.Action))

        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and then accepts the deletion, so the row leaves the table
        ''' at once and no Deleted row state is kept. An adapter update afterwards therefore has no
        ''' delete to send; marking the row with Delete keeps it for that.
        ''' </summary>
        Public Sub RemoveistReservationRow(ByVal row As istReservationRow)

            Me.Rows.Remove(row)

        End Sub

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class istReservationRow
        Inherits DataRow

        ''' <summary>
        ''' Friend scope means rows are created only through the table's builder path, never
        ''' directly by outside callers.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table as its typed class once, so each accessor can index by the
            ' table's column objects without casting Me.Table again.
            Me.tableistReservation = CType(Me.Table, istReservationDataTable)

        End Sub

        ''' <summary>
        ''' Indexing by the column object rather than by name avoids a name lookup on every access.
        ''' </summary>
        Public Property res_UniId() As Integer
            Get
                ' This getter has no DBNull handling because the column forbids nulls; on a row
                ' with no value it would throw a bare InvalidCastException.
                Return CType(Me(Me.tableistReservation.res_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                ' For a row already in the table this assignment fails because the column is
                ' read-only.
                Me(Me.tableistReservation.res_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Every nullable accessor below follows this pattern: CType of DBNull.Value to a value
        ''' type throws InvalidCastException, which is rethrown as StrongTypingException with the
        ''' original as the inner exception.
        ''' </summary>
        Public Property res_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    ' The message assumes DBNull is the only cause, which holds as long as the
                    ' column's type matches the property's type.
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                ' The typed setter can only store a real value. Clearing the column to DBNull
                ' needs an untyped assignment through the row indexer.
                Me(Me.tableistReservation.res_TechIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull in this flag is not read as False; callers must treat a null flag as an
        ''' exception case.
        ''' </summary>
        Public Property res_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_SysActiveColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistReservation.res_SysActiveColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The two client id variants and the plain client id are separate columns, so setting one
        ''' leaves the others unchanged.
        ''' </summary>
        Public Property res_client_TechId_TourOperator() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_client_TechId_TourOperatorColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservation.res_client_TechId_TourOperatorColumn) = Value
            End Set
        End Property

        Public Property res_client_TechId_Sales() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_client_TechId_SalesColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservation.res_client_TechId_SalesColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The user and office ids are independent of each other here; nothing in the row keeps
        ''' them consistent.
        ''' </summary>
        Public Property res_user_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_user_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservation.res_user_TechIdColumn) = Value
            End Set
        End Property

        Public Property res_office_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_office_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservation.res_office_TechIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Stored as a plain Int32, so any number is accepted, including one that matches no
        ''' currency elsewhere.
        ''' </summary>
        Public Property res_curr_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_curr_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservation.res_curr_UniIdColumn) = Value
            End Set
        End Property

        Public Property res_client_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_client_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservation.res_client_TechIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Status, type, program, catalog and transport-type ids all use the same Int32-or-DBNull
        ''' handling.
        ''' </summary>
        Public Property res_resstat_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_resstat_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservation.res_resstat_UniIdColumn) = Value
            End Set
        End Property

        Public Property res_restype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_restype_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservation.res_restype_UniIdColumn) = Value
            End Set
        End Property

        Public Property res_program_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_program_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservation.res_program_UniIdColumn) = Value
            End Set
        End Property

        Public Property res_catalog_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_catalog_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservation.res_catalog_UniIdColumn) = Value
            End Set
        End Property

        Public Property res_transtype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_transtype_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservation.res_transtype_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' For strings CType also fails on DBNull, so an unset number throws StrongTypingException
        ''' rather than returning Nothing or an empty string.
        ''' </summary>
        Public Property res_Number() As String
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_NumberColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistReservation.res_NumberColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Same String handling as res_Number: reading an unset value throws rather than returning
        ''' an empty value.
        ''' </summary>
        Public Property res_NumberSales() As String
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_NumberSalesColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistReservation.res_NumberSalesColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The position number is text too, so values like "01" and "1" are kept as different
        ''' strings.
        ''' </summary>
        Public Property res_PositionNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_PositionNumberColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistReservation.res_PositionNumberColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The value comes back exactly as stored, with no change of time zone or Kind.
        ''' </summary>
        Public Property res_DateFrom() As Date
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_DateFromColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableistReservation.res_DateFromColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' No check against res_DateFrom is made here, so a return date earlier than the start date
        ''' is accepted.
        ''' </summary>
        Public Property res_DateTo() As Date
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_DateToColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableistReservation.res_DateToColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Reading an unset booking date throws rather than returning Date.MinValue.
        ''' </summary>
        Public Property res_BookingDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_BookingDateColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableistReservation.res_BookingDateColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Like the other dates, this conditional date may legitimately be DBNull in storage, but
        ''' the getter cannot return that state.
        ''' </summary>
        Public Property res_ConditionalDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_ConditionalDateColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableistReservation.res_ConditionalDateColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' An unset deadline throws on read; code that only needs to know whether a deadline exists
        ''' has to check the column for DBNull before calling this getter.
        ''' </summary>
        Public Property res_DeadlineDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_DeadlineDateColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableistReservation.res_DeadlineDateColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The Byte type limits the count to 0 through 255, and a negative or larger Integer must
        ''' be converted by the caller before this setter can be used.
        ''' </summary>
        Public Property res_Adult() As Byte
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_AdultColumn), Byte)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Byte)
                Me(Me.tableistReservation.res_AdultColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Same Byte range as res_Adult; a total traveller count summed as Bytes overflows above
        ''' 255, so sum these as Integer.
        ''' </summary>
        Public Property res_Child() As Byte
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_ChildColumn), Byte)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Byte)
                Me(Me.tableistReservation.res_ChildColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' An infant count that was never set throws on read instead of counting as zero.
        ''' </summary>
        Public Property res_Infant() As Byte
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_InfantColumn), Byte)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Byte)
                Me(Me.tableistReservation.res_InfantColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' A comment that was never set throws StrongTypingException on read, so display code that
        ''' expects empty text must check for DBNull first.
        ''' </summary>
        Public Property res_Comment() As String
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_CommentColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistReservation.res_CommentColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The price is kept as an exact Decimal, and an unset price throws on read instead of
        ''' reading as 0.
        ''' </summary>
        Public Property res_Price() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_PriceColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableistReservation.res_PriceColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Nothing in the row derives the margin from the price or checks it against the price;
        ''' each amount is stored independently.
        ''' </summary>
        Public Property res_Margin() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_MarginColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableistReservation.res_MarginColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The last typed accessor in this class, following the same Decimal pattern as res_Price
        ''' and res_Margin.
        ''' </summary>
        Public Property res_Brokerage() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistReservation.res_BrokerageColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableistReservation.res_BrokerageColumn) = Value
            End Set
        End Property

    End Class

End Class
