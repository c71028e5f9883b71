' PrintViewDS extends DataSet and nests three kinds of types: a row type for the
' reservation-without-invoice result, an event-argument type that carries one of those rows with a
' DataRowAction, and a settlement table type that declares its row events and column fields. The
' row type's methods come in pairs: an Is...Null check that passes a column object, reached
' through the row's tableisvReservationWithoutInvoice reference, to DataRow.IsNull, and a
' Set...Null that writes Convert.DBNull to that same column through the DataRow indexer. Every
' pair reads and writes only its own column, so the pairs share no state beyond the row and its
' table reference. Callers use the check to tell a database null apart from a stored value, and
' the setter to put a column back into that null state.
Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet

    Partial Public Class isvReservationWithoutInvoiceRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Reports whether client_trag_UniId holds DBNull in the row's default version. Every
        ''' Is...Null method in this row type works the same way: it looks up the column object
        ''' through tableisvReservationWithoutInvoice and hands it to DataRow.IsNull, so the result
        ''' is True only for a database null and never for an ordinary value. A row whose RowState
        ''' is Deleted has no default version to read, and DataRow.IsNull raises
        ''' DeletedRowInaccessibleException for it, so code that walks a table containing deleted
        ''' rows should check RowState first.
        ''' </summary>
        Public Function Isclient_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_trag_UniIdColumn)
        End Function

        ''' <summary>
        ''' Clears client_trag_UniId by storing Convert.DBNull, which is DBNull.Value, through the
        ''' DataRow indexer; every Set...Null method here works this way. Because the write goes
        ''' through the indexer, it raises ColumnChanging and ColumnChanged, and an attached
        ''' Unchanged row becomes Modified. A column that disallows nulls, or one that is read-only,
        ''' rejects the write with an exception rather than silently ignoring it.
        ''' </summary>
        Public Sub Setclient_trag_UniIdNull()
            Me(Me.tableisvReservationWithoutInvoice.client_trag_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' For example, a new row that never had client_Name assigned holds the column's
        ''' DefaultValue, which is DBNull unless a default was configured, so this returns True.
        ''' Assigning a name makes it return False, and calling Setclient_NameNull makes it return
        ''' True again.
        ''' </summary>
        Public Function Isclient_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_NameColumn)
        End Function

        ''' <summary>
        ''' Inside BeginEdit the DBNull goes into the proposed version only: Isclient_NameNull
        ''' reports True at once because it reads that version, but CancelEdit would bring back the
        ''' earlier name. Outside an edit, the change takes effect immediately.
        ''' </summary>
        Public Sub Setclient_NameNull()
            Me(Me.tableisvReservationWithoutInvoice.client_NameColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads only client_CompressedName, independently of client_Name, so a null in one of the
        ''' two columns says nothing about the other.
        ''' </summary>
        Public Function Isclient_CompressedNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_CompressedNameColumn)
        End Function

        ''' <summary>
        ''' Nulls only the compressed form; client_Name keeps whatever it holds, so keeping the two
        ''' consistent is the caller's job.
        ''' </summary>
        Public Sub Setclient_CompressedNameNull()
            Me(Me.tableisvReservationWithoutInvoice.client_CompressedNameColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A stored code of any content returns False; only DBNull returns True.
        ''' </summary>
        Public Function Isclient_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_CodeColumn)
        End Function

        Public Sub Setclient_CodeNull()
            Me(Me.tableisvReservationWithoutInvoice.client_CodeColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull is distinct from every date value, DateTime.MinValue included. A row that stores
        ''' MinValue in client_Date therefore returns False here, and only an absent value returns
        ''' True.
        ''' </summary>
        Public Function Isclient_DateNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_DateColumn)
        End Function

        ''' <summary>
        ''' After this call Isclient_DateNull returns True until a date is assigned again.
        ''' </summary>
        Public Sub Setclient_DateNull()
            Me(Me.tableisvReservationWithoutInvoice.client_DateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_KeepBookingClientCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_KeepBookingClientCodeColumn)
        End Function

        Public Sub Setclient_KeepBookingClientCodeNull()
            Me(Me.tableisvReservationWithoutInvoice.client_KeepBookingClientCodeColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' For a flag column, False and DBNull are separate states. A row that stores False returns
        ''' False here, and only a missing value returns True, so code that wants to treat a missing
        ''' flag as inactive has to test both.
        ''' </summary>
        Public Function Isclient_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_ActiveColumn)
        End Function

        Public Sub Setclient_ActiveNull()
            Me(Me.tableisvReservationWithoutInvoice.client_ActiveColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Like the other checks, this reports only whether client_TAXNumber is DBNull; it does not
        ''' look at the content.
        ''' </summary>
        Public Function Isclient_TAXNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_TAXNumberColumn)
        End Function

        Public Sub Setclient_TAXNumberNull()
            Me(Me.tableisvReservationWithoutInvoice.client_TAXNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_BankNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_BankNameColumn)
        End Function

        Public Sub Setclient_BankNameNull()
            Me(Me.tableisvReservationWithoutInvoice.client_BankNameColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' client_Client and client_Supplier are checked separately. A row can have one of them
        ''' null and the other set, and each method reports only its own column.
        ''' </summary>
        Public Function Isclient_ClientNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_ClientColumn)
        End Function

        Public Sub Setclient_ClientNull()
            Me(Me.tableisvReservationWithoutInvoice.client_ClientColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_SupplierNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_SupplierColumn)
        End Function

        Public Sub Setclient_SupplierNull()
            Me(Me.tableisvReservationWithoutInvoice.client_SupplierColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' client_ClientBookingCode and client_SupplierBookingCode are independent columns with
        ''' separate pairs; clearing one leaves the other as it was.
        ''' </summary>
        Public Function Isclient_ClientBookingCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_ClientBookingCodeColumn)
        End Function

        Public Sub Setclient_ClientBookingCodeNull()
            Me(Me.tableisvReservationWithoutInvoice.client_ClientBookingCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_SupplierBookingCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_SupplierBookingCodeColumn)
        End Function

        Public Sub Setclient_SupplierBookingCodeNull()
            Me(Me.tableisvReservationWithoutInvoice.client_SupplierBookingCodeColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The Organizer and Reseller columns, along with their Agent, Consignee and Mixed
        ''' variants, each have their own pair. None of these methods reads or writes a sibling
        ''' column.
        ''' </summary>
        Public Function Isclient_OrganizerNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_OrganizerColumn)
        End Function

        Public Sub Setclient_OrganizerNull()
            Me(Me.tableisvReservationWithoutInvoice.client_OrganizerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_ResellerNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_ResellerColumn)
        End Function

        Public Sub Setclient_ResellerNull()
            Me(Me.tableisvReservationWithoutInvoice.client_ResellerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_OrganizerAgentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_OrganizerAgentColumn)
        End Function

        Public Sub Setclient_OrganizerAgentNull()
            Me(Me.tableisvReservationWithoutInvoice.client_OrganizerAgentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_OrganizerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_OrganizerConsigneeColumn)
        End Function

        Public Sub Setclient_OrganizerConsigneeNull()
            Me(Me.tableisvReservationWithoutInvoice.client_OrganizerConsigneeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_OrganizerMixedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_OrganizerMixedColumn)
        End Function

        Public Sub Setclient_OrganizerMixedNull()
            Me(Me.tableisvReservationWithoutInvoice.client_OrganizerMixedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_ResellerAgentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_ResellerAgentColumn)
        End Function

        Public Sub Setclient_ResellerAgentNull()
            Me(Me.tableisvReservationWithoutInvoice.client_ResellerAgentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_ResellerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_ResellerConsigneeColumn)
        End Function

        Public Sub Setclient_ResellerConsigneeNull()
            Me(Me.tableisvReservationWithoutInvoice.client_ResellerConsigneeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_ResellerMixedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_ResellerMixedColumn)
        End Function

        Public Sub Setclient_ResellerMixedNull()
            Me(Me.tableisvReservationWithoutInvoice.client_ResellerMixedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_RepresentationNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_RepresentationColumn)
        End Function

        Public Sub Setclient_RepresentationNull()
            Me(Me.tableisvReservationWithoutInvoice.client_RepresentationColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks the column named client_client_TechId, which is a separate column from
        ''' client_trag_UniId.
        ''' </summary>
        Public Function Isclient_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_client_TechIdColumn)
        End Function

        Public Sub Setclient_client_TechIdNull()
            Me(Me.tableisvReservationWithoutInvoice.client_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The result depends on DBNull only, not on what the comment text contains.
        ''' </summary>
        Public Function Isclient_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_CommentColumn)
        End Function

        Public Sub Setclient_CommentNull()
            Me(Me.tableisvReservationWithoutInvoice.client_CommentColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' client_B2C and client_B2B are separate columns; a null in one does not imply anything
        ''' about the other.
        ''' </summary>
        Public Function Isclient_B2CNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_B2CColumn)
        End Function

        Public Sub Setclient_B2CNull()
            Me(Me.tableisvReservationWithoutInvoice.client_B2CColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_B2BNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_B2BColumn)
        End Function

        Public Sub Setclient_B2BNull()
            Me(Me.tableisvReservationWithoutInvoice.client_B2BColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The contact name and contact phone have separate pairs, so a row can carry a phone with
        ''' a null name.
        ''' </summary>
        Public Function Isclient_ContactNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_ContactNameColumn)
        End Function

        Public Sub Setclient_ContactNameNull()
            Me(Me.tableisvReservationWithoutInvoice.client_ContactNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_ContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_ContactPhoneColumn)
        End Function

        Public Sub Setclient_ContactPhoneNull()
            Me(Me.tableisvReservationWithoutInvoice.client_ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The same False-versus-DBNull rule as client_Active applies: a stored False is a value,
        ''' not a null.
        ''' </summary>
        Public Function Isclient_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.client_DeliveredColumn)
        End Function

        Public Sub Setclient_DeliveredNull()
            Me(Me.tableisvReservationWithoutInvoice.client_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The prog_ columns sit in the same row alongside the client_ columns and go through the
        ''' same table reference. A null in prog_UniId is reported here without affecting any
        ''' client_ check.
        ''' </summary>
        Public Function Isprog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.prog_UniIdColumn)
        End Function

        Public Sub Setprog_UniIdNull()
            Me(Me.tableisvReservationWithoutInvoice.prog_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A stored False in prog_SysActive returns False; only DBNull returns True.
        ''' </summary>
        Public Function Isprog_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.prog_SysActiveColumn)
        End Function

        Public Sub Setprog_SysActiveNull()
            Me(Me.tableisvReservationWithoutInvoice.prog_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isprog_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.prog_NameColumn)
        End Function

        Public Sub Setprog_NameNull()
            Me(Me.tableisvReservationWithoutInvoice.prog_NameColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' prog_progtype_UniId and prog_catalog_UniId have separate pairs, each testing only its
        ''' own column.
        ''' </summary>
        Public Function Isprog_progtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.prog_progtype_UniIdColumn)
        End Function

        Public Sub Setprog_progtype_UniIdNull()
            Me(Me.tableisvReservationWithoutInvoice.prog_progtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isprog_catalog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.prog_catalog_UniIdColumn)
        End Function

        Public Sub Setprog_catalog_UniIdNull()
            Me(Me.tableisvReservationWithoutInvoice.prog_catalog_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' prog_B2B and prog_B2C are distinct from client_B2B and client_B2C; each of the four
        ''' columns is tested on its own.
        ''' </summary>
        Public Function Isprog_B2BNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.prog_B2BColumn)
        End Function

        Public Sub Setprog_B2BNull()
            Me(Me.tableisvReservationWithoutInvoice.prog_B2BColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isprog_B2CNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.prog_B2CColumn)
        End Function

        Public Sub Setprog_B2CNull()
            Me(Me.tableisvReservationWithoutInvoice.prog_B2CColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isprog_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.prog_CodeColumn)
        End Function

        Public Sub Setprog_CodeNull()
            Me(Me.tableisvReservationWithoutInvoice.prog_CodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isprog_WebHomePageNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.prog_WebHomePageColumn)
        End Function

        Public Sub Setprog_WebHomePageNull()
            Me(Me.tableisvReservationWithoutInvoice.prog_WebHomePageColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests prog_ts for DBNull only; it never compares or interprets the stored content.
        ''' </summary>
        Public Function Isprog_tsNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.prog_tsColumn)
        End Function

        Public Sub Setprog_tsNull()
            Me(Me.tableisvReservationWithoutInvoice.prog_tsColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' prog_organizer_UniId is its own column, separate from client_Organizer, and each has its
        ''' own pair.
        ''' </summary>
        Public Function Isprog_organizer_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.prog_organizer_UniIdColumn)
        End Function

        Public Sub Setprog_organizer_UniIdNull()
            Me(Me.tableisvReservationWithoutInvoice.prog_organizer_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isprog_ServiceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.prog_ServiceColumn)
        End Function

        Public Sub Setprog_ServiceNull()
            Me(Me.tableisvReservationWithoutInvoice.prog_ServiceColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' prog_TurnHandler and prog_AllowMoreTurn are tested separately, so a value in one does
        ''' not fill the other.
        ''' </summary>
        Public Function Isprog_TurnHandlerNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.prog_TurnHandlerColumn)
        End Function

        Public Sub Setprog_TurnHandlerNull()
            Me(Me.tableisvReservationWithoutInvoice.prog_TurnHandlerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isprog_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.prog_ActiveColumn)
        End Function

        Public Sub Setprog_ActiveNull()
            Me(Me.tableisvReservationWithoutInvoice.prog_ActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isprog_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.prog_CommentColumn)
        End Function

        Public Sub Setprog_CommentNull()
            Me(Me.tableisvReservationWithoutInvoice.prog_CommentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isprog_AllowMoreTurnNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.prog_AllowMoreTurnColumn)
        End Function

        Public Sub Setprog_AllowMoreTurnNull()
            Me(Me.tableisvReservationWithoutInvoice.prog_AllowMoreTurnColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A stored price of 0 returns False here; only DBNull returns True. Any total that should
        ''' treat a missing price as zero has to test this first, instead of relying on a value that
        ''' is not there.
        ''' </summary>
        Public Function IsSupplyPriceANull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.SupplyPriceAColumn)
        End Function

        ''' <summary>
        ''' Clearing a price is not the same as zeroing it. After this call IsSupplyPriceANull
        ''' returns True, while assigning 0 would leave it returning False.
        ''' </summary>
        Public Sub SetSupplyPriceANull()
            Me(Me.tableisvReservationWithoutInvoice.SupplyPriceAColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPriceANull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.PriceAColumn)
        End Function

        Public Sub SetPriceANull()
            Me(Me.tableisvReservationWithoutInvoice.PriceAColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' SupplyPrice and SupplyPriceA are separate columns. A row can hold one and have the other
        ''' null, and each check reads only its own column.
        ''' </summary>
        Public Function IsSupplyPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.SupplyPriceColumn)
        End Function

        Public Sub SetSupplyPriceNull()
            Me(Me.tableisvReservationWithoutInvoice.SupplyPriceColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Worked example: a row with Price stored as 12.5 returns False; after SetPriceNull it
        ''' returns True; after Price is assigned 0 it returns False again.
        ''' </summary>
        Public Function IsPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.PriceColumn)
        End Function

        Public Sub SetPriceNull()
            Me(Me.tableisvReservationWithoutInvoice.PriceColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The media_ columns follow the same pattern, keyed through
        ''' tableisvReservationWithoutInvoice like the rest.
        ''' </summary>
        Public Function Ismedia_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.media_UniIdColumn)
        End Function

        Public Sub Setmedia_UniIdNull()
            Me(Me.tableisvReservationWithoutInvoice.media_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ismedia_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.media_SysActiveColumn)
        End Function

        Public Sub Setmedia_SysActiveNull()
            Me(Me.tableisvReservationWithoutInvoice.media_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' media_Name and the separate Media column each have their own pair, and clearing one
        ''' leaves the other unchanged.
        ''' </summary>
        Public Function Ismedia_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.media_NameColumn)
        End Function

        Public Sub Setmedia_NameNull()
            Me(Me.tableisvReservationWithoutInvoice.media_NameColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' PayIn and PayOut are independent columns. Either one can be null while the other holds a
        ''' value, including zero.
        ''' </summary>
        Public Function IsPayInNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.PayInColumn)
        End Function

        Public Sub SetPayInNull()
            Me(Me.tableisvReservationWithoutInvoice.PayInColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayOutNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.PayOutColumn)
        End Function

        Public Sub SetPayOutNull()
            Me(Me.tableisvReservationWithoutInvoice.PayOutColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports only whether Ugyintezo is DBNull in the default version.
        ''' </summary>
        Public Function IsUgyintezoNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.UgyintezoColumn)
        End Function

        Public Sub SetUgyintezoNull()
            Me(Me.tableisvReservationWithoutInvoice.UgyintezoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIrodaNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.IrodaColumn)
        End Function

        Public Sub SetIrodaNull()
            Me(Me.tableisvReservationWithoutInvoice.IrodaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Partner, Program and ProgName each have their own pair; ProgName is a separate column
        ''' from prog_Name.
        ''' </summary>
        Public Function IsPartnerNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.PartnerColumn)
        End Function

        Public Sub SetPartnerNull()
            Me(Me.tableisvReservationWithoutInvoice.PartnerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsProgramNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.ProgramColumn)
        End Function

        Public Sub SetProgramNull()
            Me(Me.tableisvReservationWithoutInvoice.ProgramColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsProgNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.ProgNameColumn)
        End Function

        Public Sub SetProgNameNull()
            Me(Me.tableisvReservationWithoutInvoice.ProgNameColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A stored IndulasIdeje of any value returns False; only DBNull returns True.
        ''' </summary>
        Public Function IsIndulasIdejeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.IndulasIdejeColumn)
        End Function

        Public Sub SetIndulasIdejeNull()
            Me(Me.tableisvReservationWithoutInvoice.IndulasIdejeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsErtekesitoNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.ErtekesitoColumn)
        End Function

        Public Sub SetErtekesitoNull()
            Me(Me.tableisvReservationWithoutInvoice.ErtekesitoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMediaNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.MediaColumn)
        End Function

        Public Sub SetMediaNull()
            Me(Me.tableisvReservationWithoutInvoice.MediaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Foglalasszam and FoglalasTipus are separate columns, each tested and cleared on its own.
        ''' </summary>
        Public Function IsFoglalasszamNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.FoglalasszamColumn)
        End Function

        Public Sub SetFoglalasszamNull()
            Me(Me.tableisvReservationWithoutInvoice.FoglalasszamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFoglalasTipusNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.FoglalasTipusColumn)
        End Function

        Public Sub SetFoglalasTipusNull()
            Me(Me.tableisvReservationWithoutInvoice.FoglalasTipusColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Any stored Fizetendo value returns False, zero included; only DBNull returns True.
        ''' </summary>
        Public Function IsFizetendoNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.FizetendoColumn)
        End Function

        ''' <summary>
        ''' After this call IsFizetendoNull returns True until a value is assigned; ColumnChanged
        ''' fires as with any indexer write.
        ''' </summary>
        Public Sub SetFizetendoNull()
            Me(Me.tableisvReservationWithoutInvoice.FizetendoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The respass_ columns follow the same pattern. respass_UniId is tested independently of
        ''' the client_ and prog_ identifiers.
        ''' </summary>
        Public Function Isrespass_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.respass_UniIdColumn)
        End Function

        Public Sub Setrespass_UniIdNull()
            Me(Me.tableisvReservationWithoutInvoice.respass_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrespass_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.respass_SysActiveColumn)
        End Function

        Public Sub Setrespass_SysActiveNull()
            Me(Me.tableisvReservationWithoutInvoice.respass_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' respass_pass_TechId and respass_res_TechId are two separate columns, each with its own
        ''' pair.
        ''' </summary>
        Public Function Isrespass_pass_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.respass_pass_TechIdColumn)
        End Function

        Public Sub Setrespass_pass_TechIdNull()
            Me(Me.tableisvReservationWithoutInvoice.respass_pass_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrespass_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.respass_res_TechIdColumn)
        End Function

        Public Sub Setrespass_res_TechIdNull()
            Me(Me.tableisvReservationWithoutInvoice.respass_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrespass_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.respass_NameColumn)
        End Function

        Public Sub Setrespass_NameNull()
            Me(Me.tableisvReservationWithoutInvoice.respass_NameColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull is distinct from every date value here as well, so a stored DateTime.MinValue
        ''' returns False.
        ''' </summary>
        Public Function Isrespass_DateOfBirthNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.respass_DateOfBirthColumn)
        End Function

        Public Sub Setrespass_DateOfBirthNull()
            Me(Me.tableisvReservationWithoutInvoice.respass_DateOfBirthColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' For the flags respass_Child and respass_Main, a stored False is a value and returns
        ''' False; only DBNull returns True.
        ''' </summary>
        Public Function Isrespass_ChildNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.respass_ChildColumn)
        End Function

        Public Sub Setrespass_ChildNull()
            Me(Me.tableisvReservationWithoutInvoice.respass_ChildColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrespass_MainNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.respass_MainColumn)
        End Function

        Public Sub Setrespass_MainNull()
            Me(Me.tableisvReservationWithoutInvoice.respass_MainColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The There and Back seat columns are separate. A row can hold a seat for one direction
        ''' and have the other null, and each check reads only its own column.
        ''' </summary>
        Public Function Isrespass_seat_UniId_ThereNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.respass_seat_UniId_ThereColumn)
        End Function

        Public Sub Setrespass_seat_UniId_ThereNull()
            Me(Me.tableisvReservationWithoutInvoice.respass_seat_UniId_ThereColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrespass_seat_UniId_BackNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.respass_seat_UniId_BackColumn)
        End Function

        Public Sub Setrespass_seat_UniId_BackNull()
            Me(Me.tableisvReservationWithoutInvoice.respass_seat_UniId_BackColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The There and Back station columns are tested separately, just like the seat columns.
        ''' </summary>
        Public Function Isrespass_busstation_UniIdThereNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.respass_busstation_UniIdThereColumn)
        End Function

        Public Sub Setrespass_busstation_UniIdThereNull()
            Me(Me.tableisvReservationWithoutInvoice.respass_busstation_UniIdThereColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrespass_busstation_UniIdBackNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.respass_busstation_UniIdBackColumn)
        End Function

        Public Sub Setrespass_busstation_UniIdBackNull()
            Me(Me.tableisvReservationWithoutInvoice.respass_busstation_UniIdBackColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' respass_mister_UniId, respass_accom_UniId and respass_ins_UniId each have their own
        ''' pair, and clearing one leaves the others untouched.
        ''' </summary>
        Public Function Isrespass_mister_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.respass_mister_UniIdColumn)
        End Function

        Public Sub Setrespass_mister_UniIdNull()
            Me(Me.tableisvReservationWithoutInvoice.respass_mister_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrespass_accom_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.respass_accom_UniIdColumn)
        End Function

        Public Sub Setrespass_accom_UniIdNull()
            Me(Me.tableisvReservationWithoutInvoice.respass_accom_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrespass_ins_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutInvoice.respass_ins_UniIdColumn)
        End Function

        ''' <summary>
        ''' Nulls respass_ins_UniId through the indexer, with the same events, RowState change and
        ''' AllowDBNull rule as every other Set...Null here.
        ''' </summary>
        Public Sub Setrespass_ins_UniIdNull()
            Me(Me.tableisvReservationWithoutInvoice.respass_ins_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class isvReservationWithoutInvoiceRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Holds the row passed to the constructor. Both fields of this class are assigned only in
        ''' the constructor and exposed only through read-only properties, so a handler cannot point
        ''' the event at a different row. The DebuggerStepThrough attribute makes the debugger step
        ''' over these members.
        ''' </summary>
        Private eventRow As isvReservationWithoutInvoiceRow

        ''' <summary>
        ''' Holds the DataRowAction value, such as Add, Change or Delete, that describes what
        ''' happened to the row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both arguments exactly as given, with no validation: a row passed as Nothing is
        ''' kept, and Row then returns Nothing.
        ''' </summary>
        Public Sub New(ByVal row As isvReservationWithoutInvoiceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Returns the same row object reference the event was created with, so any change a
        ''' handler makes through it changes the table's row itself.
        ''' </summary>
        Public ReadOnly Property Row() As isvReservationWithoutInvoiceRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Returns the action fixed at construction; it stays the same for every handler that
        ''' receives this event object.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
    Partial Public Class isvSettlementDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' In Visual Basic these events can be raised only by RaiseEvent inside this class, so
        ''' handlers attached from outside fire only when this table's own code raises them.
        ''' Implementing IEnumerable lets callers loop over the table with For Each.
        ''' </summary>
        Public Event isvSettlementRowDeleting As isvSettlementRowChangeEventHandler

        ''' <summary>
        ''' Shares the isvSettlementRowChangeEventHandler delegate type with the other three events,
        ''' so one handler method signature fits all four.
        ''' </summary>
        Public Event isvSettlementRowDeleted As isvSettlementRowChangeEventHandler

        ''' <summary>
        ''' Declared with the same handler type as isvSettlementRowDeleting; handlers subscribe to
        ''' each event separately.
        ''' </summary>
        Public Event isvSettlementRowChanging As isvSettlementRowChangeEventHandler

        ''' <summary>
        ''' Subscribing to this event does not subscribe to isvSettlementRowChanging; each of the
        ''' four events keeps its own handler list.
        ''' </summary>
        Public Event isvSettlementRowChanged As isvSettlementRowChangeEventHandler

        ''' <summary>
        ''' Each private column field holds the DataColumn object for one settlement column. A field
        ''' stays Nothing until a DataColumn is assigned to it, and any member that reads a column
        ''' through it before then gets a NullReferenceException.
        ''' </summary>
        Private columnsupp_MainPassanger As Global.System.Data.DataColumn

        ''' <summary>
        ''' res_Number has its own column field, separate from the date and price fields below.
        ''' </summary>
        Private columnres_Number As Global.System.Data.DataColumn

        Private columnprog_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' res_DateFrom and res_DateTo are stored as two separate DataColumn fields, one for each
        ''' end of the range.
        ''' </summary>
        Private columnres_DateFrom As Global.System.Data.DataColumn

        Private columnres_DateTo As Global.System.Data.DataColumn

        ''' <summary>
        ''' supp_ContractPrice and supp_PremiumPrice are two distinct columns, each with its own
        ''' field.
        ''' </summary>
        Private columnsupp_ContractPrice As Global.System.Data.DataColumn

        Private columnsupp_PremiumPrice As Global.System.Data.DataColumn

        ''' <summary>
        ''' Szallito is declared like the other column fields and, like them, is private to the
        ''' table type.
        ''' </summary>
        Private columnSzallito As Global.System.Data.DataColumn

    End Class

End Class
