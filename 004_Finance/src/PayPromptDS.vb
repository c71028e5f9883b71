Option Strict Off
Option Explicit On

Imports System
Imports System.Collections
Imports System.ComponentModel
Imports System.Data




Partial Public Class PayPromptDS
    Inherits DataSet

    <DebuggerStepThrough()> _
    Partial Public Class isvInvoiceReportDataTable
        Inherits DataTable
        Implements IEnumerable


#Region "Events"

        ''' <summary>
        ''' All four events use the same handler type, so one handler method can be attached to any
        ''' of them.
        ''' </summary>
        Public Event isvInvoiceReportRowChanging As isvInvoiceReportRowChangeEventHandler

        ''' <summary>
        ''' A handler attached here is kept apart from the base DataTable RowChanged event; the
        ''' names differ, so neither hides the other. A handler runs only when a RaiseEvent for this
        ''' event executes in this class, not just because the base event fires.
        ''' </summary>
        Public Event isvInvoiceReportRowChanged As isvInvoiceReportRowChangeEventHandler

        ''' <summary>
        ''' Attaching the same handler twice with AddHandler registers it twice, so it runs twice
        ''' per raise. Each RemoveHandler call takes away one registration.
        ''' </summary>
        Public Event isvInvoiceReportRowDeleting As isvInvoiceReportRowChangeEventHandler

        ''' <summary>
        ''' Handlers run in the order they were attached. If one throws, the exception goes back to
        ''' the code that raised the event, and handlers attached after it do not run for that
        ''' raise.
        ''' </summary>
        Public Event isvInvoiceReportRowDeleted As isvInvoiceReportRowChangeEventHandler

#End Region

        ' Methods
        Friend Sub New()
            ' A DataSet's Tables collection finds the table under this name, and XML written from
            ' the DataSet uses it as the element name. Changing it changes every lookup by name
            ' and the XML shape.
            MyBase.New("isvInvoiceReport")
            ' Visual Basic requires the base constructor call to be the first statement. Setup
            ' beyond the table name is therefore done here by InitClass, after MyBase.New has
            ' already fixed the name.
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from table: its name, its case sensitivity, locale and
        ''' namespace where they differ from its DataSet's, and its prefix, minimum capacity and
        ''' display expression. It does not call InitClass and copies no columns or rows, so every
        ''' column field stays Nothing within this constructor. table must be non-null and must
        ''' belong to a DataSet, because table.DataSet is dereferenced on the next lines; a table
        ''' outside any DataSet ends in a NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' The new table takes the source table's name, not the fixed name used by the
            ' parameterless constructor.
            MyBase.New(table.TableName)
            ' CaseSensitive is assigned only when the source table differs from its DataSet. A
            ' DataTable inside a DataSet follows the DataSet's setting until CaseSensitive is set
            ' on the table itself, so skipping the equal case leaves the new table free to follow
            ' whichever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' Example: the DataSet has CaseSensitive False and the source table has True. The
                ' values differ, so this table is set to True and keeps it, even after joining a
                ' DataSet whose setting is False.
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by their names through ToString, so two separate CultureInfo
            ' objects for the same culture count as equal and nothing is copied. Only the Else
            ' branch assigns.
            If (table.Locale.ToString = table.DataSet.Locale.ToString) Then
            Else
                ' Example: the source table's locale is "de-DE" and its DataSet's is "en-US". The
                ' names differ, so "de-DE" is copied. Once set explicitly, this table's locale no
                ' longer follows a later change to its DataSet's Locale.
                Me.Locale = table.Locale
            End If
            ' Same rule as the locale: the namespace is set only when the source table overrides
            ' its DataSet's, so an inherited namespace stays inherited.
            If (table.Namespace = table.DataSet.Namespace) Then
            Else
                ' Example: the DataSet's namespace is "urn:a" and the source table's is "urn:b".
                ' "urn:b" is copied and stays fixed for this table. If both are "urn:a", nothing
                ' is assigned and the table keeps following its DataSet.
                Me.Namespace = table.Namespace
            End If
            ' These three settings are copied unconditionally, whatever the DataSet holds.
            Me.Prefix = table.Prefix
            ' MinimumCapacity is only the starting size for row storage, not a limit, so copying
            ' it changes no row count.
            Me.MinimumCapacity = table.MinimumCapacity
            ' The display expression is copied as text; it is not evaluated here.
            Me.DisplayExpression = table.DisplayExpression
        End Sub


#Region "Summary"
        '''<summary>
        ''' Gets the number of rows in this table.
        '''</summary>
        <Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows marked Deleted but not yet accepted,
                ' because the collection keeps them until AcceptChanges. An empty table gives 0.
                ' Browsable(False) keeps the property out of property grids.
                Return Me.Rows.Count
            End Get
        End Property
#End Region


#Region "Getter Methods"
        ''' <summary>
        ''' Getters hand back the field directly, with no lookup by name and no null check. Friend
        ''' limits them to this assembly.
        ''' </summary>
        Friend ReadOnly Property inv_UniIdColumn() As DataColumn
            Get
                ' Returns Nothing while the field is unassigned, as it is inside the copying
                ' constructor. Passing that Nothing to a DataRow indexer throws
                ' ArgumentNullException; it does not fall back to a lookup by name.
                Return Me.columninv_UniId
            End Get
        End Property

        Friend ReadOnly Property inv_invtype_UniIdColumn() As DataColumn
            Get
                ' The result is the table's own column object, not a copy. Setting Caption,
                ' AllowDBNull or DefaultValue on it changes that column for every row of this
                ' table.
                Return Me.columninv_invtype_UniId
            End Get
        End Property

        Friend ReadOnly Property inv_paymode_UniIdColumn() As DataColumn
            Get
                ' A DataColumn belongs to at most one table. Using this column to index a row of
                ' another table throws ArgumentException, even when that table has a column with
                ' the same name.
                Return Me.columninv_paymode_UniId
            End Get
        End Property

        Friend ReadOnly Property inv_curr_UniIdColumn() As DataColumn
            Get
                ' Removing the column through Columns.Remove does not clear the field. This getter
                ' then still returns the detached column, whose Table is Nothing.
                Return Me.columninv_curr_UniId
            End Get
        End Property
        Friend ReadOnly Property inv_office_UniIdColumn() As DataColumn
            Get
                ' Friend hides this getter outside the assembly, so outside code must use Columns
                ' with the column name. That lookup returns Nothing when no column has the name.
                Return Me.columninv_office_UniId
            End Get
        End Property
        Friend ReadOnly Property inv_center_UniIdColumn() As DataColumn
            Get
                ' ReadOnly gives callers no way to swap the column. Which object comes back is
                ' decided only where columninv_center_UniId is assigned.
                Return Me.columninv_center_UniId
            End Get
        End Property

        Friend ReadOnly Property inv_user_UniIdColumn() As DataColumn
            Get
                ' Reading the field is a plain reference fetch, cheaper than a Columns lookup by
                ' name, so calling it once per row inside a loop adds no lookup cost.
                Return Me.columninv_user_UniId
            End Get
        End Property

        Friend ReadOnly Property inv_client_UniIdColumn() As DataColumn
            Get
                ' A null field comes back from row(column) as DBNull.Value, not Nothing. Test
                ' row.IsNull(column) before converting the value.
                Return Me.columninv_client_UniId
            End Get
        End Property

        Friend ReadOnly Property inv_res_TechIdColumn() As DataColumn
            Get
                ' Holding the column object rather than a number keeps code correct when columns
                ' are inserted, removed or moved with SetOrdinal ahead of it. Ordinal shifts, but
                ' the reference does not.
                Return Me.columninv_res_TechId
            End Get
        End Property

        Friend ReadOnly Property inv_inv_UniId_StornoColumn() As DataColumn
            Get
                ' To read this column on a row marked Deleted, pass DataRowVersion.Original as the
                ' second index. The Original version is still readable after the delete.
                Return Me.columninv_inv_UniId_Storno
            End Get
        End Property

        Friend ReadOnly Property inv_inv_UniId_CorrectionColumn() As DataColumn
            Get
                ' Writing row(column) = value raises the base DataTable ColumnChanging and
                ' ColumnChanged events for this column. Handlers can check the proposed value
                ' there before it is stored.
                Return Me.columninv_inv_UniId_Correction
            End Get
        End Property
        Friend ReadOnly Property inv_country_UniIdColumn() As DataColumn
            Get
                ' The order of these getters has no effect on column order. Ordinal and the order
                ' of elements in written XML follow the order in which columns were added to
                ' Columns.
                Return Me.columninv_country_UniId
            End Get
        End Property

        Friend ReadOnly Property inv_NumberColumn() As DataColumn
            Get
                ' Select, Compute, DataView.RowFilter and Sort take column names in text, not
                ' column objects. Build those strings from the returned column's ColumnName.
                Return Me.columninv_Number
            End Get
        End Property

        Friend ReadOnly Property inv_NameColumn() As DataColumn
            Get
                ' A ColumnName holding spaces or characters such as "-" must be wrapped in square
                ' brackets inside those strings. For example, Sum([a b]) works where Sum(a b)
                ' fails to parse.
                Return Me.columninv_Name
            End Get
        End Property

        Friend ReadOnly Property inv_PostCodeColumn() As DataColumn
            Get
                ' Assigning a value that the column's DataType cannot take throws
                ' ArgumentException naming the column and the expected type. The row keeps its old
                ' value.
                Return Me.columninv_PostCode
            End Get
        End Property

        Friend ReadOnly Property inv_CityColumn() As DataColumn
            Get
                ' When this column is used in a DataRelation, the parent and child columns must
                ' belong to tables of the same DataSet; otherwise adding the relation throws.
                Return Me.columninv_City
            End Get
        End Property

        Friend ReadOnly Property inv_AddressColumn() As DataColumn
            Get
                ' If the column's MaxLength is set, assigning a longer string throws
                ' ArgumentException. The default of -1 sets no limit.
                Return Me.columninv_Address
            End Get
        End Property

        Friend ReadOnly Property inv_MakeOutDateColumn() As DataColumn
            Get
                ' Under Option Strict Off, Dim d As Date = row(column) compiles. For a row whose
                ' field is DBNull it throws InvalidCastException at run time, so test IsNull
                ' first.
                Return Me.columninv_MakeOutDate
            End Get
        End Property

        Friend ReadOnly Property inv_FulFilmentDateColumn() As DataColumn
            Get
                Return Me.columninv_FulFilmentDate
            End Get
        End Property


        Friend ReadOnly Property inv_DeadlineDateColumn() As DataColumn
            Get
                ' If AllowDBNull is False, storing DBNull.Value through this column throws
                ' NoNullAllowedException, and so does adding a row that leaves the field null.
                Return Me.columninv_DeadlineDate
            End Get
        End Property

        Friend ReadOnly Property inv_PaymentDateColumn() As DataColumn
            Get
                Return Me.columninv_PaymentDate
            End Get
        End Property

        Friend ReadOnly Property inv_TripDateFromColumn() As DataColumn
            Get
                ' A row from NewRow starts with the column's DefaultValue in this field, or
                ' DBNull.Value when no default is set.
                Return Me.columninv_TripDateFrom
            End Get
        End Property

        Friend ReadOnly Property inv_TripDateToColumn() As DataColumn
            Get
                Return Me.columninv_TripDateTo
            End Get
        End Property

        Friend ReadOnly Property inv_PriceColumn() As DataColumn
            Get
                ' If the column has an Expression, its value is computed and assigning to it
                ' throws ReadOnlyException. The getter alone does not tell which kind of column
                ' this is.
                Return Me.columninv_Price
            End Get
        End Property

        Friend ReadOnly Property inv_PriceHUFColumn() As DataColumn
            Get
                ' If the column's Unique is True, a second row with an equal value throws
                ' ConstraintException when it is added or changed.
                Return Me.columninv_PriceHUF
            End Get
        End Property
        Friend ReadOnly Property inv_CurrRateFulFillColumn() As DataColumn
            Get
                Return Me.columninv_CurrRateFulFill
            End Get
        End Property
        Friend ReadOnly Property inv_CurrRatePaymentColumn() As DataColumn
            Get
                ' DataType cannot be changed once the table holds data in this column; trying
                ' throws ArgumentException. Set it before the first row is added.
                Return Me.columninv_CurrRatePayment
            End Get
        End Property

        Friend ReadOnly Property inv_CommentHeaderColumn() As DataColumn
            Get
                Return Me.columninv_CommentHeader
            End Get
        End Property

        Friend ReadOnly Property inv_CommentFooterColumn() As DataColumn
            Get
                ' Renaming the returned column through ColumnName changes lookups by name and the
                ' XML element name. This getter keeps working because it does not use the name.
                Return Me.columninv_CommentFooter
            End Get
        End Property

        Friend ReadOnly Property inv_PrintedColumn() As DataColumn
            Get
                Return Me.columninv_Printed
            End Get
        End Property

        Friend ReadOnly Property inv_PrintCountColumn() As DataColumn
            Get
                ' RejectChanges on a row restores the Original value of this field. AcceptChanges
                ' makes the current value the new Original.
                Return Me.columninv_PrintCount
            End Get
        End Property

        Friend ReadOnly Property inv_PackageColumn() As DataColumn
            Get
                Return Me.columninv_Package
            End Get
        End Property

        Friend ReadOnly Property inv_StornoDateColumn() As DataColumn
            Get
                ' ColumnMapping on the returned column decides how its value is written to XML: as
                ' an element, as an attribute, or not at all when Hidden.
                Return Me.columninv_StornoDate
            End Get
        End Property

        Friend ReadOnly Property inv_DeliveredColumn() As DataColumn
            Get
                Return Me.columninv_Delivered
            End Get
        End Property

        Friend ReadOnly Property inv_DeliveredDateColumn() As DataColumn
            Get
                ' DataSet.Merge matches columns by name, not by these objects. A merged-in table
                ' with a renamed column adds or skips data instead of filling this column.
                Return Me.columninv_DeliveredDate
            End Get
        End Property

        Friend ReadOnly Property inv_ContractPriceColumn() As DataColumn
            Get
                Return Me.columninv_ContractPrice
            End Get
        End Property

        Friend ReadOnly Property inv_PositionNumberColumn() As DataColumn
            Get
                ' Grids show Caption as the header, and Caption defaults to ColumnName. Changing
                ' it affects display only, not lookups.
                Return Me.columninv_PositionNumber
            End Get
        End Property

        Friend ReadOnly Property inv_GeneratedColumn() As DataColumn
            Get
                Return Me.columninv_Generated
            End Get
        End Property

        Friend ReadOnly Property inv_ReportFileColumn() As DataColumn
            Get
                ' Comparisons in Select filters follow the table's CaseSensitive setting. The
                ' copying constructor may have pinned that setting, so the same filter can match
                ' differently in copied tables.
                Return Me.columninv_ReportFile
            End Get
        End Property

        Friend ReadOnly Property inv_PremiumColumn() As DataColumn
            Get
                Return Me.columninv_Premium
            End Get
        End Property

        Friend ReadOnly Property inv_lang_UniIdColumn() As DataColumn
            Get
                ' Because the object is shared, a handler that compares e.Column with this
                ' getter's result uses reference identity. A column of the same name from another
                ' table never matches.
                Return Me.columninv_lang_UniId
            End Get
        End Property

        Friend ReadOnly Property inv_client_UniId_AgentColumn() As DataColumn
            Get
                Return Me.columninv_client_UniId_Agent
            End Get
        End Property

        Friend ReadOnly Property inv_VATClosedColumn() As DataColumn
            Get
                ' Reading this column on a detached row that has no Current version yet returns
                ' the proposed or default value. Reading a version the row lacks throws
                ' VersionNotFoundException.
                Return Me.columninv_VATClosed
            End Get
        End Property

        Friend ReadOnly Property inv_VATDateColumn() As DataColumn
            Get
                Return Me.columninv_VATDate
            End Get
        End Property

        Friend ReadOnly Property inv_ReservationNumberColumn() As DataColumn
            Get
                ' Compute with an aggregate over this column skips DBNull fields. For example,
                ' Count over three rows with one null gives 2.
                Return Me.columninv_ReservationNumber
            End Get
        End Property

        Friend ReadOnly Property inv_PremiumInvoiceReceivedColumn() As DataColumn
            Get
                Return Me.columninv_PremiumInvoiceReceived
            End Get
        End Property

        Friend ReadOnly Property inv_ReportColumn() As DataColumn
            Get
                Return Me.columninv_Report
            End Get
        End Property

        Friend ReadOnly Property SzamlaszamColumn() As DataColumn
            Get
                ' The names returned here are used exactly as they stand. A lookup through Columns
                ' by name tries an exact match first and then a case-insensitive one.
                Return Me.columnSzamlaszam
            End Get
        End Property

        Friend ReadOnly Property PartnerColumn() As DataColumn
            Get
                Return Me.columnPartner
            End Get
        End Property

        Friend ReadOnly Property SzamlaKelteColumn() As DataColumn
            Get
                Return Me.columnSzamlaKelte
            End Get
        End Property

        Friend ReadOnly Property TeljesitesDatumaColumn() As DataColumn
            Get
                Return Me.columnTeljesitesDatuma
            End Get
        End Property

        Friend ReadOnly Property paymode_UniIdColumn() As DataColumn
            Get
                ' An index-based DataView sort on this column orders DBNull fields before every
                ' other value when the sort is ascending.
                Return Me.columnpaymode_UniId
            End Get
        End Property

        Friend ReadOnly Property paymode_SysActiveColumn() As DataColumn
            Get
                Return Me.columnpaymode_SysActive
            End Get
        End Property

        Friend ReadOnly Property paymode_NameHunColumn() As DataColumn
            Get
                Return Me.columnpaymode_NameHun
            End Get
        End Property

        Friend ReadOnly Property paymode_NameEngColumn() As DataColumn
            Get
                Return Me.columnpaymode_NameEng
            End Get
        End Property

        Friend ReadOnly Property paymode_NameGerColumn() As DataColumn
            Get
                ' If the returned column is later added to another table after removal from this
                ' one, the field still points to it, and indexing this table's rows with it throws
                ' ArgumentException.
                Return Me.columnpaymode_NameGer
            End Get
        End Property

        Friend ReadOnly Property paymode_NameFrColumn() As DataColumn
            Get
                Return Me.columnpaymode_NameFr
            End Get
        End Property

        Friend ReadOnly Property curr_UniIdColumn() As DataColumn
            Get
                Return Me.columncurr_UniId
            End Get
        End Property

        Friend ReadOnly Property curr_SysActiveColumn() As DataColumn
            Get
                Return Me.columncurr_SysActive
            End Get
        End Property

        Friend ReadOnly Property curr_NameColumn() As DataColumn
            Get
                ' Setting the returned column's ReadOnly property affects later writes only.
                ' Values already stored in the rows stay as they are.
                Return Me.columncurr_Name
            End Get
        End Property

        Friend ReadOnly Property curr_LongNameColumn() As DataColumn
            Get
                Return Me.columncurr_LongName
            End Get
        End Property

        Friend ReadOnly Property curr_CentColumn() As DataColumn
            Get
                Return Me.columncurr_Cent
            End Get
        End Property

        Friend ReadOnly Property res_UniIdColumn() As DataColumn
            Get
                Return Me.columnres_UniId
            End Get
        End Property

        Friend ReadOnly Property res_TechIdColumn() As DataColumn
            Get
                ' Getters for similar-looking names return separate fields. Nothing here keeps
                ' their values in step, so writing one column leaves the other unchanged.
                Return Me.columnres_TechId
            End Get
        End Property

        Friend ReadOnly Property res_SysActiveColumn() As DataColumn
            Get
                Return Me.columnres_SysActive
            End Get
        End Property

        Friend ReadOnly Property res_client_TechId_TourOperatorColumn() As DataColumn
            Get
                Return Me.columnres_client_TechId_TourOperator
            End Get
        End Property

        Friend ReadOnly Property res_client_TechId_SalesColumn() As DataColumn
            Get
                Return Me.columnres_client_TechId_Sales
            End Get
        End Property

        Friend ReadOnly Property res_user_TechIdColumn() As DataColumn
            Get
                ' A value written inside BeginEdit is only proposed until EndEdit. CancelEdit
                ' drops it, and until then reading the default version returns the proposed value.
                Return Me.columnres_user_TechId
            End Get
        End Property

        Friend ReadOnly Property res_office_TechIdColumn() As DataColumn
            Get
                Return Me.columnres_office_TechId
            End Get
        End Property

        Friend ReadOnly Property res_curr_UniIdColumn() As DataColumn
            Get
                Return Me.columnres_curr_UniId
            End Get
        End Property

        Friend ReadOnly Property res_client_TechIdColumn() As DataColumn
            Get
                Return Me.columnres_client_TechId
            End Get
        End Property

        Friend ReadOnly Property res_resstat_UniIdColumn() As DataColumn
            Get
                ' GetChanges copies rows into a new table whose columns are new objects. This
                ' getter's result cannot index rows of that copy.
                Return Me.columnres_resstat_UniId
            End Get
        End Property

        Friend ReadOnly Property res_restype_UniIdColumn() As DataColumn
            Get
                Return Me.columnres_restype_UniId
            End Get
        End Property

        Friend ReadOnly Property res_program_UniIdColumn() As DataColumn
            Get
                Return Me.columnres_program_UniId
            End Get
        End Property

        Friend ReadOnly Property res_catalog_UniIdColumn() As DataColumn
            Get
                Return Me.columnres_catalog_UniId
            End Get
        End Property

        Friend ReadOnly Property res_region_UniIdColumn() As DataColumn
            Get
                Return Me.columnres_region_UniId
            End Get
        End Property
        Friend ReadOnly Property res_transtype_UniIdColumn() As DataColumn
            Get
                Return Me.columnres_transtype_UniId
            End Get
        End Property

        Friend ReadOnly Property res_NumberColumn() As DataColumn
            Get
                ' When row values are read in a loop, caching the getter's result is optional,
                ' because each call returns the same object until the field is reassigned.
                Return Me.columnres_Number
            End Get
        End Property

        Friend ReadOnly Property res_NumberSalesColumn() As DataColumn
            Get
                Return Me.columnres_NumberSales
            End Get
        End Property

        Friend ReadOnly Property res_PositionNumberColumn() As DataColumn
            Get
                Return Me.columnres_PositionNumber
            End Get
        End Property

        Friend ReadOnly Property res_DateFromColumn() As DataColumn
            Get
                Return Me.columnres_DateFrom
            End Get
        End Property

        Friend ReadOnly Property res_DateToColumn() As DataColumn
            Get
                Return Me.columnres_DateTo
            End Get
        End Property

        Friend ReadOnly Property res_BookingDateColumn() As DataColumn
            Get
                Return Me.columnres_BookingDate
            End Get
        End Property

        Friend ReadOnly Property res_ConditionalDateColumn() As DataColumn
            Get
                ' A Nothing assigned through row(column) is stored as DBNull.Value. IsNull then
                ' returns True for that field.
                Return Me.columnres_ConditionalDate
            End Get
        End Property

        Friend ReadOnly Property res_DeadlineDateColumn() As DataColumn
            Get
                Return Me.columnres_DeadlineDate
            End Get
        End Property

        Friend ReadOnly Property res_AdultColumn() As DataColumn
            Get
                Return Me.columnres_Adult
            End Get
        End Property

        Friend ReadOnly Property res_ChildColumn() As DataColumn
            Get
                Return Me.columnres_Child
            End Get
        End Property

        Friend ReadOnly Property res_InfantColumn() As DataColumn
            Get
                Return Me.columnres_Infant
            End Get
        End Property

        Friend ReadOnly Property res_CommentColumn() As DataColumn
            Get
                Return Me.columnres_Comment
            End Get
        End Property

        Friend ReadOnly Property res_PriceColumn() As DataColumn
            Get
                Return Me.columnres_Price
            End Get
        End Property

        Friend ReadOnly Property res_MarginColumn() As DataColumn
            Get
                ' Sorting or filtering on this column with a string expression evaluates values by
                ' the column's DataType, so a text column sorts "10" before "9".
                Return Me.columnres_Margin
            End Get
        End Property

        Friend ReadOnly Property res_BrokerageColumn() As DataColumn
            Get
                Return Me.columnres_Brokerage
            End Get
        End Property

        Friend ReadOnly Property res_DiscountColumn() As DataColumn
            Get
                Return Me.columnres_Discount
            End Get
        End Property

        Friend ReadOnly Property res_ContractPrintedColumn() As DataColumn
            Get
                Return Me.columnres_ContractPrinted
            End Get
        End Property

        Friend ReadOnly Property res_VoucherPrintedColumn() As DataColumn
            Get
                Return Me.columnres_VoucherPrinted
            End Get
        End Property

        Friend ReadOnly Property res_OrderFormPrintedColumn() As DataColumn
            Get
                Return Me.columnres_OrderFormPrinted
            End Get
        End Property

        Friend ReadOnly Property res_TravCondPrintedColumn() As DataColumn
            Get
                Return Me.columnres_TravCondPrinted
            End Get
        End Property

        Friend ReadOnly Property res_TravelTicketPrintedColumn() As DataColumn
            Get
                Return Me.columnres_TravelTicketPrinted
            End Get
        End Property

        Friend ReadOnly Property res_ClientNameColumn() As DataColumn
            Get
                ' Merge and Load can add rows that skip the typed add method below. Those rows
                ' still reach this column through the shared Columns collection.
                Return Me.columnres_ClientName
            End Get
        End Property

        Friend ReadOnly Property res_ClientPostCodeColumn() As DataColumn
            Get
                Return Me.columnres_ClientPostCode
            End Get
        End Property

        Friend ReadOnly Property res_ClientCityColumn() As DataColumn
            Get
                Return Me.columnres_ClientCity
            End Get
        End Property

        Friend ReadOnly Property res_ClientAddressColumn() As DataColumn
            Get
                Return Me.columnres_ClientAddress
            End Get
        End Property

        Friend ReadOnly Property res_ClientCountry_UniIdColumn() As DataColumn
            Get
                Return Me.columnres_ClientCountry_UniId
            End Get
        End Property

        Friend ReadOnly Property res_ClientPhoneColumn() As DataColumn
            Get
                Return Me.columnres_ClientPhone
            End Get
        End Property

        Friend ReadOnly Property res_ClientMobileColumn() As DataColumn
            Get
                Return Me.columnres_ClientMobile
            End Get
        End Property

        Friend ReadOnly Property res_ClientFaxColumn() As DataColumn
            Get
                Return Me.columnres_ClientFax
            End Get
        End Property

        Friend ReadOnly Property res_ClientMailColumn() As DataColumn
            Get
                ' The value read through this column reflects the row's Current version after
                ' AcceptChanges. Before it, edits are visible as Current while Original keeps the
                ' previous value.
                Return Me.columnres_ClientMail
            End Get
        End Property

        Friend ReadOnly Property res_AccomodationColumn() As DataColumn
            Get
                Return Me.columnres_Accomodation
            End Get
        End Property

        Friend ReadOnly Property res_ProgramColumn() As DataColumn
            Get
                Return Me.columnres_Program
            End Get
        End Property

        Friend ReadOnly Property OsszBeColumn() As DataColumn
            Get
                Return Me.columnOsszBe
            End Get
        End Property

        Friend ReadOnly Property OsszKiColumn() As DataColumn
            Get
                Return Me.columnOsszKi
            End Get
        End Property

        Friend ReadOnly Property FizetveColumn() As DataColumn
            Get
                Return Me.columnFizetve
            End Get
        End Property

        Friend ReadOnly Property center_NameColumn() As DataColumn
            Get
                Return Me.columncenter_Name
            End Get
        End Property

        Friend ReadOnly Property office_NameColumn() As DataColumn
            Get
                ' Compute with Sum over this column needs a numeric DataType. Otherwise Compute
                ' throws rather than returning zero.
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
        Friend ReadOnly Property office_PhoneColumn() As DataColumn
            Get
                Return Me.columnoffice_Phone
            End Get
        End Property
        Friend ReadOnly Property office_EMailColumn() As DataColumn
            Get
                Return Me.columnoffice_EMail
            End Get
        End Property
        Friend ReadOnly Property office_FaxColumn() As DataColumn
            Get
                Return Me.columnoffice_Fax
            End Get
        End Property
        Friend ReadOnly Property bankacc_BankNameColumn() As DataColumn
            Get
                ' A field read through this column on a freshly added but unfilled row is
                ' DBNull.Value unless a DefaultValue was set, so formatting code must handle it.
                Return Me.columnbankacc_BankName
            End Get
        End Property

        Friend ReadOnly Property bankacc_AccountNumberColumn() As DataColumn
            Get
                Return Me.columnbankacc_AccountNumber
            End Get
        End Property
        Friend ReadOnly Property inv_CountryColumn() As DataColumn
            Get
                Return Me.columninv_Country
            End Get
        End Property
        Friend ReadOnly Property center_CompanyLogoColumn() As DataColumn
            Get
                ' Like every getter in this region, this one has no Browsable attribute and no
                ' null check. It returns whatever the field holds, Nothing included.
                Return Me.columncenter_CompanyLogo
            End Get
        End Property
#End Region

        ''' <summary>
        ''' Because this is the default property, table(i) in Visual Basic reads row i already typed
        ''' as isvInvoiceReportRow.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As isvInvoiceReportRow
            Get
                ' Valid indexes run from 0 to Count - 1; with 3 rows, Item(3) or Item(-1) throws
                ' IndexOutOfRangeException. Rows marked Deleted but not yet accepted still hold a
                ' position and are returned, though reading their current values throws
                ' DeletedRowInaccessibleException. CType throws InvalidCastException for any row
                ' that is not an isvInvoiceReportRow.
                Return CType(Me.Rows(index), isvInvoiceReportRow)
            End Get
        End Property

        ''' <summary>
        ''' Under Option Strict Off, passing a variable typed as plain DataRow compiles through
        ''' implicit narrowing. It throws InvalidCastException at run time when the object is not an
        ''' isvInvoiceReportRow, before Rows.Add is reached.
        ''' </summary>
        Public Sub AddisvInvoiceReportRow(ByVal row As isvInvoiceReportRow)
            ' The row must come from this table's NewRow and must not be in a table yet. A row
            ' already in this table or in another one makes Rows.Add throw ArgumentException, and
            ' Nothing throws ArgumentNullException. Adding checks the table's constraints and
            ' raises the DataTable RowChanging and RowChanged events with the Add action. The row
            ' then stays in the Added state until AcceptChanges.
            Me.Rows.Add(row)
        End Sub

    End Class

End Class
