' Defines the strongly typed DataTable "istCenter" nested in the UniqueReportDS DataSet, with one
' private DataColumn field per column, a Friend accessor for each field, a typed row indexer and
' two ways to append rows. Callers reach columns through the *Column properties and rows through
' the default Item property, which casts each stored DataRow to istCenterRow. Rows enter either as
' a prepared istCenterRow or through the long AddistCenterRow overload, which fills a fresh row
' from its parameters in field order and then adds it. The parameterless constructor names the
' table and runs InitClass, while the copying constructor only carries over table-level settings
' from another table.
Imports System.ComponentModel

Partial Public Class UniqueReportDS
    Inherits DataSet
    <DebuggerStepThroughAttribute()> _
    Partial Public Class istCenterDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' The long AddistCenterRow overload lists its values in exactly this field order, from
        ''' columncenter_UniId down to columncenter_IndividualCatalogCode, 103 in all. ItemArray
        ''' assigns values by column position, so any column added, removed or reordered here must
        ''' be matched in that array, or values land in the wrong columns or fail to convert.
        ''' </summary>
        Private columncenter_UniId As DataColumn
        ''' <summary>
        ''' First column the caller supplies a value for; it sits at array position 1 because
        ''' position 0 is reserved for center_UniId.
        ''' </summary>
        Private columncenter_TechId As DataColumn
        Private columncenter_SysActive As DataColumn
        Private columncenter_MiteNia_UniId As DataColumn
        Private columncenter_trag_UniId As DataColumn
        Private columncenter_Name As DataColumn
        Private columncenter_ShortName As DataColumn
        ''' <summary>
        ''' Postcode, city and address are separate String parameters in the long overload, so a
        ''' caller can fill any of them independently or pass Nothing for one.
        ''' </summary>
        Private columncenter_PostCode As DataColumn
        Private columncenter_City As DataColumn
        Private columncenter_Address As DataColumn
        Private columncenter_Country As DataColumn
        ''' <summary>
        ''' A second postcode/city/address triple, kept apart from the one above; the long overload
        ''' takes both triples as independent strings, and nothing in this class copies one into the
        ''' other.
        ''' </summary>
        Private columncenter_BillPostCode As DataColumn
        Private columncenter_BillCity As DataColumn
        Private columncenter_BillAddress As DataColumn
        Private columncenter_Telephone As DataColumn
        Private columncenter_Fax As DataColumn
        Private columncenter_Email As DataColumn
        Private columncenter_Web As DataColumn
        Private columncenter_TaxNumber As DataColumn
        Private columncenter_EUTaxNumber As DataColumn
        Private columncenter_Licence As DataColumn
        ''' <summary>
        ''' Passed as Date in the long overload, so a caller of that overload cannot hand in DBNull
        ''' here; storing no date needs a prepared row and the single-row AddistCenterRow.
        ''' </summary>
        Private columncenter_Date As DataColumn
        Private columncenter_InvoiceCopy As DataColumn
        Private columncenter_InvoiceDeadLine As DataColumn
        ''' <summary>
        ''' GeneralProfit, ModifyFee, CancelFee and StornoFee are the four values the long overload
        ''' takes as Decimal, at array positions 24 to 27.
        ''' </summary>
        Private columncenter_GeneralProfit As DataColumn
        Private columncenter_ModifyFee As DataColumn
        Private columncenter_CancelFee As DataColumn
        Private columncenter_StornoFee As DataColumn
        Private columncenter_StornoNone As DataColumn
        Private columncenter_StornoInc As DataColumn
        Private columncenter_StornoAdd As DataColumn
        ''' <summary>
        ''' Another Date parameter in the long overload (position 31), with the same limit on
        ''' passing DBNull as center_Date.
        ''' </summary>
        Private columncenter_StornoDateFrom As DataColumn
        Private columncenter_CurrencyEnabled As DataColumn
        Private columncenter_ReceiptRequired As DataColumn
        Private columncenter_DetailedInvoice As DataColumn
        Private columncenter_ShowPaymentInvoice As DataColumn
        Private columncenter_ShowMite As DataColumn
        Private columncenter_defaultcurrency_UniId As DataColumn
        Private columncenter_bookkeeper_UniId As DataColumn
        Private columncenter_QUALARAFilePath As DataColumn
        Private columncenter_NUraIP As DataColumn
        ''' <summary>
        ''' NALogin and NAPassword arrive as Byte arrays in the long overload, unlike ProxyLogin and
        ''' ProxyPassword further down, which arrive as strings.
        ''' </summary>
        Private columncenter_NALogin As DataColumn
        Private columncenter_NAPassword As DataColumn
        Private columncenter_FinancialClose As DataColumn
        ''' <summary>
        ''' Also a Byte array in the long overload; passing Nothing means no value is supplied, so
        ''' the column keeps whatever the new row already held.
        ''' </summary>
        Private columncenter_CompanyLogo As DataColumn
        Private columncenter_Lock As DataColumn
        ''' <summary>
        ''' VersionMajor, VersionMinor and VersionBuild are Byte parameters, so through the long
        ''' overload each part is limited to 0 to 255.
        ''' </summary>
        Private columncenter_VersionMajor As DataColumn
        Private columncenter_VersionMinor As DataColumn
        Private columncenter_VersionBuild As DataColumn
        Private columncenter_PdfFilesPath As DataColumn
        Private columncenter_BookKeepingMarkDelivered As DataColumn
        Private columncenter_UsePartnerBookingCode As DataColumn
        Private columncenter_InvoiceAdvance As DataColumn
        Private columncenter_InvoicePaymentrequest As DataColumn
        Private columncenter_InvoiceOppress As DataColumn
        Private columncenter_InvoiceNumberYearly As DataColumn
        Private columncenter_CashReceiptNumberYearly As DataColumn
        ''' <summary>
        ''' Third Date parameter of the long overload, at array position 57.
        ''' </summary>
        Private columncenter_FinancialCloseDate As DataColumn
        Private columncenter_InvoiceMargin As DataColumn
        Private columncenter_ClientCodeIsNumber As DataColumn
        Private columncenter_DefaultSupplierCurrency_UniId As DataColumn
        Private columncenter_ReservationDeadline As DataColumn
        Private columncenter_ReservationConditional As DataColumn
        Private columncenter_ReservationMaxLength As DataColumn
        Private columncenter_InvoiceCheckFulFilment As DataColumn
        Private columncenter_GenerateInvoice As DataColumn
        ''' <summary>
        ''' Taken as Byte by the long overload, like PackageDiscount, EventLogMonth and
        ''' tokeninvtype_UniId, so values above 255 cannot pass through that overload.
        ''' </summary>
        Private columncenter_GenerateDays As DataColumn
        Private columncenter_Ticket As DataColumn
        Private columncenter_Voucher As DataColumn
        Private columncenter_InvoiceWithoutInsurance As DataColumn
        Private columncenter_DetailedAdvanceInvoice As DataColumn
        Private columncenter_InvoiceRequired As DataColumn
        Private columncenter_UniqueOrder As DataColumn
        Private columncenter_UniqueOrderForm As DataColumn
        Private columncenter_UniqueVoucher As DataColumn
        Private columncenter_UniqueConfirmation As DataColumn
        Private columncenter_UniqueRequest As DataColumn
        Private columncenter_CashReceiptandInvoice As DataColumn
        Private columncenter_InvoiceandCashReceipt As DataColumn
        Private columncenter_ManualCashRegister As DataColumn
        Private columncenter_CheckonInvoice As DataColumn
        Private columncenter_PackageWithGeneralProfit As DataColumn
        Private columncenter_NonPackageWithGeneralProfit As DataColumn
        Private columncenter_PackageDiscount As DataColumn
        Private columncenter_PaySupplierAfterConfirmed As DataColumn
        Private columncenter_CurrencyRateImport As DataColumn
        Private columncenter_ReservationStornoInvoiceAdvance As DataColumn
        Private columncenter_ReservationStornoInvoice As DataColumn
        Private columncenter_GenerateAdvanceInvoice As DataColumn
        Private columncenter_ModulesCode As DataColumn
        Private columncenter_EventLogMonth As DataColumn
        Private columncenter_tokeninvtype_UniId As DataColumn
        Private columncenter_StornoAddReq As DataColumn
        Private columncenter_DutyNumber As DataColumn
        Private columncenter_Collateral As DataColumn
        ''' <summary>
        ''' ProxyHost, ProxyLogin and ProxyPassword are strings in the long overload, while
        ''' ProxyPort between them is an Integer.
        ''' </summary>
        Private columncenter_ProxyHost As DataColumn
        Private columncenter_ProxyPort As DataColumn
        Private columncenter_ProxyLogin As DataColumn
        Private columncenter_ProxyPassword As DataColumn
        Private columncenter_FlightTicketImport As DataColumn
        Private columncenter_UpdateDir As DataColumn
        Private columncenter_TokenCode As DataColumn
        ''' <summary>
        ''' Last field and last array entry, position 102; a new column added after it must also be
        ''' appended at the end of the ItemArray list.
        ''' </summary>
        Private columncenter_IndividualCatalogCode As DataColumn
        ''' <summary>
        ''' Only handlers of the typed istCenterRowChangeEventHandler delegate can be attached to
        ''' this event and the next one, so a plain DataRowChangeEventHandler does not fit here.
        ''' </summary>
        Public Event istCenterRowChanging As istCenterRowChangeEventHandler
        Public Event istCenterRowChanged As istCenterRowChangeEventHandler
        ''' <summary>
        ''' Fixes the table name to "istCenter" and then runs InitClass; the copying constructor
        ''' below never calls InitClass, so whatever InitClass sets up exists only on tables built
        ''' through this constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istCenter")
            Me.InitClass()
        End Sub
        ''' <summary>
        ''' Needs a table that belongs to a DataSet: table.DataSet is read without a check, so a
        ''' standalone table, or Nothing for table, ends in a NullReferenceException. Only
        ''' table-level settings are carried over; this body copies no columns, rows or constraints.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive is copied only when the source table overrides its DataSet. Example:
            ' the table says False and its DataSet says True, so this table gets False; when both
            ' say True, this table keeps its own default instead.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString text, the culture name. Example: "de-DE" on
            ' the table against "en-US" on its DataSet differs, so the table's locale is copied;
            ' matching names leave this table's locale untouched.
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            ' Same rule for Namespace: it is copied only when the source table's namespace differs
            ' from its DataSet's.
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied whether or not they differ
            ' from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        ''' <summary>
        ''' Hidden from property grids by Browsable(False). The count is read live from Rows, so a
        ''' row marked Deleted is still counted until AcceptChanges removes it, and an empty table
        ''' gives 0.
        ''' </summary>
        <BrowsableAttribute(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' The one column the long AddistCenterRow overload has no parameter for; it gets Nothing
        ''' at array position 0, which leaves the value the freshly created row already held.
        ''' </summary>
        Friend ReadOnly Property center_UniIdColumn() As DataColumn
            Get
                Return Me.columncenter_UniId
            End Get
        End Property
        ''' <summary>
        ''' Each *Column property hands out its private field as it is, without building a column;
        ''' if the field has not been assigned, the property returns Nothing. Being Friend, these
        ''' accessors are reachable only inside this assembly.
        ''' </summary>
        Friend ReadOnly Property center_TechIdColumn() As DataColumn
            Get
                Return Me.columncenter_TechId
            End Get
        End Property
        Friend ReadOnly Property center_SysActiveColumn() As DataColumn
            Get
                Return Me.columncenter_SysActive
            End Get
        End Property
        Friend ReadOnly Property center_MiteNia_UniIdColumn() As DataColumn
            Get
                Return Me.columncenter_MiteNia_UniId
            End Get
        End Property
        Friend ReadOnly Property center_trag_UniIdColumn() As DataColumn
            Get
                Return Me.columncenter_trag_UniId
            End Get
        End Property
        ''' <summary>
        ''' center_Name is array position 5: UniId 0, TechId 1, SysActive 2, MiteNia_UniId 3,
        ''' trag_UniId 4, so a name passed to the long overload lands in this column.
        ''' </summary>
        Friend ReadOnly Property center_NameColumn() As DataColumn
            Get
                Return Me.columncenter_Name
            End Get
        End Property
        Friend ReadOnly Property center_ShortNameColumn() As DataColumn
            Get
                Return Me.columncenter_ShortName
            End Get
        End Property
        Friend ReadOnly Property center_PostCodeColumn() As DataColumn
            Get
                Return Me.columncenter_PostCode
            End Get
        End Property
        Friend ReadOnly Property center_CityColumn() As DataColumn
            Get
                Return Me.columncenter_City
            End Get
        End Property
        Friend ReadOnly Property center_AddressColumn() As DataColumn
            Get
                Return Me.columncenter_Address
            End Get
        End Property
        Friend ReadOnly Property center_CountryColumn() As DataColumn
            Get
                Return Me.columncenter_Country
            End Get
        End Property
        ''' <summary>
        ''' The Bill columns (positions 11 to 13) are filled only from their own parameters; leaving
        ''' them Nothing does not fall back to the PostCode, City and Address values.
        ''' </summary>
        Friend ReadOnly Property center_BillPostCodeColumn() As DataColumn
            Get
                Return Me.columncenter_BillPostCode
            End Get
        End Property
        Friend ReadOnly Property center_BillCityColumn() As DataColumn
            Get
                Return Me.columncenter_BillCity
            End Get
        End Property
        Friend ReadOnly Property center_BillAddressColumn() As DataColumn
            Get
                Return Me.columncenter_BillAddress
            End Get
        End Property
        Friend ReadOnly Property center_TelephoneColumn() As DataColumn
            Get
                Return Me.columncenter_Telephone
            End Get
        End Property
        Friend ReadOnly Property center_FaxColumn() As DataColumn
            Get
                Return Me.columncenter_Fax
            End Get
        End Property
        Friend ReadOnly Property center_EmailColumn() As DataColumn
            Get
                Return Me.columncenter_Email
            End Get
        End Property
        Friend ReadOnly Property center_WebColumn() As DataColumn
            Get
                Return Me.columncenter_Web
            End Get
        End Property
        Friend ReadOnly Property center_TaxNumberColumn() As DataColumn
            Get
                Return Me.columncenter_TaxNumber
            End Get
        End Property
        Friend ReadOnly Property center_EUTaxNumberColumn() As DataColumn
            Get
                Return Me.columncenter_EUTaxNumber
            End Get
        End Property
        Friend ReadOnly Property center_LicenceColumn() As DataColumn
            Get
                Return Me.columncenter_Licence
            End Get
        End Property
        ''' <summary>
        ''' Backed by a Date parameter in the long overload, so that overload always writes a
        ''' concrete date here; only a prepared row can hold DBNull in this column.
        ''' </summary>
        Friend ReadOnly Property center_DateColumn() As DataColumn
            Get
                Return Me.columncenter_Date
            End Get
        End Property
        Friend ReadOnly Property center_InvoiceCopyColumn() As DataColumn
            Get
                Return Me.columncenter_InvoiceCopy
            End Get
        End Property
        Friend ReadOnly Property center_InvoiceDeadLineColumn() As DataColumn
            Get
                Return Me.columncenter_InvoiceDeadLine
            End Get
        End Property
        ''' <summary>
        ''' First of the four Decimal fee-type columns (positions 24 to 27) the long overload fills.
        ''' </summary>
        Friend ReadOnly Property center_GeneralProfitColumn() As DataColumn
            Get
                Return Me.columncenter_GeneralProfit
            End Get
        End Property
        Friend ReadOnly Property center_ModifyFeeColumn() As DataColumn
            Get
                Return Me.columncenter_ModifyFee
            End Get
        End Property
        Friend ReadOnly Property center_CancelFeeColumn() As DataColumn
            Get
                Return Me.columncenter_CancelFee
            End Get
        End Property
        Friend ReadOnly Property center_StornoFeeColumn() As DataColumn
            Get
                Return Me.columncenter_StornoFee
            End Get
        End Property
        Friend ReadOnly Property center_StornoNoneColumn() As DataColumn
            Get
                Return Me.columncenter_StornoNone
            End Get
        End Property
        Friend ReadOnly Property center_StornoIncColumn() As DataColumn
            Get
                Return Me.columncenter_StornoInc
            End Get
        End Property
        Friend ReadOnly Property center_StornoAddColumn() As DataColumn
            Get
                Return Me.columncenter_StornoAdd
            End Get
        End Property
        ''' <summary>
        ''' Array position 31 in the long overload; like the other Date columns it cannot receive
        ''' DBNull through that overload.
        ''' </summary>
        Friend ReadOnly Property center_StornoDateFromColumn() As DataColumn
            Get
                Return Me.columncenter_StornoDateFrom
            End Get
        End Property
        Friend ReadOnly Property center_CurrencyEnabledColumn() As DataColumn
            Get
                Return Me.columncenter_CurrencyEnabled
            End Get
        End Property
        Friend ReadOnly Property center_ReceiptRequiredColumn() As DataColumn
            Get
                Return Me.columncenter_ReceiptRequired
            End Get
        End Property
        Friend ReadOnly Property center_DetailedInvoiceColumn() As DataColumn
            Get
                Return Me.columncenter_DetailedInvoice
            End Get
        End Property
        Friend ReadOnly Property center_ShowPaymentInvoiceColumn() As DataColumn
            Get
                Return Me.columncenter_ShowPaymentInvoice
            End Get
        End Property
        Friend ReadOnly Property center_ShowMiteColumn() As DataColumn
            Get
                Return Me.columncenter_ShowMite
            End Get
        End Property
        Friend ReadOnly Property center_defaultcurrency_UniIdColumn() As DataColumn
            Get
                Return Me.columncenter_defaultcurrency_UniId
            End Get
        End Property
        Friend ReadOnly Property center_bookkeeper_UniIdColumn() As DataColumn
            Get
                Return Me.columncenter_bookkeeper_UniId
            End Get
        End Property
        Friend ReadOnly Property center_QUALARAFilePathColumn() As DataColumn
            Get
                Return Me.columncenter_QUALARAFilePath
            End Get
        End Property
        Friend ReadOnly Property center_NUraIPColumn() As DataColumn
            Get
                Return Me.columncenter_NUraIP
            End Get
        End Property
        ''' <summary>
        ''' Positions 41 and 42 hold the two Byte array parameters; a Nothing array there means no
        ''' value is supplied rather than an empty array.
        ''' </summary>
        Friend ReadOnly Property center_NALoginColumn() As DataColumn
            Get
                Return Me.columncenter_NALogin
            End Get
        End Property
        Friend ReadOnly Property center_NAPasswordColumn() As DataColumn
            Get
                Return Me.columncenter_NAPassword
            End Get
        End Property
        Friend ReadOnly Property center_FinancialCloseColumn() As DataColumn
            Get
                Return Me.columncenter_FinancialClose
            End Get
        End Property
        ''' <summary>
        ''' Position 44; the Byte array is placed into ItemArray as the caller passed it.
        ''' </summary>
        Friend ReadOnly Property center_CompanyLogoColumn() As DataColumn
            Get
                Return Me.columncenter_CompanyLogo
            End Get
        End Property
        Friend ReadOnly Property center_LockColumn() As DataColumn
            Get
                Return Me.columncenter_Lock
            End Get
        End Property
        ''' <summary>
        ''' Major, Minor and Build are positions 46 to 48, each a Byte in the long overload.
        ''' </summary>
        Friend ReadOnly Property center_VersionMajorColumn() As DataColumn
            Get
                Return Me.columncenter_VersionMajor
            End Get
        End Property
        Friend ReadOnly Property center_VersionMinorColumn() As DataColumn
            Get
                Return Me.columncenter_VersionMinor
            End Get
        End Property
        Friend ReadOnly Property center_VersionBuildColumn() As DataColumn
            Get
                Return Me.columncenter_VersionBuild
            End Get
        End Property
        Friend ReadOnly Property center_PdfFilesPathColumn() As DataColumn
            Get
                Return Me.columncenter_PdfFilesPath
            End Get
        End Property
        Friend ReadOnly Property center_BookKeepingMarkDeliveredColumn() As DataColumn
            Get
                Return Me.columncenter_BookKeepingMarkDelivered
            End Get
        End Property
        Friend ReadOnly Property center_UsePartnerBookingCodeColumn() As DataColumn
            Get
                Return Me.columncenter_UsePartnerBookingCode
            End Get
        End Property
        Friend ReadOnly Property center_InvoiceAdvanceColumn() As DataColumn
            Get
                Return Me.columncenter_InvoiceAdvance
            End Get
        End Property
        Friend ReadOnly Property center_InvoicePaymentrequestColumn() As DataColumn
            Get
                Return Me.columncenter_InvoicePaymentrequest
            End Get
        End Property
        Friend ReadOnly Property center_InvoiceOppressColumn() As DataColumn
            Get
                Return Me.columncenter_InvoiceOppress
            End Get
        End Property
        Friend ReadOnly Property center_InvoiceNumberYearlyColumn() As DataColumn
            Get
                Return Me.columncenter_InvoiceNumberYearly
            End Get
        End Property
        Friend ReadOnly Property center_CashReceiptNumberYearlyColumn() As DataColumn
            Get
                Return Me.columncenter_CashReceiptNumberYearly
            End Get
        End Property
        ''' <summary>
        ''' Position 57; written from a Date parameter, so the long overload always sets a concrete
        ''' date here.
        ''' </summary>
        Friend ReadOnly Property center_FinancialCloseDateColumn() As DataColumn
            Get
                Return Me.columncenter_FinancialCloseDate
            End Get
        End Property
        Friend ReadOnly Property center_InvoiceMarginColumn() As DataColumn
            Get
                Return Me.columncenter_InvoiceMargin
            End Get
        End Property
        Friend ReadOnly Property center_ClientCodeIsNumberColumn() As DataColumn
            Get
                Return Me.columncenter_ClientCodeIsNumber
            End Get
        End Property
        Friend ReadOnly Property center_DefaultSupplierCurrency_UniIdColumn() As DataColumn
            Get
                Return Me.columncenter_DefaultSupplierCurrency_UniId
            End Get
        End Property
        Friend ReadOnly Property center_ReservationDeadlineColumn() As DataColumn
            Get
                Return Me.columncenter_ReservationDeadline
            End Get
        End Property
        Friend ReadOnly Property center_ReservationConditionalColumn() As DataColumn
            Get
                Return Me.columncenter_ReservationConditional
            End Get
        End Property
        Friend ReadOnly Property center_ReservationMaxLengthColumn() As DataColumn
            Get
                Return Me.columncenter_ReservationMaxLength
            End Get
        End Property
        Friend ReadOnly Property center_InvoiceCheckFulFilmentColumn() As DataColumn
            Get
                Return Me.columncenter_InvoiceCheckFulFilment
            End Get
        End Property
        Friend ReadOnly Property center_GenerateInvoiceColumn() As DataColumn
            Get
                Return Me.columncenter_GenerateInvoice
            End Get
        End Property
        ''' <summary>
        ''' Position 66, passed as a Byte.
        ''' </summary>
        Friend ReadOnly Property center_GenerateDaysColumn() As DataColumn
            Get
                Return Me.columncenter_GenerateDays
            End Get
        End Property
        Friend ReadOnly Property center_TicketColumn() As DataColumn
            Get
                Return Me.columncenter_Ticket
            End Get
        End Property
        Friend ReadOnly Property center_VoucherColumn() As DataColumn
            Get
                Return Me.columncenter_Voucher
            End Get
        End Property
        Friend ReadOnly Property center_InvoiceWithoutInsuranceColumn() As DataColumn
            Get
                Return Me.columncenter_InvoiceWithoutInsurance
            End Get
        End Property
        Friend ReadOnly Property center_DetailedAdvanceInvoiceColumn() As DataColumn
            Get
                Return Me.columncenter_DetailedAdvanceInvoice
            End Get
        End Property
        Friend ReadOnly Property center_InvoiceRequiredColumn() As DataColumn
            Get
                Return Me.columncenter_InvoiceRequired
            End Get
        End Property
        Friend ReadOnly Property center_UniqueOrderColumn() As DataColumn
            Get
                Return Me.columncenter_UniqueOrder
            End Get
        End Property
        Friend ReadOnly Property center_UniqueOrderFormColumn() As DataColumn
            Get
                Return Me.columncenter_UniqueOrderForm
            End Get
        End Property
        Friend ReadOnly Property center_UniqueVoucherColumn() As DataColumn
            Get
                Return Me.columncenter_UniqueVoucher
            End Get
        End Property
        Friend ReadOnly Property center_UniqueConfirmationColumn() As DataColumn
            Get
                Return Me.columncenter_UniqueConfirmation
            End Get
        End Property
        Friend ReadOnly Property center_UniqueRequestColumn() As DataColumn
            Get
                Return Me.columncenter_UniqueRequest
            End Get
        End Property
        Friend ReadOnly Property center_CashReceiptandInvoiceColumn() As DataColumn
            Get
                Return Me.columncenter_CashReceiptandInvoice
            End Get
        End Property
        Friend ReadOnly Property center_InvoiceandCashReceiptColumn() As DataColumn
            Get
                Return Me.columncenter_InvoiceandCashReceipt
            End Get
        End Property
        Friend ReadOnly Property center_ManualCashRegisterColumn() As DataColumn
            Get
                Return Me.columncenter_ManualCashRegister
            End Get
        End Property
        Friend ReadOnly Property center_CheckonInvoiceColumn() As DataColumn
            Get
                Return Me.columncenter_CheckonInvoice
            End Get
        End Property
        Friend ReadOnly Property center_PackageWithGeneralProfitColumn() As DataColumn
            Get
                Return Me.columncenter_PackageWithGeneralProfit
            End Get
        End Property
        Friend ReadOnly Property center_NonPackageWithGeneralProfitColumn() As DataColumn
            Get
                Return Me.columncenter_NonPackageWithGeneralProfit
            End Get
        End Property
        ''' <summary>
        ''' Position 83, passed as a Byte, so 0 to 255 through the long overload.
        ''' </summary>
        Friend ReadOnly Property center_PackageDiscountColumn() As DataColumn
            Get
                Return Me.columncenter_PackageDiscount
            End Get
        End Property
        Friend ReadOnly Property center_PaySupplierAfterConfirmedColumn() As DataColumn
            Get
                Return Me.columncenter_PaySupplierAfterConfirmed
            End Get
        End Property
        Friend ReadOnly Property center_CurrencyRateImportColumn() As DataColumn
            Get
                Return Me.columncenter_CurrencyRateImport
            End Get
        End Property
        Friend ReadOnly Property center_ReservationStornoInvoiceAdvanceColumn() As DataColumn
            Get
                Return Me.columncenter_ReservationStornoInvoiceAdvance
            End Get
        End Property
        Friend ReadOnly Property center_ReservationStornoInvoiceColumn() As DataColumn
            Get
                Return Me.columncenter_ReservationStornoInvoice
            End Get
        End Property
        Friend ReadOnly Property center_GenerateAdvanceInvoiceColumn() As DataColumn
            Get
                Return Me.columncenter_GenerateAdvanceInvoice
            End Get
        End Property
        ''' <summary>
        ''' Position 89, passed as an Integer.
        ''' </summary>
        Friend ReadOnly Property center_ModulesCodeColumn() As DataColumn
            Get
                Return Me.columncenter_ModulesCode
            End Get
        End Property
        Friend ReadOnly Property center_EventLogMonthColumn() As DataColumn
            Get
                Return Me.columncenter_EventLogMonth
            End Get
        End Property
        Friend ReadOnly Property center_tokeninvtype_UniIdColumn() As DataColumn
            Get
                Return Me.columncenter_tokeninvtype_UniId
            End Get
        End Property
        Friend ReadOnly Property center_StornoAddReqColumn() As DataColumn
            Get
                Return Me.columncenter_StornoAddReq
            End Get
        End Property
        Friend ReadOnly Property center_DutyNumberColumn() As DataColumn
            Get
                Return Me.columncenter_DutyNumber
            End Get
        End Property
        Friend ReadOnly Property center_CollateralColumn() As DataColumn
            Get
                Return Me.columncenter_Collateral
            End Get
        End Property
        Friend ReadOnly Property center_ProxyHostColumn() As DataColumn
            Get
                Return Me.columncenter_ProxyHost
            End Get
        End Property
        ''' <summary>
        ''' Position 96; an Integer in the long overload, while its neighbours at 95, 97 and 98 are
        ''' strings.
        ''' </summary>
        Friend ReadOnly Property center_ProxyPortColumn() As DataColumn
            Get
                Return Me.columncenter_ProxyPort
            End Get
        End Property
        Friend ReadOnly Property center_ProxyLoginColumn() As DataColumn
            Get
                Return Me.columncenter_ProxyLogin
            End Get
        End Property
        Friend ReadOnly Property center_ProxyPasswordColumn() As DataColumn
            Get
                Return Me.columncenter_ProxyPassword
            End Get
        End Property
        Friend ReadOnly Property center_FlightTicketImportColumn() As DataColumn
            Get
                Return Me.columncenter_FlightTicketImport
            End Get
        End Property
        Friend ReadOnly Property center_UpdateDirColumn() As DataColumn
            Get
                Return Me.columncenter_UpdateDir
            End Get
        End Property
        Friend ReadOnly Property center_TokenCodeColumn() As DataColumn
            Get
                Return Me.columncenter_TokenCode
            End Get
        End Property
        ''' <summary>
        ''' Last column, position 102; the long overload's last parameter lands here.
        ''' </summary>
        Friend ReadOnly Property center_IndividualCatalogCodeColumn() As DataColumn
            Get
                Return Me.columncenter_IndividualCatalogCode
            End Get
        End Property
        ''' <summary>
        ''' Indexes Rows directly, so an index below 0 or at Count or above throws
        ''' IndexOutOfRangeException, and a row marked Deleted is still returned. CType throws
        ''' InvalidCastException if the stored row is not an istCenterRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istCenterRow
            Get
                Return CType(Me.Rows(index), istCenterRow)
            End Get
        End Property
        ''' <summary>
        ''' Adds a row the caller prepared, for example one whose columns were set to DBNull one by
        ''' one, which the long overload cannot express. Rows.Add throws ArgumentException if the
        ''' row already belongs to this or another table, and a constraint violation also stops the
        ''' add.
        ''' </summary>
        Public Sub AddistCenterRow(ByVal row As istCenterRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Builds and adds a row in one call: it takes every column except center_UniId as a
        ''' parameter, creates a detached row, assigns all values at once through ItemArray and adds
        ''' the row. Value-type parameters (Integer, Boolean, Date, Decimal, Byte) can never carry
        ''' DBNull, so rows needing nulls there must go through the other overload.
        ''' </summary>
        Public Function AddistCenterRow(ByVal center_TechId As Integer, ByVal center_SysActive As Boolean, ByVal center_MiteNia_UniId As Integer, ByVal center_trag_UniId As Integer, ByVal center_Name As String, ByVal center_ShortName As String, ByVal center_PostCode As String, ByVal center_City As String, ByVal center_Address As String, ByVal center_Country As String, ByVal center_BillPostCode As String, ByVal center_BillCity As String, ByVal center_BillAddress As String, ByVal center_Telephone As String, ByVal center_Fax As String, ByVal center_Email As String, ByVal center_Web As String, ByVal center_TaxNumber As String, ByVal center_EUTaxNumber As String, ByVal center_Licence As String, ByVal center_Date As Date, ByVal center_InvoiceCopy As Integer, ByVal center_InvoiceDeadLine As Integer, ByVal center_GeneralProfit As Decimal, ByVal center_ModifyFee As Decimal, ByVal center_CancelFee As Decimal, ByVal center_StornoFee As Decimal, ByVal center_StornoNone As Boolean, ByVal center_StornoInc As Boolean, ByVal center_StornoAdd As Boolean, ByVal center_StornoDateFrom As Date, ByVal center_CurrencyEnabled As Boolean, ByVal center_ReceiptRequired As Boolean, ByVal center_DetailedInvoice As Boolean, ByVal center_ShowPaymentInvoice As Boolean, ByVal center_ShowMite As Boolean, ByVal center_defaultcurrency_UniId As Integer, ByVal center_bookkeeper_UniId As Integer, ByVal center_QUALARAFilePath As String, ByVal center_NUraIP As String, ByVal center_NALogin() As Byte, ByVal center_NAPassword() As Byte, ByVal center_FinancialClose As Boolean, ByVal center_CompanyLogo() As Byte, ByVal center_Lock As Boolean, ByVal center_VersionMajor As Byte, ByVal center_VersionMinor As Byte, ByVal center_VersionBuild As Byte, ByVal center_PdfFilesPath As String, ByVal center_BookKeepingMarkDelivered As Boolean, ByVal center_UsePartnerBookingCode As Boolean, ByVal center_InvoiceAdvance As Boolean, ByVal center_InvoicePaymentrequest As Boolean, ByVal center_InvoiceOppress As Boolean, ByVal center_InvoiceNumberYearly As Boolean, ByVal center_CashReceiptNumberYearly As Boolean, ByVal center_FinancialCloseDate As Date, ByVal center_InvoiceMargin As Boolean, ByVal center_ClientCodeIsNumber As Boolean, ByVal center_DefaultSupplierCurrency_UniId As Integer, ByVal center_ReservationDeadline As Integer, ByVal center_ReservationConditional As Integer, ByVal center_ReservationMaxLength As Integer, ByVal center_InvoiceCheckFulFilment As Boolean, ByVal center_GenerateInvoice As Boolean, ByVal center_GenerateDays As Byte, ByVal center_Ticket As Boolean, ByVal center_Voucher As Boolean, ByVal center_InvoiceWithoutInsurance As Boolean, ByVal center_DetailedAdvanceInvoice As Boolean, ByVal center_InvoiceRequired As Boolean, ByVal center_UniqueOrder As Boolean, ByVal center_UniqueOrderForm As Boolean, ByVal center_UniqueVoucher As Boolean, ByVal center_UniqueConfirmation As Boolean, ByVal center_UniqueRequest As Boolean, ByVal center_CashReceiptandInvoice As Boolean, ByVal center_InvoiceandCashReceipt As Boolean, ByVal center_ManualCashRegister As Boolean, ByVal center_CheckonInvoice As Boolean, ByVal center_PackageWithGeneralProfit As Boolean, ByVal center_NonPackageWithGeneralProfit As Boolean, ByVal center_PackageDiscount As Byte, ByVal center_PaySupplierAfterConfirmed As Boolean, ByVal center_CurrencyRateImport As Boolean, ByVal center_ReservationStornoInvoiceAdvance As Boolean, ByVal center_ReservationStornoInvoice As Boolean, ByVal center_GenerateAdvanceInvoice As Boolean, ByVal center_ModulesCode As Integer, ByVal center_EventLogMonth As Byte, ByVal center_tokeninvtype_UniId As Byte, ByVal center_StornoAddReq As Boolean, ByVal center_DutyNumber As String, ByVal center_Collateral As String, ByVal center_ProxyHost As String, ByVal center_ProxyPort As Integer, ByVal center_ProxyLogin As String, ByVal center_ProxyPassword As String, ByVal center_FlightTicketImport As Boolean, ByVal center_UpdateDir As String, ByVal center_TokenCode As Boolean, ByVal center_IndividualCatalogCode As String) As istCenterRow
            ' NewRow returns a detached row with the columns' default values; the cast assumes
            ' this table creates istCenterRow instances.
            Dim rowistCenterRow As istCenterRow = CType(Me.NewRow, istCenterRow)
            ' Position 0 is Nothing, meaning no value for center_UniId, so it keeps the new row's
            ' existing value; any String or Byte array parameter passed as Nothing likewise keeps
            ' that column's prior value instead of becoming DBNull. The 103 entries follow the
            ' field order above. A value a column cannot convert makes this assignment throw, and
            ' the row is then never added.
            rowistCenterRow.ItemArray = New Object() {Nothing, center_TechId, center_SysActive, center_MiteNia_UniId, center_trag_UniId, center_Name, center_ShortName, center_PostCode, center_City, center_Address, center_Country, center_BillPostCode, center_BillCity, center_BillAddress, center_Telephone, center_Fax, center_Email, center_Web, center_TaxNumber, center_EUTaxNumber, center_Licence, center_Date, center_InvoiceCopy, center_InvoiceDeadLine, center_GeneralProfit, center_ModifyFee, center_CancelFee, center_StornoFee, center_StornoNone, center_StornoInc, center_StornoAdd, center_StornoDateFrom, center_CurrencyEnabled, center_ReceiptRequired, center_DetailedInvoice, center_ShowPaymentInvoice, center_ShowMite, center_defaultcurrency_UniId, center_bookkeeper_UniId, center_QUALARAFilePath, center_NUraIP, center_NALogin, center_NAPassword, center_FinancialClose, center_CompanyLogo, center_Lock, center_VersionMajor, center_VersionMinor, center_VersionBuild, center_PdfFilesPath, center_BookKeepingMarkDelivered, center_UsePartnerBookingCode, center_InvoiceAdvance, center_InvoicePaymentrequest, center_InvoiceOppress, center_InvoiceNumberYearly, center_CashReceiptNumberYearly, center_FinancialCloseDate, center_InvoiceMargin, center_ClientCodeIsNumber, center_DefaultSupplierCurrency_UniId, center_ReservationDeadline, center_ReservationConditional, center_ReservationMaxLength, center_InvoiceCheckFulFilment, center_GenerateInvoice, center_GenerateDays, center_Ticket, center_Voucher, center_InvoiceWithoutInsurance, center_DetailedAdvanceInvoice, center_InvoiceRequired, center_UniqueOrder, center_UniqueOrderForm, center_UniqueVoucher, center_UniqueConfirmation, center_UniqueRequest, center_CashReceiptandInvoice, center_InvoiceandCashReceipt, center_ManualCashRegister, center_CheckonInvoice, center_PackageWithGeneralProfit, center_NonPackageWithGeneralProfit, center_PackageDiscount, center_PaySupplierAfterConfirmed, center_CurrencyRateImport, center_ReservationStornoInvoiceAdvance, center_ReservationStornoInvoice, center_GenerateAdvanceInvoice, center_ModulesCode, center_EventLogMonth, center_tokeninvtype_UniId, center_StornoAddReq, center_DutyNumber, center_Collateral, center_ProxyHost, center_ProxyPort, center_ProxyLogin, center_ProxyPassword, center_FlightTicketImport, center_UpdateDir, center_TokenCode, center_IndividualCatalogCode}
            ' Attaching the row is the step where constraints are checked; if this throws, the row
            ' stays detached and nothing is returned.
            Me.Rows.Add(rowistCenterRow)
            ' Returns the same row now attached to the table, so the caller can read center_UniId
            ' or set more values on it.
            Return rowistCenterRow
        End Function

    End Class

End Class
