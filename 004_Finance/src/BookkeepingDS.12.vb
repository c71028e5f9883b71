' Adds null tests and null writes for the cells of a row in the isvBookkeeping_Supplier table of
' the BookkeepingDS DataSet. Most columns get a pair: an Is…Null function that passes the column
' object to DataRow.IsNull, and a Set…Null sub that stores System.Convert.DBNull through the row's
' column indexer. Every member reaches its column through the row's tableisvBookkeeping_Supplier
' field, so the row must belong to that table. The members share no state beyond the row's own
' cells. A Set call changes the row's RowState and the cell's value, and the matching Is call then
' reports True.
Partial Public Class BookkeepingDS
    Inherits DataSet

#Region "isvBookkeeping_Supplier"
    Partial Public Class isvBookkeeping_SupplierRow
        Inherits DataRow

        ''' <summary>
        ''' IsNull reads the row's default version. While an edit opened by BeginEdit is still
        ''' pending, that is the proposed value; otherwise it is the current value. A Set…Null made
        ''' inside an open edit is therefore already reported here before EndEdit.
        ''' </summary>
        Public Function Isrealserv_pretence_TechIdNull() As Boolean
            ' Passing the DataColumn object instead of a name avoids a lookup by string. DataRow
            ' checks that the column belongs to this row's table and raises ArgumentException if
            ' it does not.
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.realserv_pretence_TechIdColumn)
        End Function

        ''' <summary>
        ''' Writing through the indexer goes through the column's checks. If the column's
        ''' AllowDBNull is False the write raises NoNullAllowedException, and a ReadOnly column
        ''' raises ReadOnlyException; in both cases the earlier value stays.
        ''' </summary>
        Public Sub Setrealserv_pretence_TechIdNull()
            ' System.Convert.DBNull is the same singleton as DBNull.Value, so the Is…Null
            ' functions of this class recognise what the Set…Null subs store.
            Me(Me.tableisvBookkeeping_Supplier.realserv_pretence_TechIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' For a row whose RowState is Deleted, the default version no longer exists. This test
        ''' then throws DeletedRowInaccessibleException instead of returning a Boolean, so check
        ''' RowState first when looping over rows that may have been deleted.
        ''' </summary>
        Public Function Isrealserv_vat_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.realserv_vat_TechIdColumn)
        End Function

        ''' <summary>
        ''' On an attached row that is Unchanged, this assignment moves RowState to Modified. A
        ''' later GetChanges then includes the row even when the cell already held DBNull.
        ''' </summary>
        Public Sub Setrealserv_vat_TechIdNull()
            Me(Me.tableisvBookkeeping_Supplier.realserv_vat_TechIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Run this before reading the cell as text. CStr or DirectCast of a DBNull to String
        ''' throws InvalidCastException instead of giving an empty name.
        ''' </summary>
        Public Function Isrealserv_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.realserv_NameColumn)
        End Function

        ''' <summary>
        ''' The owning DataTable raises ColumnChanging and ColumnChanged with DBNull as the proposed
        ''' value. Handlers subscribed there see this clearing like any other edit and can veto it
        ''' by throwing.
        ''' </summary>
        Public Sub Setrealserv_NameNull()
            Me(Me.tableisvBookkeeping_Supplier.realserv_NameColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A True result means only that the cell holds DBNull. A code stored as any actual value,
        ''' including zero or a blank, counts as present and returns False.
        ''' </summary>
        Public Function Isrealserv_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.realserv_CodeColumn)
        End Function

        Public Sub Setrealserv_CodeNull()
            Me(Me.tableisvBookkeeping_Supplier.realserv_CodeColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The check looks at this single cell. A row can have a null sign while every other
        ''' realserv_ column holds a value, and the reverse.
        ''' </summary>
        Public Function Isrealserv_SignNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.realserv_SignColumn)
        End Function

        Public Sub Setrealserv_SignNull()
            Me(Me.tableisvBookkeeping_Supplier.realserv_SignColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull acts as a third state beside True and False. A Boolean conversion of the cell
        ''' fails on DBNull, so this test is what separates "not set" from "inactive".
        ''' </summary>
        Public Function Isrealserv_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.realserv_ActiveColumn)
        End Function

        ''' <summary>
        ''' After this call, Isrealserv_ActiveNull returns True for the same row. Writing True or
        ''' False to the cell later makes it return False again.
        ''' </summary>
        Public Sub Setrealserv_ActiveNull()
            Me(Me.tableisvBookkeeping_Supplier.realserv_ActiveColumn) = System.Convert.DBNull
        End Sub

        Public Function Isrealserv_CenterViewNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.realserv_CenterViewColumn)
        End Function

        Public Sub Setrealserv_CenterViewNull()
            Me(Me.tableisvBookkeeping_Supplier.realserv_CenterViewColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Worked example: a row loaded with a margin of 12.5 returns False. After
        ''' Setrealserv_MarginNull, the same call returns True. A stored 0 is a value, so it also
        ''' returns False.
        ''' </summary>
        Public Function Isrealserv_MarginNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.realserv_MarginColumn)
        End Function

        ''' <summary>
        ''' Until AcceptChanges runs, RejectChanges restores the value this assignment replaced.
        ''' After AcceptChanges, DBNull becomes the row's original value and that earlier value is
        ''' gone from the row.
        ''' </summary>
        Public Sub Setrealserv_MarginNull()
            Me(Me.tableisvBookkeeping_Supplier.realserv_MarginColumn) = System.Convert.DBNull
        End Sub

        Public Function Isrealserv_ProtectedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.realserv_ProtectedColumn)
        End Function

        Public Sub Setrealserv_ProtectedNull()
            Me(Me.tableisvBookkeeping_Supplier.realserv_ProtectedColumn) = System.Convert.DBNull
        End Sub

        Public Function Isrealserv_ServiceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.realserv_ServiceColumn)
        End Function

        Public Sub Setrealserv_ServiceNull()
            Me(Me.tableisvBookkeeping_Supplier.realserv_ServiceColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Like every Is…Null function here, this one has no side effects. It does not change
        ''' RowState, raise column events or open an edit, so calling it repeatedly is harmless.
        ''' </summary>
        Public Function Isrealserv_InteriorNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.realserv_InteriorColumn)
        End Function

        Public Sub Setrealserv_InteriorNull()
            Me(Me.tableisvBookkeeping_Supplier.realserv_InteriorColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The EU and NonEU cells are tested separately. The code here does not keep them
        ''' consistent: both may be DBNull, or both may hold values, so a caller choosing between
        ''' them needs its own rule for those combinations.
        ''' </summary>
        Public Function Isrealserv_EUNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.realserv_EUColumn)
        End Function

        Public Sub Setrealserv_EUNull()
            Me(Me.tableisvBookkeeping_Supplier.realserv_EUColumn) = System.Convert.DBNull
        End Sub

        Public Function Isrealserv_NonEUNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.realserv_NonEUColumn)
        End Function

        Public Sub Setrealserv_NonEUNull()
            Me(Me.tableisvBookkeeping_Supplier.realserv_NonEUColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Treat a True result as "no flag recorded", not as False. The flag's meaning is left
        ''' entirely to the caller.
        ''' </summary>
        Public Function Isrealserv_FlightTicketNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.realserv_FlightTicketColumn)
        End Function

        Public Sub Setrealserv_FlightTicketNull()
            Me(Me.tableisvBookkeeping_Supplier.realserv_FlightTicketColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A DBNull tax cell cannot go through CDec or CDbl; those conversions throw
        ''' InvalidCastException. Test here before the value enters any arithmetic.
        ''' </summary>
        Public Function Isrealserv_TaxNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.realserv_TaxColumn)
        End Function

        Public Sub Setrealserv_TaxNull()
            Me(Me.tableisvBookkeeping_Supplier.realserv_TaxColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The test checks for DBNull only. It does not look at the content or format of the
        ''' invoice string.
        ''' </summary>
        Public Function Isrealserv_InvoiceStringNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.realserv_InvoiceStringColumn)
        End Function

        Public Sub Setrealserv_InvoiceStringNull()
            Me(Me.tableisvBookkeeping_Supplier.realserv_InvoiceStringColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Clearing the comment this way still counts as an edit. The row becomes Modified and
        ''' column events fire, just as when new text is written.
        ''' </summary>
        Public Function Isrealserv_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.realserv_CommentColumn)
        End Function

        Public Sub Setrealserv_CommentNull()
            Me(Me.tableisvBookkeeping_Supplier.realserv_CommentColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' UniId and TechId are separate columns, each with its own pair of members. One can be
        ''' DBNull while the other is filled, so checking one says nothing about the other.
        ''' </summary>
        Public Function Iscurrrate_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.currrate_UniIdColumn)
        End Function

        Public Sub Setcurrrate_UniIdNull()
            Me(Me.tableisvBookkeeping_Supplier.currrate_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Each SysActive column (currrate_, vat_, client_, country_) has its own test. A null here
        ''' does not imply anything about the other prefixes' SysActive cells.
        ''' </summary>
        Public Function Iscurrrate_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.currrate_SysActiveColumn)
        End Function

        Public Sub Setcurrrate_SysActiveNull()
            Me(Me.tableisvBookkeeping_Supplier.currrate_SysActiveColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscurrrate_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.currrate_curr_UniIdColumn)
        End Function

        Public Sub Setcurrrate_curr_UniIdNull()
            Me(Me.tableisvBookkeeping_Supplier.currrate_curr_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' CDate of DBNull throws InvalidCastException. Check this before using the rate date in a
        ''' comparison or in date arithmetic.
        ''' </summary>
        Public Function Iscurrrate_DateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.currrate_DateColumn)
        End Function

        Public Sub Setcurrrate_DateNull()
            Me(Me.tableisvBookkeeping_Supplier.currrate_DateColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Worked example: with Rate holding DBNull and Amount holding 100, a caller computing a
        ''' product must test both cells first. CDec(DBNull.Value) throws instead of yielding 0, so
        ''' the product would fail rather than come out as 0.
        ''' </summary>
        Public Function Iscurrrate_RateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.currrate_RateColumn)
        End Function

        Public Sub Setcurrrate_RateNull()
            Me(Me.tableisvBookkeeping_Supplier.currrate_RateColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads only the Amount cell. A rate row whose amount is filled can still return True from
        ''' Iscurrrate_RateNull.
        ''' </summary>
        Public Function Iscurrrate_AmountNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.currrate_AmountColumn)
        End Function

        Public Sub Setcurrrate_AmountNull()
            Me(Me.tableisvBookkeeping_Supplier.currrate_AmountColumn) = System.Convert.DBNull
        End Sub

        Public Function Isvat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.vat_UniIdColumn)
        End Function

        Public Sub Setvat_UniIdNull()
            Me(Me.tableisvBookkeeping_Supplier.vat_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The vat_ group repeats the same UniId, TechId and SysActive pattern as the other
        ''' prefixes, each backed by its own column on the table.
        ''' </summary>
        Public Function Isvat_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.vat_TechIdColumn)
        End Function

        Public Sub Setvat_TechIdNull()
            Me(Me.tableisvBookkeeping_Supplier.vat_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isvat_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.vat_SysActiveColumn)
        End Function

        Public Sub Setvat_SysActiveNull()
            Me(Me.tableisvBookkeeping_Supplier.vat_SysActiveColumn) = System.Convert.DBNull
        End Sub

        Public Function Isvat_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.vat_NameColumn)
        End Function

        Public Sub Setvat_NameNull()
            Me(Me.tableisvBookkeeping_Supplier.vat_NameColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A multiplier cell holding 0 is still a value and returns False. Only DBNull returns
        ''' True, so a zero multiplier has to be handled separately from a missing one.
        ''' </summary>
        Public Function Isvat_MultiplyNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.vat_MultiplyColumn)
        End Function

        Public Sub Setvat_MultiplyNull()
            Me(Me.tableisvBookkeeping_Supplier.vat_MultiplyColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Key-like cells such as this one may be null even when other client_ cells are filled.
        ''' Nothing here ties the client_ columns together.
        ''' </summary>
        Public Function Isclient_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_UniIdColumn)
        End Function

        Public Sub Setclient_UniIdNull()
            Me(Me.tableisvBookkeeping_Supplier.client_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_TechIdColumn)
        End Function

        Public Sub Setclient_TechIdNull()
            Me(Me.tableisvBookkeeping_Supplier.client_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_SysActiveColumn)
        End Function

        Public Sub Setclient_SysActiveNull()
            Me(Me.tableisvBookkeeping_Supplier.client_SysActiveColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Clearing this id only writes DBNull into this row's cell. It does not reach into any
        ''' other DataTable or row, and it does not delete this row.
        ''' </summary>
        Public Function Isclient_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_office_TechIdColumn)
        End Function

        Public Sub Setclient_office_TechIdNull()
            Me(Me.tableisvBookkeeping_Supplier.client_office_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_user_TechIdColumn)
        End Function

        Public Sub Setclient_user_TechIdNull()
            Me(Me.tableisvBookkeeping_Supplier.client_user_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_clienttype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_clienttype_UniIdColumn)
        End Function

        Public Sub Setclient_clienttype_UniIdNull()
            Me(Me.tableisvBookkeeping_Supplier.client_clienttype_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_country_UniIdColumn)
        End Function

        Public Sub Setclient_country_UniIdNull()
            Me(Me.tableisvBookkeeping_Supplier.client_country_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_trag_UniIdColumn)
        End Function

        Public Sub Setclient_trag_UniIdNull()
            Me(Me.tableisvBookkeeping_Supplier.client_trag_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_NameColumn)
        End Function

        Public Sub Setclient_NameNull()
            Me(Me.tableisvBookkeeping_Supplier.client_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_CompressedNameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_CompressedNameColumn)
        End Function

        Public Sub Setclient_CompressedNameNull()
            Me(Me.tableisvBookkeeping_Supplier.client_CompressedNameColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_CodeColumn)
        End Function

        Public Sub Setclient_CodeNull()
            Me(Me.tableisvBookkeeping_Supplier.client_CodeColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same date rule as the currrate_ date: test for DBNull before converting, because CDate
        ''' cannot convert DBNull.
        ''' </summary>
        Public Function Isclient_DateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_DateColumn)
        End Function

        Public Sub Setclient_DateNull()
            Me(Me.tableisvBookkeeping_Supplier.client_DateColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_KeepBookingClientCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_KeepBookingClientCodeColumn)
        End Function

        Public Sub Setclient_KeepBookingClientCodeNull()
            Me(Me.tableisvBookkeeping_Supplier.client_KeepBookingClientCodeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_ActiveColumn)
        End Function

        Public Sub Setclient_ActiveNull()
            Me(Me.tableisvBookkeeping_Supplier.client_ActiveColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns False for any stored tax number, including one a caller would regard as invalid.
        ''' Format checks belong elsewhere.
        ''' </summary>
        Public Function Isclient_TAXNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_TAXNumberColumn)
        End Function

        Public Sub Setclient_TAXNumberNull()
            Me(Me.tableisvBookkeeping_Supplier.client_TAXNumberColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_BankNameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_BankNameColumn)
        End Function

        Public Sub Setclient_BankNameNull()
            Me(Me.tableisvBookkeeping_Supplier.client_BankNameColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Each role flag (Client, Supplier, Organizer, Reseller and their Agent, Consignee and
        ''' Mixed forms) is its own column with its own test. A null in one tells nothing about the
        ''' others.
        ''' </summary>
        Public Function Isclient_ClientNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_ClientColumn)
        End Function

        ''' <summary>
        ''' Fails with NoNullAllowedException when the column was defined with AllowDBNull set to
        ''' False. Callers clearing a role flag should expect that when the schema forbids nulls.
        ''' </summary>
        Public Sub Setclient_ClientNull()
            Me(Me.tableisvBookkeeping_Supplier.client_ClientColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_SupplierNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_SupplierColumn)
        End Function

        Public Sub Setclient_SupplierNull()
            Me(Me.tableisvBookkeeping_Supplier.client_SupplierColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_ClientBookingCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_ClientBookingCodeColumn)
        End Function

        Public Sub Setclient_ClientBookingCodeNull()
            Me(Me.tableisvBookkeeping_Supplier.client_ClientBookingCodeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_SupplierBookingCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_SupplierBookingCodeColumn)
        End Function

        Public Sub Setclient_SupplierBookingCodeNull()
            Me(Me.tableisvBookkeeping_Supplier.client_SupplierBookingCodeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_OrganizerNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_OrganizerColumn)
        End Function

        Public Sub Setclient_OrganizerNull()
            Me(Me.tableisvBookkeeping_Supplier.client_OrganizerColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_ResellerNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_ResellerColumn)
        End Function

        Public Sub Setclient_ResellerNull()
            Me(Me.tableisvBookkeeping_Supplier.client_ResellerColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_OrganizerAgentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_OrganizerAgentColumn)
        End Function

        Public Sub Setclient_OrganizerAgentNull()
            Me(Me.tableisvBookkeeping_Supplier.client_OrganizerAgentColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_OrganizerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_OrganizerConsigneeColumn)
        End Function

        Public Sub Setclient_OrganizerConsigneeNull()
            Me(Me.tableisvBookkeeping_Supplier.client_OrganizerConsigneeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_OrganizerMixedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_OrganizerMixedColumn)
        End Function

        Public Sub Setclient_OrganizerMixedNull()
            Me(Me.tableisvBookkeeping_Supplier.client_OrganizerMixedColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_ResellerAgentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_ResellerAgentColumn)
        End Function

        Public Sub Setclient_ResellerAgentNull()
            Me(Me.tableisvBookkeeping_Supplier.client_ResellerAgentColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_ResellerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_ResellerConsigneeColumn)
        End Function

        Public Sub Setclient_ResellerConsigneeNull()
            Me(Me.tableisvBookkeeping_Supplier.client_ResellerConsigneeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_ResellerMixedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_ResellerMixedColumn)
        End Function

        Public Sub Setclient_ResellerMixedNull()
            Me(Me.tableisvBookkeeping_Supplier.client_ResellerMixedColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_RepresentationNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_RepresentationColumn)
        End Function

        Public Sub Setclient_RepresentationNull()
            Me(Me.tableisvBookkeeping_Supplier.client_RepresentationColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The client_client_TechId column is distinct from client_TechId. Each has its own member
        ''' pair, and they are tested independently.
        ''' </summary>
        Public Function Isclient_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_client_TechIdColumn)
        End Function

        Public Sub Setclient_client_TechIdNull()
            Me(Me.tableisvBookkeeping_Supplier.client_client_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_CommentColumn)
        End Function

        Public Sub Setclient_CommentNull()
            Me(Me.tableisvBookkeeping_Supplier.client_CommentColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' B2C and B2B are tested as two separate cells. Both may be DBNull at once, and this
        ''' function reports only the B2C cell.
        ''' </summary>
        Public Function Isclient_B2CNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_B2CColumn)
        End Function

        Public Sub Setclient_B2CNull()
            Me(Me.tableisvBookkeeping_Supplier.client_B2CColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_B2BNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_B2BColumn)
        End Function

        Public Sub Setclient_B2BNull()
            Me(Me.tableisvBookkeeping_Supplier.client_B2BColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_ContactNameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_ContactNameColumn)
        End Function

        Public Sub Setclient_ContactNameNull()
            Me(Me.tableisvBookkeeping_Supplier.client_ContactNameColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Contact fields can be cleared one at a time. Clearing the phone leaves
        ''' client_ContactName untouched.
        ''' </summary>
        Public Function Isclient_ContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_ContactPhoneColumn)
        End Function

        Public Sub Setclient_ContactPhoneNull()
            Me(Me.tableisvBookkeeping_Supplier.client_ContactPhoneColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_DeliveredColumn)
        End Function

        Public Sub Setclient_DeliveredNull()
            Me(Me.tableisvBookkeeping_Supplier.client_DeliveredColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Like the other client_ text cells, a True result means DBNull only. Any stored string,
        ''' whatever its content, returns False.
        ''' </summary>
        Public Function Isclient_airline_BSPCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_airline_BSPCodeColumn)
        End Function

        Public Sub Setclient_airline_BSPCodeNull()
            Me(Me.tableisvBookkeeping_Supplier.client_airline_BSPCodeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_PCCNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.client_PCCColumn)
        End Function

        Public Sub Setclient_PCCNull()
            Me(Me.tableisvBookkeeping_Supplier.client_PCCColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The country_ columns belong to the same row as the client_ columns. Clearing one changes
        ''' only its own cell.
        ''' </summary>
        Public Function Iscountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.country_UniIdColumn)
        End Function

        Public Sub Setcountry_UniIdNull()
            Me(Me.tableisvBookkeeping_Supplier.country_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscountry_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.country_SysActiveColumn)
        End Function

        Public Sub Setcountry_SysActiveNull()
            Me(Me.tableisvBookkeeping_Supplier.country_SysActiveColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscountry_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.country_NameHunColumn)
        End Function

        Public Sub Setcountry_NameHunNull()
            Me(Me.tableisvBookkeeping_Supplier.country_NameHunColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscountry_cont_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.country_cont_UniIdColumn)
        End Function

        Public Sub Setcountry_cont_UniIdNull()
            Me(Me.tableisvBookkeeping_Supplier.country_cont_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscountry_EUNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.country_EUColumn)
        End Function

        Public Sub Setcountry_EUNull()
            Me(Me.tableisvBookkeeping_Supplier.country_EUColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscountry_TelPrefixNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.country_TelPrefixColumn)
        End Function

        Public Sub Setcountry_TelPrefixNull()
            Me(Me.tableisvBookkeeping_Supplier.country_TelPrefixColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The function's Boolean return is unrelated to the flag's value. It reports whether the
        ''' IsHungary cell is DBNull, not whether the flag is True.
        ''' </summary>
        Public Function Iscountry_IsHungaryNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.country_IsHungaryColumn)
        End Function

        Public Sub Setcountry_IsHungaryNull()
            Me(Me.tableisvBookkeeping_Supplier.country_IsHungaryColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscountry_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.country_CodeColumn)
        End Function

        Public Sub Setcountry_CodeNull()
            Me(Me.tableisvBookkeeping_Supplier.country_CodeColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' This cell is separate from currrate_curr_UniId. Either may be null while the other holds
        ''' a value.
        ''' </summary>
        Public Function Iscountry_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.country_curr_UniIdColumn)
        End Function

        Public Sub Setcountry_curr_UniIdNull()
            Me(Me.tableisvBookkeeping_Supplier.country_curr_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The paymode_ group has just this one id pair in the row, handled like every other UniId
        ''' pair.
        ''' </summary>
        Public Function Ispaymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.paymode_UniIdColumn)
        End Function

        Public Sub Setpaymode_UniIdNull()
            Me(Me.tableisvBookkeeping_Supplier.paymode_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The suppdet_ columns share this row with the supplier, client and country columns.
        ''' Clearing one suppdet_ cell does not touch the row's other groups.
        ''' </summary>
        Public Function Issuppdet_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.suppdet_UniIdColumn)
        End Function

        Public Sub Setsuppdet_UniIdNull()
            Me(Me.tableisvBookkeeping_Supplier.suppdet_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Issuppdet_supp_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.suppdet_supp_UniIdColumn)
        End Function

        Public Sub Setsuppdet_supp_UniIdNull()
            Me(Me.tableisvBookkeeping_Supplier.suppdet_supp_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A position number of 0 is a stored value and returns False. Only DBNull counts as
        ''' absent.
        ''' </summary>
        Public Function Issuppdet_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.suppdet_PositionNumberColumn)
        End Function

        Public Sub Setsuppdet_PositionNumberNull()
            Me(Me.tableisvBookkeeping_Supplier.suppdet_PositionNumberColumn) = System.Convert.DBNull
        End Sub

        Public Function Issuppdet_VAT_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.suppdet_VAT_UniIdColumn)
        End Function

        Public Sub Setsuppdet_VAT_UniIdNull()
            Me(Me.tableisvBookkeeping_Supplier.suppdet_VAT_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Worked example: with NetPrice 1000 and VATPrice DBNull, Issuppdet_NetPriceNull returns
        ''' False and Issuppdet_VATPriceNull returns True. Each test reads only its own column, so
        ''' any total needs both checks.
        ''' </summary>
        Public Function Issuppdet_NetPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.suppdet_NetPriceColumn)
        End Function

        Public Sub Setsuppdet_NetPriceNull()
            Me(Me.tableisvBookkeeping_Supplier.suppdet_NetPriceColumn) = System.Convert.DBNull
        End Sub

        Public Function Issuppdet_VATPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.suppdet_VATPriceColumn)
        End Function

        ''' <summary>
        ''' Writing DBNull here leaves suppdet_NetPrice as it was. No derived or paired cell is
        ''' recalculated by this sub.
        ''' </summary>
        Public Sub Setsuppdet_VATPriceNull()
            Me(Me.tableisvBookkeeping_Supplier.suppdet_VATPriceColumn) = System.Convert.DBNull
        End Sub

        Public Function Issuppdet_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.suppdet_CommentColumn)
        End Function

        Public Sub Setsuppdet_CommentNull()
            Me(Me.tableisvBookkeeping_Supplier.suppdet_CommentColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same DBNull-only test as the rest of the class. It throws on a Deleted row, like every
        ''' other IsNull call here.
        ''' </summary>
        Public Function Issuppdet_ReservationNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.suppdet_ReservationNumberColumn)
        End Function

    End Class

#End Region

End Class
