' Adds null-check and null-set helpers to a typed DataSet row, plus the argument object that
' carries a row and its change action to event handlers. Each column of the reservation-passenger
' row gets a pair of helpers. The Is…Null function reads the stored value through DataRow.IsNull.
' The Set…Null sub writes DBNull through the row indexer. Both reach their column through the
' owning typed table, so they work only on a row that has that table behind it. The event-argument
' class only stores what its constructor receives and hands it back through read-only properties.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.ComponentModel


Partial Public Class PrintViewDS
  Inherits DataSet
  Partial Public Class isvReservationPassengerRow
    Inherits DataRow

    ''' <summary>
    ''' Convert.DBNull is the same object as DBNull.Value. The write goes through the DataRow
    ''' indexer keyed by a DataColumn, so it takes the normal set path. The table's ColumnChanging
    ''' and ColumnChanged events fire. Inside a BeginEdit block the null sits in the proposed
    ''' version until EndEdit. Whether the null is accepted depends on the column's AllowDBNull
    ''' setting, which is set on the table, not here.
    ''' </summary>
    Public Sub Setres_ClientAddressNull()
      ' The column object comes from the row's typed table, so no column name is looked up as a
      ' string. If the table's column property is renamed or removed, this line stops compiling
      ' instead of failing at run time.
      Me(Me.tableisvReservationPassenger.res_ClientAddressColumn) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' DataRow.IsNull is True only when the stored value is DBNull. An empty string or a zero is a
    ''' real value, so a country id of 0 gives False here.
    ''' </summary>
    Public Function Isres_ClientCountry_UniIdNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.res_ClientCountry_UniIdColumn)
    End Function

    Public Sub Setres_ClientCountry_UniIdNull()
      Me(Me.tableisvReservationPassenger.res_ClientCountry_UniIdColumn) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' The usual order is to call the Is…Null check first and convert the raw value only when it
    ''' returns False. In Visual Basic, CStr or CDate on DBNull.Value throws InvalidCastException.
    ''' An empty phone field reads as text only after this check.
    ''' </summary>
    Public Function Isres_ClientPhoneNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.res_ClientPhoneColumn)
    End Function

    ''' <summary>
    ''' Clearing an optional contact field means writing DBNull rather than an empty string.
    ''' Otherwise Isres_ClientPhoneNull would go on returning False for a value that holds no
    ''' digits.
    ''' </summary>
    Public Sub Setres_ClientPhoneNull()
      Me(Me.tableisvReservationPassenger.res_ClientPhoneColumn) = System.Convert.DBNull
    End Sub

    Public Function Isres_ClientMobileNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.res_ClientMobileColumn)
    End Function

    Public Sub Setres_ClientMobileNull()
      Me(Me.tableisvReservationPassenger.res_ClientMobileColumn) = System.Convert.DBNull
    End Sub

    Public Function Isres_ClientFaxNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.res_ClientFaxColumn)
    End Function

    Public Sub Setres_ClientFaxNull()
      Me(Me.tableisvReservationPassenger.res_ClientFaxColumn) = System.Convert.DBNull
    End Sub

    Public Function Isres_ClientMailNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.res_ClientMailColumn)
    End Function

    Public Sub Setres_ClientMailNull()
      Me(Me.tableisvReservationPassenger.res_ClientMailColumn) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' Each Is…Null function looks at exactly one column and has no side effects. Calling it
    ''' repeatedly, or in any order with the other checks, changes nothing in the row.
    ''' </summary>
    Public Function Isres_ProgramNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.res_ProgramColumn)
    End Function

    Public Sub Setres_ProgramNull()
      Me(Me.tableisvReservationPassenger.res_ProgramColumn) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' For an Unchanged row, a Set…Null call moves RowState to Modified, just like assigning any
    ''' other value. A later RejectChanges restores the value that was there before the null was
    ''' written.
    ''' </summary>
    Public Function Isres_ConfirmationPrintedNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.res_ConfirmationPrintedColumn)
    End Function

    Public Sub Setres_ConfirmationPrintedNull()
      Me(Me.tableisvReservationPassenger.res_ConfirmationPrintedColumn) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' The round trip holds within one row version. After Setres_SubNumberNull, Isres_SubNumberNull
    ''' returns True until some other value is written to that column, or the change is rolled back.
    ''' </summary>
    Public Function Isres_SubNumberNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.res_SubNumberColumn)
    End Function

    ''' <summary>
    ''' Only res_SubNumber is cleared. Values in other columns that were copied from it or match it
    ''' are left as they are.
    ''' </summary>
    Public Sub Setres_SubNumberNull()
      Me(Me.tableisvReservationPassenger.res_SubNumberColumn) = System.Convert.DBNull
    End Sub

    Public Function Isres_admin_TechIdNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.res_admin_TechIdColumn)
    End Function

    Public Sub Setres_admin_TechIdNull()
      Me(Me.tableisvReservationPassenger.res_admin_TechIdColumn) = System.Convert.DBNull
    End Sub

    Public Function Isres_orgstatus_UniIdNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.res_orgstatus_UniIdColumn)
    End Function

    Public Sub Setres_orgstatus_UniIdNull()
      Me(Me.tableisvReservationPassenger.res_orgstatus_UniIdColumn) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' The pair follows the same pattern as the others, so adding a column to the table means
    ''' adding one matching pair. The table must expose a column property named to fit, or the pair
    ''' will not compile.
    ''' </summary>
    Public Function Isres_SeveralNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.res_SeveralColumn)
    End Function

    Public Sub Setres_SeveralNull()
      Me(Me.tableisvReservationPassenger.res_SeveralColumn) = System.Convert.DBNull
    End Sub

    Public Function Isres_AccomodationNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.res_AccomodationColumn)
    End Function

    Public Sub Setres_AccomodationNull()
      Me(Me.tableisvReservationPassenger.res_AccomodationColumn) = System.Convert.DBNull
    End Sub

    Public Function Isres_ResellerAgentNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.res_ResellerAgentColumn)
    End Function

    Public Sub Setres_ResellerAgentNull()
      Me(Me.tableisvReservationPassenger.res_ResellerAgentColumn) = System.Convert.DBNull
    End Sub

    Public Function Isres_ResellerConsigneeNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.res_ResellerConsigneeColumn)
    End Function

    Public Sub Setres_ResellerConsigneeNull()
      Me(Me.tableisvReservationPassenger.res_ResellerConsigneeColumn) = System.Convert.DBNull
    End Sub

    Public Function Isres_media_UniIdNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.res_media_UniIdColumn)
    End Function

    Public Sub Setres_media_UniIdNull()
      Me(Me.tableisvReservationPassenger.res_media_UniIdColumn) = System.Convert.DBNull
    End Sub

    Public Function Isres_StornoInsuranceNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.res_StornoInsuranceColumn)
    End Function

    ''' <summary>
    ''' Until AcceptChanges runs, the Original version of the row still holds the value that was
    ''' replaced. Code that compares Original with Current can therefore still see what the null
    ''' overwrote.
    ''' </summary>
    Public Sub Setres_StornoInsuranceNull()
      Me(Me.tableisvReservationPassenger.res_StornoInsuranceColumn) = System.Convert.DBNull
    End Sub

    Public Function Isres_OnlyTransportNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.res_OnlyTransportColumn)
    End Function

    Public Sub Setres_OnlyTransportNull()
      Me(Me.tableisvReservationPassenger.res_OnlyTransportColumn) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' A null here is a missing value, not a minimum or default date. A caller that needs a date
    ''' for a calculation must decide what to use when this returns True.
    ''' </summary>
    Public Function Isres_StornoDateNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.res_StornoDateColumn)
    End Function

    Public Sub Setres_StornoDateNull()
      Me(Me.tableisvReservationPassenger.res_StornoDateColumn) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' From here on, the columns carry a client_ prefix instead of res_. Both groups live in the
    ''' same flat row. Clearing a client_ column never touches the res_ column with a similar name,
    ''' such as client_country_UniId and res_ClientCountry_UniId.
    ''' </summary>
    Public Function Isclient_UniIdNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_UniIdColumn)
    End Function

    ''' <summary>
    ''' If the client_UniId column is the key for a relation in this DataSet, nulling it can detach
    ''' the row from its parent lookup. The effect depends on how the relations are set up on the
    ''' table.
    ''' </summary>
    Public Sub Setclient_UniIdNull()
      Me(Me.tableisvReservationPassenger.client_UniIdColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_TechIdNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_TechIdColumn)
    End Function

    Public Sub Setclient_TechIdNull()
      Me(Me.tableisvReservationPassenger.client_TechIdColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_SysActiveNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_SysActiveColumn)
    End Function

    Public Sub Setclient_SysActiveNull()
      Me(Me.tableisvReservationPassenger.client_SysActiveColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_office_TechIdNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_office_TechIdColumn)
    End Function

    Public Sub Setclient_office_TechIdNull()
      Me(Me.tableisvReservationPassenger.client_office_TechIdColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_user_TechIdNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_user_TechIdColumn)
    End Function

    Public Sub Setclient_user_TechIdNull()
      Me(Me.tableisvReservationPassenger.client_user_TechIdColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_clienttype_UniIdNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_clienttype_UniIdColumn)
    End Function

    Public Sub Setclient_clienttype_UniIdNull()
      Me(Me.tableisvReservationPassenger.client_clienttype_UniIdColumn) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' The client-side country id and the reservation-side country id are separate columns with
    ''' separate null helpers. A check on one says nothing about the other.
    ''' </summary>
    Public Function Isclient_country_UniIdNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_country_UniIdColumn)
    End Function

    Public Sub Setclient_country_UniIdNull()
      Me(Me.tableisvReservationPassenger.client_country_UniIdColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_trag_UniIdNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_trag_UniIdColumn)
    End Function

    Public Sub Setclient_trag_UniIdNull()
      Me(Me.tableisvReservationPassenger.client_trag_UniIdColumn) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' Name and CompressedName are independent columns. Clearing one leaves the other in place, so
    ''' a caller that wants both empty must call both setters.
    ''' </summary>
    Public Function Isclient_NameNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_NameColumn)
    End Function

    Public Sub Setclient_NameNull()
      Me(Me.tableisvReservationPassenger.client_NameColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_CompressedNameNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_CompressedNameColumn)
    End Function

    Public Sub Setclient_CompressedNameNull()
      Me(Me.tableisvReservationPassenger.client_CompressedNameColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_CodeNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_CodeColumn)
    End Function

    Public Sub Setclient_CodeNull()
      Me(Me.tableisvReservationPassenger.client_CodeColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_DateNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_DateColumn)
    End Function

    Public Sub Setclient_DateNull()
      Me(Me.tableisvReservationPassenger.client_DateColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_KeepBookingClientCodeNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_KeepBookingClientCodeColumn)
    End Function

    Public Sub Setclient_KeepBookingClientCodeNull()
      Me(Me.tableisvReservationPassenger.client_KeepBookingClientCodeColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_ActiveNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_ActiveColumn)
    End Function

    Public Sub Setclient_ActiveNull()
      Me(Me.tableisvReservationPassenger.client_ActiveColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_TAXNumberNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_TAXNumberColumn)
    End Function

    Public Sub Setclient_TAXNumberNull()
      Me(Me.tableisvReservationPassenger.client_TAXNumberColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_BankNameNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_BankNameColumn)
    End Function

    Public Sub Setclient_BankNameNull()
      Me(Me.tableisvReservationPassenger.client_BankNameColumn) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' The role columns that follow, for client, supplier, organizer, reseller and their variants,
    ''' each have their own null state. A row can have any mix of them null, and none of the helpers
    ''' checks them against each other.
    ''' </summary>
    Public Function Isclient_ClientNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_ClientColumn)
    End Function

    Public Sub Setclient_ClientNull()
      Me(Me.tableisvReservationPassenger.client_ClientColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_SupplierNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_SupplierColumn)
    End Function

    Public Sub Setclient_SupplierNull()
      Me(Me.tableisvReservationPassenger.client_SupplierColumn) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' Booking codes for the client side and the supplier side are cleared one at a time. There is
    ''' no combined reset, and nothing here keeps them consistent.
    ''' </summary>
    Public Function Isclient_ClientBookingCodeNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_ClientBookingCodeColumn)
    End Function

    Public Sub Setclient_ClientBookingCodeNull()
      Me(Me.tableisvReservationPassenger.client_ClientBookingCodeColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_SupplierBookingCodeNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_SupplierBookingCodeColumn)
    End Function

    Public Sub Setclient_SupplierBookingCodeNull()
      Me(Me.tableisvReservationPassenger.client_SupplierBookingCodeColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_OrganizerNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_OrganizerColumn)
    End Function

    Public Sub Setclient_OrganizerNull()
      Me(Me.tableisvReservationPassenger.client_OrganizerColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_ResellerNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_ResellerColumn)
    End Function

    Public Sub Setclient_ResellerNull()
      Me(Me.tableisvReservationPassenger.client_ResellerColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_OrganizerAgentNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_OrganizerAgentColumn)
    End Function

    Public Sub Setclient_OrganizerAgentNull()
      Me(Me.tableisvReservationPassenger.client_OrganizerAgentColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_OrganizerConsigneeNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_OrganizerConsigneeColumn)
    End Function

    Public Sub Setclient_OrganizerConsigneeNull()
      Me(Me.tableisvReservationPassenger.client_OrganizerConsigneeColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_OrganizerMixedNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_OrganizerMixedColumn)
    End Function

    Public Sub Setclient_OrganizerMixedNull()
      Me(Me.tableisvReservationPassenger.client_OrganizerMixedColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_ResellerAgentNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_ResellerAgentColumn)
    End Function

    Public Sub Setclient_ResellerAgentNull()
      Me(Me.tableisvReservationPassenger.client_ResellerAgentColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_ResellerConsigneeNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_ResellerConsigneeColumn)
    End Function

    Public Sub Setclient_ResellerConsigneeNull()
      Me(Me.tableisvReservationPassenger.client_ResellerConsigneeColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_ResellerMixedNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_ResellerMixedColumn)
    End Function

    Public Sub Setclient_ResellerMixedNull()
      Me(Me.tableisvReservationPassenger.client_ResellerMixedColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_RepresentationNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_RepresentationColumn)
    End Function

    Public Sub Setclient_RepresentationNull()
      Me(Me.tableisvReservationPassenger.client_RepresentationColumn) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' The name repeats the client_ prefix. It is still a single column with its own null state,
    ''' separate from client_TechId.
    ''' </summary>
    Public Function Isclient_client_TechIdNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_client_TechIdColumn)
    End Function

    Public Sub Setclient_client_TechIdNull()
      Me(Me.tableisvReservationPassenger.client_client_TechIdColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_CommentNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_CommentColumn)
    End Function

    Public Sub Setclient_CommentNull()
      Me(Me.tableisvReservationPassenger.client_CommentColumn) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' B2C and B2B are separate columns. Nulling one does not set or clear the other.
    ''' </summary>
    Public Function Isclient_B2CNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_B2CColumn)
    End Function

    Public Sub Setclient_B2CNull()
      Me(Me.tableisvReservationPassenger.client_B2CColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_B2BNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_B2BColumn)
    End Function

    Public Sub Setclient_B2BNull()
      Me(Me.tableisvReservationPassenger.client_B2BColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_ContactNameNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_ContactNameColumn)
    End Function

    Public Sub Setclient_ContactNameNull()
      Me(Me.tableisvReservationPassenger.client_ContactNameColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_ContactPhoneNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_ContactPhoneColumn)
    End Function

    Public Sub Setclient_ContactPhoneNull()
      Me(Me.tableisvReservationPassenger.client_ContactPhoneColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_DeliveredNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_DeliveredColumn)
    End Function

    Public Sub Setclient_DeliveredNull()
      Me(Me.tableisvReservationPassenger.client_DeliveredColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_airline_BSPCodeNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_airline_BSPCodeColumn)
    End Function

    Public Sub Setclient_airline_BSPCodeNull()
      Me(Me.tableisvReservationPassenger.client_airline_BSPCodeColumn) = System.Convert.DBNull
    End Sub

    Public Function Isclient_PCCNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.client_PCCColumn)
    End Function

    Public Sub Setclient_PCCNull()
      Me(Me.tableisvReservationPassenger.client_PCCColumn) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' The media_ columns form another prefixed group in the same row. media_UniId is a separate
    ''' column from res_media_UniId, and each has its own null pair.
    ''' </summary>
    Public Function Ismedia_UniIdNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.media_UniIdColumn)
    End Function

    Public Sub Setmedia_UniIdNull()
      Me(Me.tableisvReservationPassenger.media_UniIdColumn) = System.Convert.DBNull
    End Sub

    Public Function Ismedia_SysActiveNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.media_SysActiveColumn)
    End Function

    Public Sub Setmedia_SysActiveNull()
      Me(Me.tableisvReservationPassenger.media_SysActiveColumn) = System.Convert.DBNull
    End Sub

    Public Function Ismedia_NameNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.media_NameColumn)
    End Function

    Public Sub Setmedia_NameNull()
      Me(Me.tableisvReservationPassenger.media_NameColumn) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' These unprefixed columns follow the same Is/Set pattern. What each one holds is decided by
    ''' the table's schema and whatever fills it, not by these helpers.
    ''' </summary>
    Public Function IsIrodaNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.IrodaColumn)
    End Function

    Public Sub SetIrodaNull()
      Me(Me.tableisvReservationPassenger.IrodaColumn) = System.Convert.DBNull
    End Sub

    Public Function IsPartnerNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.PartnerColumn)
    End Function

    Public Sub SetPartnerNull()
      Me(Me.tableisvReservationPassenger.PartnerColumn) = System.Convert.DBNull
    End Sub

    Public Function IsIndulasIdejeNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.IndulasIdejeColumn)
    End Function

    Public Sub SetIndulasIdejeNull()
      Me(Me.tableisvReservationPassenger.IndulasIdejeColumn) = System.Convert.DBNull
    End Sub

    Public Function Iscatalog_NameNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.catalog_NameColumn)
    End Function

    Public Sub Setcatalog_NameNull()
      Me(Me.tableisvReservationPassenger.catalog_NameColumn) = System.Convert.DBNull
    End Sub

    Public Function IsTrag_UIDNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.Trag_UIDColumn)
    End Function

    Public Sub SetTrag_UIDNull()
      Me(Me.tableisvReservationPassenger.Trag_UIDColumn) = System.Convert.DBNull
    End Sub

    Public Function IsFoglalasNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.FoglalasColumn)
    End Function

    Public Sub SetFoglalasNull()
      Me(Me.tableisvReservationPassenger.FoglalasColumn) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' DateFrom and DateTo are nulled one at a time, and there is no ordering check between them
    ''' here. A row can end up with only one end of the range set.
    ''' </summary>
    Public Function Isresdet_DateFromNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.resdet_DateFromColumn)
    End Function

    Public Sub Setresdet_DateFromNull()
      Me(Me.tableisvReservationPassenger.resdet_DateFromColumn) = System.Convert.DBNull
    End Sub

    Public Function Isresdet_DateToNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.resdet_DateToColumn)
    End Function

    Public Sub Setresdet_DateToNull()
      Me(Me.tableisvReservationPassenger.resdet_DateToColumn) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' This is the last null pair in the row class. Columns added to the table later need their own
    ''' pair here, following the same pattern.
    ''' </summary>
    Public Function Ismist_NameNull() As Boolean
      Return Me.IsNull(Me.tableisvReservationPassenger.mist_NameColumn)
    End Function

    Public Sub Setmist_NameNull()
      Me(Me.tableisvReservationPassenger.mist_NameColumn) = System.Convert.DBNull
    End Sub
  End Class

  '''<summary>
  '''Row event argument class
  '''</summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class isvReservationPassengerRowChangeEvent
    Inherits EventArgs

    ''' <summary>
    ''' The row is held by reference, so handlers see its live values and not a snapshot taken when
    ''' the event was raised.
    ''' </summary>
    Private eventRow As isvReservationPassengerRow
    ''' <summary>
    ''' DataRowAction tells the handler what kind of change happened, such as Add, Change, Delete,
    ''' Commit or Rollback.
    ''' </summary>
    Private eventAction As DataRowAction

    ''' <summary>
    ''' The constructor stores its arguments as they are. A Nothing row is accepted, and handlers
    ''' would then get Nothing from Row.
    ''' </summary>
    Public Sub New(ByVal row As isvReservationPassengerRow, ByVal action As DataRowAction)
      MyBase.New()
      Me.eventRow = row
      Me.eventAction = action
    End Sub

    ''' <summary>
    ''' The property is read-only, so a handler cannot swap in another row for later handlers of the
    ''' same event. It can still change the row's values.
    ''' </summary>
    Public ReadOnly Property Row() As isvReservationPassengerRow
      Get
        Return Me.eventRow
      End Get
    End Property

    ''' <summary>
    ''' The action is fixed when the argument object is built. Every handler of one raised event
    ''' sees the same action value.
    ''' </summary>
    Public ReadOnly Property Action() As DataRowAction
      Get
        Return Me.eventAction
      End Get
    End Property
  End Class

End Class
