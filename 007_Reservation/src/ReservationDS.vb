' Defines a typed ADO.NET DataSet whose nested table holds reservation rows, each column reachable
' through a typed property on the row class. The table's InitClass builds the columns in a fixed
' order, makes res_UniId a read-only, auto-decrementing primary key, and gives every other column
' a default except the six DateTime columns. Rows are created through the NewRowFromBuilder
' override, so every row in the table is an istReservationRow and the casts in
' NewistReservationRow and the event overrides hold. Each row caches its owning table in its
' constructor and reads and writes cells through that table's column objects. The typed getters
' turn the InvalidCastException raised by a DBNull cell into a StrongTypingException, and the four
' row-event overrides re-raise the base DataTable events as typed events.
Partial Class ReservationDS
    Inherits DataSet

    Partial Public Class istReservationDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

#Region " Class Methods "
        ''' <summary>
        ''' Columns are added in the order written here, so each column's ordinal follows this
        ''' sequence; inserting, removing or moving a pair of lines shifts the ordinal of every
        ''' later column. Each column is kept in its field before being added, so the typed
        ''' properties, the constraint and the settings below all work on the same DataColumn
        ''' object.
        ''' </summary>
        Private Sub InitClass()
            ' Passing Nothing as the expression makes every column a stored value rather than a
            ' computed one, and MappingType.Element makes the column an element when the DataSet
            ' is written as XML.
            Me.columnres_UniId = New DataColumn("res_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_UniId)
            Me.columnres_TechId = New DataColumn("res_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_TechId)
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
            ' The first String column; unlike the numeric ones it gets an empty-string default
            ' below, so a new row reads "" here instead of failing.
            Me.columnres_Number = New System.Data.DataColumn("res_Number", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_Number)
            Me.columnres_NumberSales = New System.Data.DataColumn("res_NumberSales", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_NumberSales)
            Me.columnres_PositionNumber = New System.Data.DataColumn("res_PositionNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_PositionNumber)
            ' This and the next four date columns get no DefaultValue, so on a new row they hold
            ' DBNull and their typed getters throw until a value is assigned.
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
            Me.columnres_Adult = New System.Data.DataColumn("res_Adult", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_Adult)
            Me.columnres_Child = New System.Data.DataColumn("res_Child", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_Child)
            Me.columnres_Infant = New System.Data.DataColumn("res_Infant", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_Infant)
            Me.columnres_Comment = New System.Data.DataColumn("res_Comment", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_Comment)
            ' Price, Margin, Brokerage and Discount use Decimal, which keeps exact base-10 values;
            ' no column here derives one from the others.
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
            Me.columnres_client_TechIdServiceSupplier = New System.Data.DataColumn("res_client_TechIdServiceSupplier", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_client_TechIdServiceSupplier)
            Me.columnres_ConfirmationPrinted = New System.Data.DataColumn("res_ConfirmationPrinted", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_ConfirmationPrinted)
            Me.columnres_SubNumber = New System.Data.DataColumn("res_SubNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_SubNumber)
            Me.columnres_admin_TechId = New System.Data.DataColumn("res_admin_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_admin_TechId)
            Me.columnres_orgstatus_UniId = New System.Data.DataColumn("res_orgstatus_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_orgstatus_UniId)
            Me.columnvoucher_user_Name = New System.Data.DataColumn("voucher_user_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnvoucher_user_Name)
            Me.columnvoucher_office_Name = New System.Data.DataColumn("voucher_office_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnvoucher_office_Name)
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
            Me.columnFoutasNeve = New System.Data.DataColumn("FoutasNeve", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFoutasNeve)
            ' res_StornoDate is the last column added, so its ordinal is the highest; like the
            ' other DateTime columns it has no default and starts as DBNull.
            Me.columnres_StornoDate = New System.Data.DataColumn("res_StornoDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_StornoDate)
            ' The True argument makes this constraint the table's primary key on res_UniId, so
            ' lookups by key use this column; adding another constraint with the name
            ' "Constraint1" to the same table would be rejected.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnres_UniId}, True))
            ' With AutoIncrement on, each new row takes the next generated value, so callers never
            ' need to supply res_UniId themselves.
            Me.columnres_UniId.AutoIncrement = True
            ' Seed -1 and step -1 give new rows -1, then -2, then -3 and so on; the negative keys
            ' stay apart from any non-negative keys loaded into the table.
            Me.columnres_UniId.AutoIncrementSeed = -1
            Me.columnres_UniId.AutoIncrementStep = -1
            ' A row whose key is DBNull is refused when it is added to the table.
            Me.columnres_UniId.AllowDBNull = False
            ' A read-only column can no longer be changed once its row has been added to the
            ' table, so the res_UniId setter fails for attached rows.
            Me.columnres_UniId.ReadOnly = True
            Me.columnres_UniId.Unique = True
            ' Defaults are copied into a row only when it is created, so changing a DefaultValue
            ' here affects only rows made afterwards, never rows already in the table.
            Me.columnres_TechId.DefaultValue = CType(0, Integer)
            Me.columnres_SysActive.DefaultValue = CType(True, Boolean)
            Me.columnres_client_TechId_TourOperator.DefaultValue = CType(0, Integer)
            Me.columnres_client_TechId_Sales.DefaultValue = CType(0, Integer)
            Me.columnres_user_TechId.DefaultValue = CType(0, Integer)
            Me.columnres_office_TechId.DefaultValue = CType(0, Integer)
            ' res_curr_UniId defaults to 1 rather than 0, as do res_restype_UniId and
            ' res_orgstatus_UniId, while res_resstat_UniId defaults to 10; code that treats 0 as
            ' unset will see these four as already filled on a new row.
            Me.columnres_curr_UniId.DefaultValue = CType(1, Integer)
            Me.columnres_client_TechId.DefaultValue = CType(0, Integer)
            Me.columnres_resstat_UniId.DefaultValue = CType(10, Integer)
            Me.columnres_restype_UniId.DefaultValue = CType(1, Integer)
            Me.columnres_program_UniId.DefaultValue = CType(0, Integer)
            Me.columnres_catalog_UniId.DefaultValue = CType(0, Integer)
            Me.columnres_transtype_UniId.DefaultValue = CType(0, Integer)
            ' Empty-string defaults mean the String getters return "" on a new row instead of
            ' raising a StrongTypingException.
            Me.columnres_Number.DefaultValue = CType("", String)
            Me.columnres_NumberSales.DefaultValue = CType("", String)
            Me.columnres_PositionNumber.DefaultValue = CType("", String)
            Me.columnres_Adult.DefaultValue = CType(0, Integer)
            Me.columnres_Child.DefaultValue = CType(0, Integer)
            Me.columnres_Infant.DefaultValue = CType(0, Integer)
            Me.columnres_Comment.DefaultValue = CType("", String)
            ' The four Decimal columns start at 0, so arithmetic over a fresh row never meets
            ' DBNull.
            Me.columnres_Price.DefaultValue = CType(0, Decimal)
            Me.columnres_Margin.DefaultValue = CType(0, Decimal)
            Me.columnres_Brokerage.DefaultValue = CType(0, Decimal)
            Me.columnres_Discount.DefaultValue = CType(0, Decimal)
            ' All the printed flags start False and only change when code sets them.
            Me.columnres_ContractPrinted.DefaultValue = CType(False, Boolean)
            Me.columnres_VoucherPrinted.DefaultValue = CType(False, Boolean)
            Me.columnres_OrderFormPrinted.DefaultValue = CType(False, Boolean)
            Me.columnres_TravCondPrinted.DefaultValue = CType(False, Boolean)
            Me.columnres_TravelTicketPrinted.DefaultValue = CType(False, Boolean)
            Me.columnres_ClientName.DefaultValue = CType("", String)
            Me.columnres_ClientPostCode.DefaultValue = CType("", String)
            Me.columnres_ClientCity.DefaultValue = CType("", String)
            Me.columnres_ClientAddress.DefaultValue = CType("", String)
            Me.columnres_ClientCountry_UniId.DefaultValue = CType(0, Integer)
            Me.columnres_ClientPhone.DefaultValue = CType("", String)
            Me.columnres_ClientMobile.DefaultValue = CType("", String)
            Me.columnres_ClientFax.DefaultValue = CType("", String)
            Me.columnres_ClientMail.DefaultValue = CType("", String)
            Me.columnres_Program.DefaultValue = CType("", String)
            Me.columnres_client_TechIdServiceSupplier.DefaultValue = CType(0, Integer)
            Me.columnres_ConfirmationPrinted.DefaultValue = CType(False, Boolean)
            ' res_SubNumber is a String, so the default "01" keeps its leading zero.
            Me.columnres_SubNumber.DefaultValue = CType("01", String)
            Me.columnres_admin_TechId.DefaultValue = CType(0, Integer)
            Me.columnres_orgstatus_UniId.DefaultValue = CType(1, Integer)
            Me.columnvoucher_user_Name.DefaultValue = CType("", String)
            Me.columnvoucher_office_Name.DefaultValue = CType("", String)
            Me.columnres_Several.DefaultValue = CType(False, Boolean)
            Me.columnres_Accomodation.DefaultValue = CType("", String)
            Me.columnres_ResellerAgent.DefaultValue = CType(False, Boolean)
            ' A new row starts with res_ResellerAgent False and res_ResellerConsignee True;
            ' nothing in the table keeps the two flags in step after that.
            Me.columnres_ResellerConsignee.DefaultValue = CType(True, Boolean)
            Me.columnres_media_UniId.DefaultValue = CType(0, Integer)
            Me.columnres_StornoInsurance.DefaultValue = CType(False, Boolean)
            Me.columnres_OnlyTransport.DefaultValue = CType(False, Boolean)
            ' After this line only res_UniId, which is generated, and the six DateTime columns
            ' lack a default value.
            Me.columnFoutasNeve.DefaultValue = CType("", String)
        End Sub

        ''' <summary>
        ''' NewRow calls NewRowFromBuilder, so the cast always succeeds; the row comes back detached
        ''' with defaults and key already filled, and the key, null and unique checks only apply
        ''' once it is added to Rows.
        ''' </summary>
        Public Function NewistReservationRow() As istReservationRow
            Return CType(Me.NewRow, istReservationRow)
        End Function

        ''' <summary>
        ''' The base DataTable calls this factory whenever it creates a row, including rows it
        ''' builds while loading or importing data, which is what makes every row in the table an
        ''' istReservationRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istReservationRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row type to use when it builds arrays of rows, so those
        ''' arrays hold istReservationRow rather than plain DataRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istReservationRow)
        End Function

        ''' <summary>
        ''' The base call comes first so the plain RowChanged event fires before the typed one, with
        ''' the row change already applied.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Testing the event's backing delegate skips building the event-args object when no
            ' handler is attached.
            If (Not (Me.istReservationRowChangedEvent) Is Nothing) Then
                ' The cast holds because rows in this table are created by NewRowFromBuilder;
                ' e.Action tells handlers whether the row was added, changed, committed or rolled
                ' back.
                RaiseEvent istReservationRowChanged(Me, New istReservationRowChangeEvent(CType(e.Row, istReservationRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Fires before the change is committed, so the typed handler sees the row in its
        ''' pre-change state; an exception thrown by a handler propagates out of the call that made
        ''' the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istReservationRowChangingEvent) Is Nothing) Then
                RaiseEvent istReservationRowChanging(Me, New istReservationRowChangeEvent(CType(e.Row, istReservationRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after a row has been marked deleted; the row still exists in the table until its
        ''' changes are accepted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istReservationRowDeletedEvent) Is Nothing) Then
                RaiseEvent istReservationRowDeleted(Me, New istReservationRowChangeEvent(CType(e.Row, istReservationRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before a row is marked deleted, after the base RowDeleting event has already run.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istReservationRowDeletingEvent) Is Nothing) Then
                RaiseEvent istReservationRowDeleting(Me, New istReservationRowChangeEvent(CType(e.Row, istReservationRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove first marks the row deleted, so both delete events fire, and then accepts
        ''' the change, so the row leaves the table without a Deleted state a later adapter update
        ''' could act on; a row from a different table is rejected.
        ''' </summary>
        Public Sub RemoveistReservationRow(ByVal row As istReservationRow)
            Me.Rows.Remove(row)
        End Sub

#End Region

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class istReservationRow
        Inherits DataRow

#Region " Class Member Declarations "
#End Region

#Region " Class Construction "
        ''' <summary>
        ''' Friend keeps construction inside the assembly, where the table's NewRowFromBuilder is
        ''' the caller that supplies the builder.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor has already bound the row to its table through the builder, so
            ' the cast is done once here instead of in every property.
            Me.tableistReservation = CType(Me.Table, istReservationDataTable)
        End Sub

#End Region

#Region " Class Properties "
        ''' <summary>
        ''' The key property; the column is read-only once the row is added and never DBNull there.
        ''' </summary>
        Public Property res_UniId() As Integer
            Get
                ' No Try block is needed here because AllowDBNull is False, so a row in the table
                ' always holds a key.
                Return CType(Me(Me.tableistReservation.res_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                ' For a row already in the table this assignment is rejected because the column is
                ' read-only; only a detached row can take a new key this way.
                Me(Me.tableistReservation.res_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' This getter shows the pattern every following property repeats: cast the cell, and if it
        ''' holds DBNull the InvalidCastException is replaced.
        ''' </summary>
        Public Property res_TechId() As Integer
            Get
                Try
                    ' The column is typed Int32, so a DBNull cell is the only value this cast can
                    ' fail on.
                    Return CType(Me(Me.tableistReservation.res_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    ' The original InvalidCastException is passed as the inner exception, so the
                    ' failing cast stays visible to anyone handling the StrongTypingException.
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                ' The Integer value matches the column's Int32 type and is stored without
                ' conversion; the change raises the RowChanging and RowChanged overrides above.
                Me(Me.tableistReservation.res_TechIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' A new row reads True here because of the column's default, not False.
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
        ''' With a default of 0, a new row returns 0 here, which cannot be told apart from an
        ''' explicit 0 by this getter.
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

        ''' <summary>
        ''' Same cast-and-rethrow pattern; the getter only throws if the cell was later set to
        ''' DBNull or loaded as null.
        ''' </summary>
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
        ''' Returns 0 on a new row because of the column default, like the other identifier columns
        ''' that default to 0.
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

        ''' <summary>
        ''' Same pattern as res_user_TechId; a fresh row yields 0.
        ''' </summary>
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
        ''' On a new row this returns 1, the column default, rather than 0.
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

        ''' <summary>
        ''' Returns 0 on a new row; a DBNull loaded into the cell makes the getter throw.
        ''' </summary>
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
        ''' On a new row this returns 10, the column default set in InitClass.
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

        ''' <summary>
        ''' A fresh row reads 1 here because of the column default.
        ''' </summary>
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

        ''' <summary>
        ''' A fresh row reads 0 here; only a cell later set to DBNull makes the getter throw.
        ''' </summary>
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

        ''' <summary>
        ''' Same pattern; the default gives 0 on a new row.
        ''' </summary>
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

        ''' <summary>
        ''' Last of the Int32 identifier properties shown; a new row returns 0.
        ''' </summary>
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
        ''' In Visual Basic, CType of DBNull.Value to String also throws InvalidCastException, so
        ''' String getters throw on DBNull instead of returning Nothing; the "" default keeps new
        ''' rows from hitting that.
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
        ''' A new row returns "" here; a null loaded into the cell makes the getter throw.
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
        ''' Same String pattern: "" on a new row, StrongTypingException if the cell holds DBNull.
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
        ''' This column has no default, so reading it on a fresh row throws: after
        ''' NewistReservationRow, res_DateFrom raises StrongTypingException until it is assigned,
        ''' after which it returns the stored date.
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
        ''' Also DBNull until set; no constraint in this table orders res_DateTo against
        ''' res_DateFrom.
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
        ''' No default either, so callers must assign it before reading it on a new row.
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
        ''' Throws on a fresh row like the other date getters until a value is stored.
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
        ''' The last date property shown; it starts as DBNull and throws until assigned.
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
                ' Once a Date is stored here the getter stops throwing, unless the cell is later
                ' set back to DBNull through the row indexer.
                Me(Me.tableistReservation.res_DeadlineDateColumn) = Value
            End Set
        End Property

#End Region

    End Class

End Class
