' Extends a typed DataSet with three pieces: null handling for reservation rows, an event argument
' that pairs a reservation row with a DataRowAction, and a supplier table that exposes its columns
' through read-only properties. Each IsXNull function asks the base DataRow.IsNull about one
' column of the owning reservation table, reached through tableisvListForm_Reservation. Each
' matching SetXNull writes System.Convert.DBNull to that same column, so after a setter runs, its
' partner check reports True. The supplier table either names itself and calls InitClass, or
' copies table-level settings from an existing DataTable. Its column properties hand out the
' private DataColumn fields declared at the end of the table class, so they return whatever those
' fields hold when called.
Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits System.Data.DataSet

    Partial Public Class isvListForm_ReservationRow
        Inherits System.Data.DataRow

        ''' <summary>
        ''' Writes DBNull through the row indexer keyed by the DataColumn object rather than by a
        ''' name string, so a change to the column's name does not affect it. The write goes through
        ''' normal DataRow editing, so the row is marked as modified, just as with any other
        ''' assigned value.
        ''' </summary>
        Public Sub Setres_restype_UniIdNull()
            Me(Me.tableisvListForm_Reservation.res_restype_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True both for DBNull stored by the matching setter and for a cell never given a
        ''' value, because a new DataRow starts with the column's DefaultValue, which is DBNull
        ''' unless the column sets another. Check this before casting the cell, since converting
        ''' DBNull to a number or date throws.
        ''' </summary>
        Public Function Isres_program_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.res_program_UniIdColumn)
        End Function

        ''' <summary>
        ''' Once this runs, Isres_program_UniIdNull returns True for the row until a new value is
        ''' assigned or RejectChanges restores the earlier version.
        ''' </summary>
        Public Sub Setres_program_UniIdNull()
            Me(Me.tableisvListForm_Reservation.res_program_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Only DBNull counts as null here; a cell holding any value, including 0, gives False.
        ''' </summary>
        Public Function Isres_catalog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.res_catalog_UniIdColumn)
        End Function

        Public Sub Setres_catalog_UniIdNull()
            Me(Me.tableisvListForm_Reservation.res_catalog_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_transtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.res_transtype_UniIdColumn)
        End Function

        Public Sub Setres_transtype_UniIdNull()
            Me(Me.tableisvListForm_Reservation.res_transtype_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' IsNull reads the row's current version, so on a row already in the Deleted state there
        ''' is no current value to test and the call throws instead of answering.
        ''' </summary>
        Public Function Isres_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.res_NumberColumn)
        End Function

        ''' <summary>
        ''' Throws if the column has AllowDBNull set to False, because the DataColumn refuses DBNull
        ''' on assignment; that rule belongs to the column, not to this method.
        ''' </summary>
        Public Sub Setres_NumberNull()
            Me(Me.tableisvListForm_Reservation.res_NumberColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_NumberSalesNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.res_NumberSalesColumn)
        End Function

        Public Sub Setres_NumberSalesNull()
            Me(Me.tableisvListForm_Reservation.res_NumberSalesColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.res_PositionNumberColumn)
        End Function

        Public Sub Setres_PositionNumberNull()
            Me(Me.tableisvListForm_Reservation.res_PositionNumberColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' For a row whose res_DateFrom cell holds a DateTime this returns False; after
        ''' Setres_DateFromNull it returns True, and the earlier date remains only in the Original
        ''' version until AcceptChanges.
        ''' </summary>
        Public Function Isres_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.res_DateFromColumn)
        End Function

        ''' <summary>
        ''' Clearing the date this way is the only route to an empty date through these helpers,
        ''' since a DateTime variable cannot itself hold DBNull.
        ''' </summary>
        Public Sub Setres_DateFromNull()
            Me(Me.tableisvListForm_Reservation.res_DateFromColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_DateToNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.res_DateToColumn)
        End Function

        Public Sub Setres_DateToNull()
            Me(Me.tableisvListForm_Reservation.res_DateToColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_BookingDateNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.res_BookingDateColumn)
        End Function

        Public Sub Setres_BookingDateNull()
            Me(Me.tableisvListForm_Reservation.res_BookingDateColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_ConditionalDateNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.res_ConditionalDateColumn)
        End Function

        Public Sub Setres_ConditionalDateNull()
            Me(Me.tableisvListForm_Reservation.res_ConditionalDateColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_DeadLineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.res_DeadLineDateColumn)
        End Function

        Public Sub Setres_DeadLineDateNull()
            Me(Me.tableisvListForm_Reservation.res_DeadLineDateColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull and 0 are distinct here: a row with 0 adults in the cell gives False, and only a
        ''' cleared cell gives True.
        ''' </summary>
        Public Function Isres_AdultNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.res_AdultColumn)
        End Function

        ''' <summary>
        ''' Use this rather than assigning 0 when the count is unknown, so that Isres_AdultNull can
        ''' tell an unknown count from a count of zero.
        ''' </summary>
        Public Sub Setres_AdultNull()
            Me(Me.tableisvListForm_Reservation.res_AdultColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same rule as the adult check: a stored 0 is a value, so the result is False for it.
        ''' </summary>
        Public Function Isres_ChildNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.res_ChildColumn)
        End Function

        Public Sub Setres_ChildNull()
            Me(Me.tableisvListForm_Reservation.res_ChildColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same rule as the adult and child checks: only DBNull gives True.
        ''' </summary>
        Public Function Isres_InfantNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.res_InfantColumn)
        End Function

        Public Sub Setres_InfantNull()
            Me(Me.tableisvListForm_Reservation.res_InfantColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A price of 0 is a value and gives False; only a cleared cell gives True, so callers that
        ''' total prices must skip or substitute cleared cells themselves.
        ''' </summary>
        Public Function Isres_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.res_PriceColumn)
        End Function

        ''' <summary>
        ''' Writing DBNull here does not touch the margin, brokerage or discount cells; each column
        ''' is cleared only through its own setter.
        ''' </summary>
        Public Sub Setres_PriceNull()
            Me(Me.tableisvListForm_Reservation.res_PriceColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_MarginNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.res_MarginColumn)
        End Function

        Public Sub Setres_MarginNull()
            Me(Me.tableisvListForm_Reservation.res_MarginColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_BrokerageNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.res_BrokerageColumn)
        End Function

        Public Sub Setres_BrokerageNull()
            Me(Me.tableisvListForm_Reservation.res_BrokerageColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Works on the current version only, so a discount cleared and not yet accepted already
        ''' reports True here.
        ''' </summary>
        Public Function Isres_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.res_DiscountColumn)
        End Function

        Public Sub Setres_DiscountNull()
            Me(Me.tableisvListForm_Reservation.res_DiscountColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_SubNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.res_SubNumberColumn)
        End Function

        Public Sub Setres_SubNumberNull()
            Me(Me.tableisvListForm_Reservation.res_SubNumberColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the res_admin_TechId column of the reservation table, not any supplier table
        ''' column, even though both tables carry TechId columns.
        ''' </summary>
        Public Function Isres_admin_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.res_admin_TechIdColumn)
        End Function

        Public Sub Setres_admin_TechIdNull()
            Me(Me.tableisvListForm_Reservation.res_admin_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_orgstatus_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.res_orgstatus_UniIdColumn)
        End Function

        Public Sub Setres_orgstatus_UniIdNull()
            Me(Me.tableisvListForm_Reservation.res_orgstatus_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Like every check in this class, this one goes through tableisvListForm_Reservation, so
        ''' it needs the row to belong to that table.
        ''' </summary>
        Public Function Isres_SeveralNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.res_SeveralColumn)
        End Function

        Public Sub Setres_SeveralNull()
            Me(Me.tableisvListForm_Reservation.res_SeveralColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_AccomodationNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.res_AccomodationColumn)
        End Function

        Public Sub Setres_AccomodationNull()
            Me(Me.tableisvListForm_Reservation.res_AccomodationColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Text columns follow the same rule as numeric ones: a blank text value is still a value,
        ''' so only DBNull gives True.
        ''' </summary>
        Public Function Isclient_Name_TourOperatorNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.client_Name_TourOperatorColumn)
        End Function

        Public Sub Setclient_Name_TourOperatorNull()
            Me(Me.tableisvListForm_Reservation.client_Name_TourOperatorColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_Name_SalesNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.client_Name_SalesColumn)
        End Function

        Public Sub Setclient_Name_SalesNull()
            Me(Me.tableisvListForm_Reservation.client_Name_SalesColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The currency name sits in its own column of this row; clearing it leaves any currency
        ''' identifier column on the row as it was.
        ''' </summary>
        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.curr_NameColumn)
        End Function

        Public Sub Setcurr_NameNull()
            Me(Me.tableisvListForm_Reservation.curr_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresstat_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.resstat_NameColumn)
        End Function

        Public Sub Setresstat_NameNull()
            Me(Me.tableisvListForm_Reservation.resstat_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Isrestype_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.restype_NameColumn)
        End Function

        Public Sub Setrestype_NameNull()
            Me(Me.tableisvListForm_Reservation.restype_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Isprog_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.prog_NameColumn)
        End Function

        Public Sub Setprog_NameNull()
            Me(Me.tableisvListForm_Reservation.prog_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscatalog_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.catalog_NameColumn)
        End Function

        Public Sub Setcatalog_NameNull()
            Me(Me.tableisvListForm_Reservation.catalog_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Isrespass_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.respass_NameColumn)
        End Function

        Public Sub Setrespass_NameNull()
            Me(Me.tableisvListForm_Reservation.respass_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Isorgstat_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.orgstat_NameColumn)
        End Function

        Public Sub Setorgstat_NameNull()
            Me(Me.tableisvListForm_Reservation.orgstat_NameColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The last check in the row class; every Is/Set pair above has the same shape, one column
        ''' per pair.
        ''' </summary>
        Public Function Isuser_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Reservation.user_NameColumn)
        End Function

        ''' <summary>
        ''' Clearing several columns one after another changes the row once per call; wrapping the
        ''' calls in BeginEdit and EndEdit groups them into one edit.
        ''' </summary>
        Public Sub Setuser_NameNull()
            Me(Me.tableisvListForm_Reservation.user_NameColumn) = System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Carries the reservation row and the DataRowAction for a row event. Both are set once in the
    ''' constructor and exposed only through read-only properties, so a handler cannot swap them.
    ''' DebuggerStepThrough makes the debugger step over its members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class isvListForm_ReservationRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Holds the reference passed in, not a copy, so reading Row later shows the row's current
        ''' values.
        ''' </summary>
        Private eventRow As isvListForm_ReservationRow

        Private eventAction As DataRowAction

        ''' <summary>
        ''' Stores both arguments as given without checking them, so a row of Nothing is kept as
        ''' Nothing and returned by Row.
        ''' </summary>
        Public Sub New(ByVal row As isvListForm_ReservationRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As isvListForm_ReservationRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Reports what happened to the row, for example DataRowAction.Add for a newly added row or
        ''' DataRowAction.Delete for a removed one.
        ''' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class isvSupplierDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' The three events share one handler delegate type, so a single handler method can be
        ''' attached to any of them.
        ''' </summary>
        Public Event isvSupplierRowChanged As isvSupplierRowChangeEventHandler

        Public Event isvSupplierRowChanging As isvSupplierRowChangeEventHandler

        Public Event isvSupplierRowDeleted As isvSupplierRowChangeEventHandler

        ''' <summary>
        ''' Sets the table name to "isvSupplier" through the base constructor before InitClass is
        ''' called, so the name is already in place when InitClass runs.
        ''' </summary>
        Friend Sub New()
            MyBase.New("isvSupplier")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Takes only the name and table-level settings from an existing table. InitClass is not
        ''' called here, and no columns or rows are copied. The source table must belong to a
        ''' DataSet, since each comparison below reads table.DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            ' Copies CaseSensitive only when it differs from the DataSet's, so a table that
            ' matches its DataSet keeps following whatever DataSet it ends up in.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Compares locales by their culture names via ToString, for example "en-US" against
            ' "de-DE"; only when they differ is the source locale copied.
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            ' The namespace follows the same rule as case sensitivity and locale: it is copied
            ' only when it differs from the DataSet's.
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied without comparing against
            ' the DataSet, so they always match the source table.
            Me.Prefix = table.Prefix

            ' MinimumCapacity only presizes row storage; for example, copying 50 lets the table
            ' take 50 rows before it has to grow.
            Me.MinimumCapacity = table.MinimumCapacity

            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Browsable(False) hides this from design-time property grids. The value equals
        ''' Rows.Count, so rows marked deleted but not yet accepted are still counted.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' These column properties are Friend, so only code in the same assembly can reach the
        ''' DataColumn objects. Each returns its field as stored, giving Nothing if read before the
        ''' field is assigned.
        ''' </summary>
        Friend ReadOnly Property SzallitoColumn() As DataColumn
            Get
                Return Me.columnSzallito
            End Get
        End Property

        Friend ReadOnly Property ValutaColumn() As DataColumn
            Get
                Return Me.columnValuta
            End Get
        End Property

        Friend ReadOnly Property IrodaColumn() As DataColumn
            Get
                Return Me.columnIroda
            End Get
        End Property

        ''' <summary>
        ''' The office_ group of properties begins here; each returns a DataColumn object, not a
        ''' cell value, so reading data still needs a row.
        ''' </summary>
        Friend ReadOnly Property office_UniIdColumn() As DataColumn
            Get
                Return Me.columnoffice_UniId
            End Get
        End Property

        Friend ReadOnly Property office_TechIdColumn() As DataColumn
            Get
                Return Me.columnoffice_TechId
            End Get
        End Property

        Friend ReadOnly Property office_SysActiveColumn() As DataColumn
            Get
                Return Me.columnoffice_SysActive
            End Get
        End Property

        Friend ReadOnly Property office_center_TechIdColumn() As DataColumn
            Get
                Return Me.columnoffice_center_TechId
            End Get
        End Property

        Friend ReadOnly Property office_NameColumn() As DataColumn
            Get
                Return Me.columnoffice_Name
            End Get
        End Property

        Friend ReadOnly Property office_PostCodeColumn() As DataColumn
            Get
                Return Me.columnoffice_PostCode
            End Get
        End Property

        Friend ReadOnly Property office_CityColumn() As DataColumn
            Get
                Return Me.columnoffice_City
            End Get
        End Property

        Friend ReadOnly Property office_AddressColumn() As DataColumn
            Get
                Return Me.columnoffice_Address
            End Get
        End Property

        Friend ReadOnly Property office_TelephoneColumn() As DataColumn
            Get
                Return Me.columnoffice_Telephone
            End Get
        End Property

        Friend ReadOnly Property office_FaxColumn() As DataColumn
            Get
                Return Me.columnoffice_Fax
            End Get
        End Property

        Friend ReadOnly Property office_EmailColumn() As DataColumn
            Get
                Return Me.columnoffice_Email
            End Get
        End Property

        Friend ReadOnly Property office_ContactColumn() As DataColumn
            Get
                Return Me.columnoffice_Contact
            End Get
        End Property

        Friend ReadOnly Property office_NUCodeColumn() As DataColumn
            Get
                Return Me.columnoffice_NUCode
            End Get
        End Property

        Friend ReadOnly Property office_IATAColumn() As DataColumn
            Get
                Return Me.columnoffice_IATA
            End Get
        End Property

        Friend ReadOnly Property office_ActiveColumn() As DataColumn
            Get
                Return Me.columnoffice_Active
            End Get
        End Property

        Friend ReadOnly Property office_QUALARA_UniIdColumn() As DataColumn
            Get
                Return Me.columnoffice_QUALARA_UniId
            End Get
        End Property

        Friend ReadOnly Property office_trag_UniIdColumn() As DataColumn
            Get
                Return Me.columnoffice_trag_UniId
            End Get
        End Property

        Friend ReadOnly Property office_PCCColumn() As DataColumn
            Get
                Return Me.columnoffice_PCC
            End Get
        End Property

        Friend ReadOnly Property office_FilterFlightTicketsColumn() As DataColumn
            Get
                Return Me.columnoffice_FilterFlightTickets
            End Get
        End Property

        Friend ReadOnly Property office_DefaultDiscountPercentColumn() As DataColumn
            Get
                Return Me.columnoffice_DefaultDiscountPercent
            End Get
        End Property

        Friend ReadOnly Property office_DiscountModifiableColumn() As DataColumn
            Get
                Return Me.columnoffice_DiscountModifiable
            End Get
        End Property

        Friend ReadOnly Property office_SmtpHostColumn() As DataColumn
            Get
                Return Me.columnoffice_SmtpHost
            End Get
        End Property

        Friend ReadOnly Property office_SmtpPortColumn() As DataColumn
            Get
                Return Me.columnoffice_SmtpPort
            End Get
        End Property

        Friend ReadOnly Property office_SmtpLoginColumn() As DataColumn
            Get
                Return Me.columnoffice_SmtpLogin
            End Get
        End Property

        Friend ReadOnly Property office_SmtpPasswordColumn() As DataColumn
            Get
                Return Me.columnoffice_SmtpPassword
            End Get
        End Property

        Friend ReadOnly Property office_SmtpSubjectColumn() As DataColumn
            Get
                Return Me.columnoffice_SmtpSubject
            End Get
        End Property

        Friend ReadOnly Property office_SmtpToColumn() As DataColumn
            Get
                Return Me.columnoffice_SmtpTo
            End Get
        End Property

        ''' <summary>
        ''' The supp_ group of properties begins here and runs to supp_PriceColumn, following the
        ''' same pattern as the office_ group.
        ''' </summary>
        Friend ReadOnly Property supp_UniIdColumn() As DataColumn
            Get
                Return Me.columnsupp_UniId
            End Get
        End Property

        Friend ReadOnly Property supp_supptype_UniIdColumn() As DataColumn
            Get
                Return Me.columnsupp_supptype_UniId
            End Get
        End Property

        Friend ReadOnly Property supp_paymode_UniIdColumn() As DataColumn
            Get
                Return Me.columnsupp_paymode_UniId
            End Get
        End Property

        Friend ReadOnly Property supp_curr_UniIdColumn() As DataColumn
            Get
                Return Me.columnsupp_curr_UniId
            End Get
        End Property

        Friend ReadOnly Property supp_office_UniIdColumn() As DataColumn
            Get
                Return Me.columnsupp_office_UniId
            End Get
        End Property

        Friend ReadOnly Property supp_user_UniIdColumn() As DataColumn
            Get
                Return Me.columnsupp_user_UniId
            End Get
        End Property

        Friend ReadOnly Property supp_client_UniIdColumn() As DataColumn
            Get
                Return Me.columnsupp_client_UniId
            End Get
        End Property

        Friend ReadOnly Property supp_res_TechIdColumn() As DataColumn
            Get
                Return Me.columnsupp_res_TechId
            End Get
        End Property

        ''' <summary>
        ''' Returns the column object for supp_supp_UniId_Storno; like the others, it reports
        ''' nothing about whether any row's cell is empty.
        ''' </summary>
        Friend ReadOnly Property supp_supp_UniId_StornoColumn() As DataColumn
            Get
                Return Me.columnsupp_supp_UniId_Storno
            End Get
        End Property

        Friend ReadOnly Property supp_NumberColumn() As DataColumn
            Get
                Return Me.columnsupp_Number
            End Get
        End Property

        Friend ReadOnly Property supp_OriginalNumberColumn() As DataColumn
            Get
                Return Me.columnsupp_OriginalNumber
            End Get
        End Property

        Friend ReadOnly Property supp_NameColumn() As DataColumn
            Get
                Return Me.columnsupp_Name
            End Get
        End Property

        Friend ReadOnly Property supp_PostCodeColumn() As DataColumn
            Get
                Return Me.columnsupp_PostCode
            End Get
        End Property

        Friend ReadOnly Property supp_CityColumn() As DataColumn
            Get
                Return Me.columnsupp_City
            End Get
        End Property

        Friend ReadOnly Property supp_AddressColumn() As DataColumn
            Get
                Return Me.columnsupp_Address
            End Get
        End Property

        Friend ReadOnly Property supp_country_UniIdColumn() As DataColumn
            Get
                Return Me.columnsupp_country_UniId
            End Get
        End Property

        ''' <summary>
        ''' The date column properties return the columns, not dates; empty cells in them are found
        ''' through IsNull on a row.
        ''' </summary>
        Friend ReadOnly Property supp_MakeOutDateColumn() As DataColumn
            Get
                Return Me.columnsupp_MakeOutDate
            End Get
        End Property

        Friend ReadOnly Property supp_OriginalMakeOutDateColumn() As DataColumn
            Get
                Return Me.columnsupp_OriginalMakeOutDate
            End Get
        End Property

        Friend ReadOnly Property supp_FulFilmentDateColumn() As DataColumn
            Get
                Return Me.columnsupp_FulFilmentDate
            End Get
        End Property

        Friend ReadOnly Property supp_DeadlineDateColumn() As DataColumn
            Get
                Return Me.columnsupp_DeadlineDate
            End Get
        End Property

        Friend ReadOnly Property supp_PaymentDateColumn() As DataColumn
            Get
                Return Me.columnsupp_PaymentDate
            End Get
        End Property

        Friend ReadOnly Property supp_TripDateFromColumn() As DataColumn
            Get
                Return Me.columnsupp_TripDateFrom
            End Get
        End Property

        Friend ReadOnly Property supp_TripDateToColumn() As DataColumn
            Get
                Return Me.columnsupp_TripDateTo
            End Get
        End Property

        ''' <summary>
        ''' The last column property; it pairs with the columnsupp_Price field declared at the end
        ''' of the class.
        ''' </summary>
        Friend ReadOnly Property supp_PriceColumn() As DataColumn
            Get
                Return Me.columnsupp_Price
            End Get
        End Property


        ''' <summary>
        ''' One private field per column, each read only by its matching property above. Fields and
        ''' properties pair one to one, so adding a column means adding both.
        ''' </summary>
        Private columnSzallito As DataColumn

        Private columnValuta As DataColumn

        Private columnIroda As DataColumn

        Private columnoffice_UniId As DataColumn

        Private columnoffice_TechId As DataColumn

        Private columnoffice_SysActive As DataColumn

        Private columnoffice_center_TechId As DataColumn

        Private columnoffice_Name As DataColumn

        Private columnoffice_PostCode As DataColumn

        Private columnoffice_City As DataColumn

        Private columnoffice_Address As DataColumn

        Private columnoffice_Telephone As DataColumn

        Private columnoffice_Fax As DataColumn

        Private columnoffice_Email As DataColumn

        Private columnoffice_Contact As DataColumn

        Private columnoffice_NUCode As DataColumn

        Private columnoffice_IATA As DataColumn

        Private columnoffice_Active As DataColumn

        Private columnoffice_QUALARA_UniId As DataColumn

        Private columnoffice_trag_UniId As DataColumn

        Private columnoffice_PCC As DataColumn

        Private columnoffice_FilterFlightTickets As DataColumn

        Private columnoffice_DefaultDiscountPercent As DataColumn

        Private columnoffice_DiscountModifiable As DataColumn

        Private columnoffice_SmtpHost As DataColumn

        Private columnoffice_SmtpPort As DataColumn

        Private columnoffice_SmtpLogin As DataColumn

        Private columnoffice_SmtpPassword As DataColumn

        Private columnoffice_SmtpSubject As DataColumn

        Private columnoffice_SmtpTo As DataColumn

        ''' <summary>
        ''' Fields for the supp_ group begin here, in the same order as their properties.
        ''' </summary>
        Private columnsupp_UniId As DataColumn

        Private columnsupp_supptype_UniId As DataColumn

        Private columnsupp_paymode_UniId As DataColumn

        Private columnsupp_curr_UniId As DataColumn

        Private columnsupp_office_UniId As DataColumn

        Private columnsupp_user_UniId As DataColumn

        Private columnsupp_client_UniId As DataColumn

        Private columnsupp_res_TechId As DataColumn

        Private columnsupp_supp_UniId_Storno As DataColumn

        Private columnsupp_Number As DataColumn

        Private columnsupp_OriginalNumber As DataColumn

        Private columnsupp_Name As DataColumn

        Private columnsupp_PostCode As DataColumn

        Private columnsupp_City As DataColumn

        Private columnsupp_Address As DataColumn

        Private columnsupp_country_UniId As DataColumn

        Private columnsupp_MakeOutDate As DataColumn

        Private columnsupp_OriginalMakeOutDate As DataColumn

        Private columnsupp_FulFilmentDate As DataColumn

        Private columnsupp_DeadlineDate As DataColumn

        Private columnsupp_PaymentDate As DataColumn

        Private columnsupp_TripDateFrom As DataColumn

        Private columnsupp_TripDateTo As DataColumn

        ''' <summary>
        ''' The last column field; the supplier table class ends right after it.
        ''' </summary>
        Private columnsupp_Price As DataColumn

    End Class

End Class
