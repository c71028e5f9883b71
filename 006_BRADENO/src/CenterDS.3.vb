' Builds the complete column schema of istCenterDataTable, the table nested in the CenterDS typed
' DataSet, entirely in code. All the work happens in InitClass, in three phases. First it creates
' every DataColumn and appends it in a fixed order. Then it makes center_UniId an
' auto-incrementing, read-only primary key. Finally it assigns DefaultValue to most columns, so
' rows made with NewRow start filled in. The phases must run in this order, because the constraint
' and the defaults use column fields that exist only after the first phase. Option Strict Off
' permits implicit narrowing and late binding in this file, although every default below is
' converted explicitly with CType.
Option Strict Off
Option Explicit On

Partial Public Class CenterDS
    Inherits System.Data.DataSet

    Partial Public Class istCenterDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Must run once per table instance, before any row exists. A second call would reach
        ''' Columns.Add with names already in the collection and throw DuplicateNameException. The
        ''' call order fixes each column's ordinal: center_UniId is index 0, center_TechId is 1,
        ''' center_SysActive is 2, and so on. ItemArray, LoadDataRow with an object array and any
        ''' reader that indexes columns by position all depend on this order, so a new column is
        ''' safest appended after the last one.
        ''' </summary>
        Private Sub InitClass()
            ' Each constructor call passes four things: the column name, its .NET type, Nothing as
            ' the expression (so the value is stored, not computed) and MappingType.Element. With
            ' Element, WriteXml writes the value as a child element of the row element, and
            ' ReadXml looks for it there. This first column becomes the table key further down. It
            ' gets no DefaultValue, because AutoIncrement supplies its values.
            Me.columncenter_UniId = New System.Data.DataColumn("center_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_UniId)
            ' center_TechId is a second integer id with no uniqueness rule. Its DefaultValue of 0
            ' is set below, so two rows that are never given a value both hold 0 and the table
            ' accepts both. A repeated center_UniId, by contrast, raises ConstraintException.
            Me.columncenter_TechId = New System.Data.DataColumn("center_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_TechId)
            ' A row made with NewRow starts with center_SysActive True. Five Boolean columns
            ' default to True: this one, center_FlightTicketInvoicing, center_CheckSupplierNumber,
            ' center_PaypromptTextOnReservation and center_VATDetailVisible. Every other Boolean
            ' column that is given a default starts False, so code that expects a fresh row to be
            ' all False will be wrong for these five.
            Me.columncenter_SysActive = New System.Data.DataColumn("center_SysActive", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_SysActive)
            ' center_MiteNia_UniId is an integer reference that starts at 0. This method declares
            ' no DataRelation or ForeignKeyConstraint, so the table accepts 0 or any other Int32
            ' here whether or not a matching row exists elsewhere in the DataSet.
            Me.columncenter_MiteNia_UniId = New System.Data.DataColumn("center_MiteNia_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_MiteNia_UniId)
            ' This id has no default, unlike center_MiteNia_UniId above, which starts at 0. A
            ' new row holds DBNull, and a direct CType to Integer on it throws
            ' InvalidCastException.
            Me.columncenter_trag_UniId = New System.Data.DataColumn("center_trag_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_trag_UniId)
            ' The text columns from here through center_Licence all get an empty-string default
            ' below, so string reads on a fresh row do not meet DBNull. MaxLength stays at its
            ' default of -1, so the DataTable itself puts no limit on text length.
            Me.columncenter_Name = New System.Data.DataColumn("center_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_Name)
            Me.columncenter_ShortName = New System.Data.DataColumn("center_ShortName", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_ShortName)
            ' The postal address is split into four independent text columns: post code, city,
            ' address and country. No expression column joins them. Keeping the post code as
            ' String preserves leading zeros: "0123" stays "0123", where an Integer column would
            ' turn it into 123.
            Me.columncenter_PostCode = New System.Data.DataColumn("center_PostCode", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_PostCode)
            Me.columncenter_City = New System.Data.DataColumn("center_City", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_City)
            Me.columncenter_Address = New System.Data.DataColumn("center_Address", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_Address)
            Me.columncenter_Country = New System.Data.DataColumn("center_Country", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_Country)
            ' The billing address has its own three columns (post code, city, address) beside the
            ' main address. No country column belongs to this set. Nothing in the table copies
            ' values or falls back from one set to the other, so both sets start empty on a new
            ' row and change independently.
            Me.columncenter_BillPostCode = New System.Data.DataColumn("center_BillPostCode", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_BillPostCode)
            Me.columncenter_BillCity = New System.Data.DataColumn("center_BillCity", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_BillCity)
            Me.columncenter_BillAddress = New System.Data.DataColumn("center_BillAddress", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_BillAddress)
            ' Telephone, fax, email and web are plain text with empty defaults. The DataColumn
            ' applies no format check, so any string is accepted, including one that is not a
            ' valid number or address.
            Me.columncenter_Telephone = New System.Data.DataColumn("center_Telephone", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_Telephone)
            Me.columncenter_Fax = New System.Data.DataColumn("center_Fax", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_Fax)
            Me.columncenter_Email = New System.Data.DataColumn("center_Email", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_Email)
            Me.columncenter_Web = New System.Data.DataColumn("center_Web", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_Web)
            ' Both tax-number columns are text, so separators and prefixes stay exactly as
            ' entered. The table has no rule that either must be filled or that the two must
            ' differ.
            Me.columncenter_TaxNumber = New System.Data.DataColumn("center_TaxNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_TaxNumber)
            Me.columncenter_EUTaxNumber = New System.Data.DataColumn("center_EUTaxNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_EUTaxNumber)
            Me.columncenter_Licence = New System.Data.DataColumn("center_Licence", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_Licence)
            ' center_Date has no DefaultValue, so a new row holds DBNull here. A plain CDate or
            ' CType on that value throws InvalidCastException, so readers must check IsNull first.
            ' DateTimeMode stays at UnspecifiedLocal, so WriteXml writes these values with the
            ' local time-zone offset.
            Me.columncenter_Date = New System.Data.DataColumn("center_Date", GetType(Date), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_Date)
            ' center_InvoiceCopy and center_InvoiceDeadLine are the only columns whose default is
            ' 1. center_InsuranceInvoiceCopy, added further down, starts at 0, so on a fresh row
            ' the two copy counts differ: 1 versus 0.
            Me.columncenter_InvoiceCopy = New System.Data.DataColumn("center_InvoiceCopy", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_InvoiceCopy)
            Me.columncenter_InvoiceDeadLine = New System.Data.DataColumn("center_InvoiceDeadLine", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_InvoiceDeadLine)
            ' The four Decimal columns (general profit and the modify, cancel and storno fees)
            ' default to 0. Decimal keeps base-10 amounts exact: 0.10 + 0.20 gives 0.30, where
            ' Double would give 0.30000000000000004. The DataTable sets no precision or scale, so
            ' a value such as 12.3456 is kept as entered.
            Me.columncenter_GeneralProfit = New System.Data.DataColumn("center_GeneralProfit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_GeneralProfit)
            Me.columncenter_ModifyFee = New System.Data.DataColumn("center_ModifyFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_ModifyFee)
            Me.columncenter_CancelFee = New System.Data.DataColumn("center_CancelFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_CancelFee)
            Me.columncenter_StornoFee = New System.Data.DataColumn("center_StornoFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_StornoFee)
            ' The three storno Boolean columns all start False. No expression or constraint links
            ' them, so the table accepts all three True at once, or none, or any mix.
            Me.columncenter_StornoNone = New System.Data.DataColumn("center_StornoNone", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_StornoNone)
            Me.columncenter_StornoInc = New System.Data.DataColumn("center_StornoInc", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_StornoInc)
            Me.columncenter_StornoAdd = New System.Data.DataColumn("center_StornoAdd", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_StornoAdd)
            ' center_StornoDateFrom has no default, so "no date" (DBNull) and an actual date are
            ' distinct states on a row. The storno Boolean columns just above always start False
            ' instead.
            Me.columncenter_StornoDateFrom = New System.Data.DataColumn("center_StornoDateFrom", GetType(Date), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_StornoDateFrom)
            ' This run of Boolean columns starts False on a new row. AllowDBNull stays True, so
            ' any of them can still be set to DBNull later. CBool on DBNull throws
            ' InvalidCastException, so a reader that converts them directly must allow for that.
            Me.columncenter_CurrencyEnabled = New System.Data.DataColumn("center_CurrencyEnabled", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_CurrencyEnabled)
            Me.columncenter_ReceiptRequired = New System.Data.DataColumn("center_ReceiptRequired", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_ReceiptRequired)
            Me.columncenter_DetailedInvoice = New System.Data.DataColumn("center_DetailedInvoice", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_DetailedInvoice)
            Me.columncenter_ShowPaymentInvoice = New System.Data.DataColumn("center_ShowPaymentInvoice", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_ShowPaymentInvoice)
            Me.columncenter_ShowMite = New System.Data.DataColumn("center_ShowMite", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_ShowMite)
            ' These two integer references default to 0, not DBNull. A reader therefore sees 0 on
            ' a fresh row and cannot tell it from an explicitly stored 0.
            ' center_DefaultSupplierCurrency_UniId, further down, has no default and reads DBNull
            ' instead.
            Me.columncenter_defaultcurrency_UniId = New System.Data.DataColumn("center_defaultcurrency_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_defaultcurrency_UniId)
            Me.columncenter_bookkeeper_UniId = New System.Data.DataColumn("center_bookkeeper_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_bookkeeper_UniId)
            ' Both of these text columns start empty. Whatever path or address text is stored here
            ' is plain text; the table does not check that it exists or is well formed.
            Me.columncenter_QUALARAFilePath = New System.Data.DataColumn("center_QUALARAFilePath", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_QUALARAFilePath)
            Me.columncenter_NUraIP = New System.Data.DataColumn("center_NUraIP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_NUraIP)
            ' center_NALogin and center_NAPassword (next) are Byte() columns with no default, so a
            ' new row holds DBNull for both. Under MappingType.Element, WriteXml emits byte-array
            ' values as base64 text.
            Me.columncenter_NALogin = New System.Data.DataColumn("center_NALogin", GetType(Byte()), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_NALogin)
            Me.columncenter_NAPassword = New System.Data.DataColumn("center_NAPassword", GetType(Byte()), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_NAPassword)
            ' center_FinancialClose starts False, while center_FinancialCloseDate has no default.
            ' Nothing ties the two together, so a row can hold True with a DBNull date, or a date
            ' with False.
            Me.columncenter_FinancialClose = New System.Data.DataColumn("center_FinancialClose", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_FinancialClose)
            ' center_CompanyLogo is also Byte() with no default. The column accepts an array of
            ' any length and does not inspect its content.
            Me.columncenter_CompanyLogo = New System.Data.DataColumn("center_CompanyLogo", GetType(Byte()), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_CompanyLogo)
            ' center_Lock is an ordinary Boolean that starts False. Setting it True does not make
            ' the row or the table read-only; ReadOnly is set on center_UniId alone in this
            ' method.
            Me.columncenter_Lock = New System.Data.DataColumn("center_Lock", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_Lock)
            ' The three version columns are Byte with default 0, so each part ranges from 0 to
            ' 255. Storing 3, 12 and 7 works. A build number of 300, or -1, fails with
            ' ArgumentException when assigned; the value does not wrap round.
            Me.columncenter_VersionMajor = New System.Data.DataColumn("center_VersionMajor", GetType(Byte), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_VersionMajor)
            Me.columncenter_VersionMinor = New System.Data.DataColumn("center_VersionMinor", GetType(Byte), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_VersionMinor)
            Me.columncenter_VersionBuild = New System.Data.DataColumn("center_VersionBuild", GetType(Byte), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_VersionBuild)
            ' The PDF path starts as empty text. Like the other path columns, its value is not
            ' checked against the file system by the table.
            Me.columncenter_PdfFilesPath = New System.Data.DataColumn("center_PdfFilesPath", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_PdfFilesPath)
            ' A further run of independent Boolean flags, each starting False. None of them
            ' affects the others through the schema.
            Me.columncenter_BookKeepingMarkDelivered = New System.Data.DataColumn("center_BookKeepingMarkDelivered", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_BookKeepingMarkDelivered)
            Me.columncenter_UsePartnerBookingCode = New System.Data.DataColumn("center_UsePartnerBookingCode", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_UsePartnerBookingCode)
            Me.columncenter_InvoiceAdvance = New System.Data.DataColumn("center_InvoiceAdvance", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_InvoiceAdvance)
            Me.columncenter_InvoicePaymentrequest = New System.Data.DataColumn("center_InvoicePaymentrequest", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_InvoicePaymentrequest)
            Me.columncenter_InvoiceOppress = New System.Data.DataColumn("center_InvoiceOppress", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_InvoiceOppress)
            ' Yearly numbering is two separate flags, one for invoices and one for cash receipts.
            ' Both start False and can be set in any combination.
            Me.columncenter_InvoiceNumberYearly = New System.Data.DataColumn("center_InvoiceNumberYearly", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_InvoiceNumberYearly)
            Me.columncenter_CashReceiptNumberYearly = New System.Data.DataColumn("center_CashReceiptNumberYearly", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_CashReceiptNumberYearly)
            ' center_FinancialCloseDate has no default and reads DBNull on a new row. Like
            ' center_Date, it keeps the UnspecifiedLocal DateTimeMode.
            Me.columncenter_FinancialCloseDate = New System.Data.DataColumn("center_FinancialCloseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_FinancialCloseDate)
            Me.columncenter_InvoiceMargin = New System.Data.DataColumn("center_InvoiceMargin", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_InvoiceMargin)
            Me.columncenter_ClientCodeIsNumber = New System.Data.DataColumn("center_ClientCodeIsNumber", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_ClientCodeIsNumber)
            Me.columncenter_InvoiceCheckFulFilment = New System.Data.DataColumn("center_InvoiceCheckFulFilment", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_InvoiceCheckFulFilment)
            ' center_GenerateInvoice gets no DefaultValue, unlike center_GenerateAdvanceInvoice
            ' and center_GenerateInvoiceWithBrokerage, which start False. On a fresh row it
            ' therefore reads DBNull, neither True nor False.
            Me.columncenter_GenerateInvoice = New System.Data.DataColumn("center_GenerateInvoice", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_GenerateInvoice)
            ' center_GenerateDays is Byte with default 0, so it holds whole numbers from 0 to 255.
            ' For example, 30 fits, while 400 is rejected with ArgumentException.
            Me.columncenter_GenerateDays = New System.Data.DataColumn("center_GenerateDays", GetType(Byte), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_GenerateDays)
            ' center_Ticket and center_Voucher are independent Boolean flags, both starting False.
            Me.columncenter_Ticket = New System.Data.DataColumn("center_Ticket", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_Ticket)
            Me.columncenter_Voucher = New System.Data.DataColumn("center_Voucher", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_Voucher)
            Me.columncenter_InvoiceWithoutInsurance = New System.Data.DataColumn("center_InvoiceWithoutInsurance", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_InvoiceWithoutInsurance)
            Me.columncenter_DetailedAdvanceInvoice = New System.Data.DataColumn("center_DetailedAdvanceInvoice", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_DetailedAdvanceInvoice)
            ' center_InvoiceRequired and center_ReceiptRequired are separate flags, both False on
            ' a new row. The schema does not make one imply the other.
            Me.columncenter_InvoiceRequired = New System.Data.DataColumn("center_InvoiceRequired", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_InvoiceRequired)
            ' The five Unique… columns are plain Boolean flags that start False. They add no
            ' UniqueConstraint; the only constraint in this table is the key on center_UniId.
            Me.columncenter_UniqueOrder = New System.Data.DataColumn("center_UniqueOrder", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_UniqueOrder)
            Me.columncenter_UniqueOrderForm = New System.Data.DataColumn("center_UniqueOrderForm", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_UniqueOrderForm)
            Me.columncenter_UniqueVoucher = New System.Data.DataColumn("center_UniqueVoucher", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_UniqueVoucher)
            Me.columncenter_UniqueConfirmation = New System.Data.DataColumn("center_UniqueConfirmation", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_UniqueConfirmation)
            Me.columncenter_UniqueRequest = New System.Data.DataColumn("center_UniqueRequest", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_UniqueRequest)
            ' center_DefaultSupplierCurrency_UniId has no default, while
            ' center_defaultcurrency_UniId defaults to 0. On a fresh row one reads 0 and the other
            ' reads DBNull.
            Me.columncenter_DefaultSupplierCurrency_UniId = New System.Data.DataColumn("center_DefaultSupplierCurrency_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_DefaultSupplierCurrency_UniId)
            ' The three reservation integers get no default, so they read DBNull until set. The
            ' Int32 type lets them take any value, negatives included.
            Me.columncenter_ReservationDeadline = New System.Data.DataColumn("center_ReservationDeadline", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_ReservationDeadline)
            Me.columncenter_ReservationConditional = New System.Data.DataColumn("center_ReservationConditional", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_ReservationConditional)
            Me.columncenter_ReservationMaxLength = New System.Data.DataColumn("center_ReservationMaxLength", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_ReservationMaxLength)
            ' center_CashReceiptandInvoice and center_InvoiceandCashReceipt are distinct columns
            ' whose names differ only in word order. Both start False and are independent, so both
            ' can be True together.
            Me.columncenter_CashReceiptandInvoice = New System.Data.DataColumn("center_CashReceiptandInvoice", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_CashReceiptandInvoice)
            Me.columncenter_InvoiceandCashReceipt = New System.Data.DataColumn("center_InvoiceandCashReceipt", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_InvoiceandCashReceipt)
            Me.columncenter_ManualCashRegister = New System.Data.DataColumn("center_ManualCashRegister", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_ManualCashRegister)
            Me.columncenter_CheckonInvoice = New System.Data.DataColumn("center_CheckonInvoice", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_CheckonInvoice)
            ' The package and non-package general-profit flags are separate Boolean columns that
            ' start False. No rule prevents both being True.
            Me.columncenter_PackageWithGeneralProfit = New System.Data.DataColumn("center_PackageWithGeneralProfit", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_PackageWithGeneralProfit)
            Me.columncenter_NonPackageWithGeneralProfit = New System.Data.DataColumn("center_NonPackageWithGeneralProfit", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_NonPackageWithGeneralProfit)
            ' center_PackageDiscount is Byte with default 0, so it holds whole numbers from 0 to
            ' 255. For example, 15 fits, and 256 is rejected with ArgumentException.
            Me.columncenter_PackageDiscount = New System.Data.DataColumn("center_PackageDiscount", GetType(Byte), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_PackageDiscount)
            ' center_PaySupplierAfterConfirmed has no default, so it reads DBNull on a new row,
            ' unlike the Boolean flags around it, which start False.
            Me.columncenter_PaySupplierAfterConfirmed = New System.Data.DataColumn("center_PaySupplierAfterConfirmed", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_PaySupplierAfterConfirmed)
            ' These flags start False. The two reservation-storno invoice flags that follow are
            ' separate and can be set independently.
            Me.columncenter_CurrencyRateImport = New System.Data.DataColumn("center_CurrencyRateImport", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_CurrencyRateImport)
            Me.columncenter_ReservationStornoInvoiceAdvance = New System.Data.DataColumn("center_ReservationStornoInvoiceAdvance", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_ReservationStornoInvoiceAdvance)
            Me.columncenter_ReservationStornoInvoice = New System.Data.DataColumn("center_ReservationStornoInvoice", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_ReservationStornoInvoice)
            Me.columncenter_GenerateAdvanceInvoice = New System.Data.DataColumn("center_GenerateAdvanceInvoice", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_GenerateAdvanceInvoice)
            ' center_ModulesCode is an Int32 that defaults to 0. The table accepts any Int32 value
            ' and gives no meaning to its bits.
            Me.columncenter_ModulesCode = New System.Data.DataColumn("center_ModulesCode", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_ModulesCode)
            ' center_EventLogMonth is the only column with a default of 6, set below. Any Int32
            ' can be stored, including 0 or negative values.
            Me.columncenter_EventLogMonth = New System.Data.DataColumn("center_EventLogMonth", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_EventLogMonth)
            ' center_tokeninvtype_UniId defaults to 2. It is the only id column whose default is
            ' neither 0 nor absent. The tokenstat ids further down start at 0.
            Me.columncenter_tokeninvtype_UniId = New System.Data.DataColumn("center_tokeninvtype_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_tokeninvtype_UniId)
            ' center_StornoAddReq starts False. It is independent of center_StornoAdd, which also
            ' starts False.
            Me.columncenter_StornoAddReq = New System.Data.DataColumn("center_StornoAddReq", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_StornoAddReq)
            ' Both of these text columns start empty and accept any length.
            Me.columncenter_DutyNumber = New System.Data.DataColumn("center_DutyNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_DutyNumber)
            Me.columncenter_Collateral = New System.Data.DataColumn("center_Collateral", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_Collateral)
            ' The proxy settings are host, login and password as text starting empty, plus the
            ' port as an Int32 starting at 0. The column accepts any Int32, so the table applies
            ' no check against the 0–65535 range of TCP ports.
            Me.columncenter_ProxyHost = New System.Data.DataColumn("center_ProxyHost", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_ProxyHost)
            Me.columncenter_ProxyPort = New System.Data.DataColumn("center_ProxyPort", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_ProxyPort)
            Me.columncenter_ProxyLogin = New System.Data.DataColumn("center_ProxyLogin", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_ProxyLogin)
            Me.columncenter_ProxyPassword = New System.Data.DataColumn("center_ProxyPassword", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_ProxyPassword)
            ' center_FlightTicketImport starts False, while center_FlightTicketInvoicing, further
            ' down, starts True. A fresh row therefore has import off and invoicing on.
            Me.columncenter_FlightTicketImport = New System.Data.DataColumn("center_FlightTicketImport", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_FlightTicketImport)
            ' The update directory is plain text that starts empty.
            Me.columncenter_UpdateDir = New System.Data.DataColumn("center_UpdateDir", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_UpdateDir)
            ' center_TokenCode is Boolean (default False) despite its name.
            ' center_IndividualCatalogCode, next, is the text column.
            Me.columncenter_TokenCode = New System.Data.DataColumn("center_TokenCode", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_TokenCode)
            Me.columncenter_IndividualCatalogCode = New System.Data.DataColumn("center_IndividualCatalogCode", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_IndividualCatalogCode)
            ' These three Boolean flags start False and are independent of one another.
            Me.columncenter_ReservationRetro = New System.Data.DataColumn("center_ReservationRetro", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_ReservationRetro)
            Me.columncenter_InvoiceClientTransfer = New System.Data.DataColumn("center_InvoiceClientTransfer", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_InvoiceClientTransfer)
            Me.columncenter_StornoInvoiceOnResMod = New System.Data.DataColumn("center_StornoInvoiceOnResMod", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_StornoInvoiceOnResMod)
            ' The payment-deadline text starts empty, and center_MediaOnReports, next, starts
            ' False.
            Me.columncenter_PaymentDeadlineText = New System.Data.DataColumn("center_PaymentDeadlineText", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_PaymentDeadlineText)
            Me.columncenter_MediaOnReports = New System.Data.DataColumn("center_MediaOnReports", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_MediaOnReports)
            ' center_InsuranceInvoiceCopy starts at 0, unlike center_InvoiceCopy, which starts at
            ' 1.
            Me.columncenter_InsuranceInvoiceCopy = New System.Data.DataColumn("center_InsuranceInvoiceCopy", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_InsuranceInvoiceCopy)
            ' This is one of the five Boolean columns that default to True.
            Me.columncenter_FlightTicketInvoicing = New System.Data.DataColumn("center_FlightTicketInvoicing", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_FlightTicketInvoicing)
            ' center_StornoDays is the only Short (Int16) column, with default CType(0, Short).
            ' Values must lie between -32768 and 32767. For example, 40000 is rejected with
            ' ArgumentException.
            Me.columncenter_StornoDays = New System.Data.DataColumn("center_StornoDays", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_StornoDays)
            ' center_PaqReqUseContractPrice and center_StornoMustPrint both start False.
            Me.columncenter_PaqReqUseContractPrice = New System.Data.DataColumn("center_PaqReqUseContractPrice", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_PaqReqUseContractPrice)
            Me.columncenter_StornoMustPrint = New System.Data.DataColumn("center_StornoMustPrint", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_StornoMustPrint)
            ' The four margin columns are Int32 with default 0. The table attaches no unit to them
            ' and accepts negative values.
            Me.columncenter_TopMargin = New System.Data.DataColumn("center_TopMargin", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_TopMargin)
            Me.columncenter_BottomMargin = New System.Data.DataColumn("center_BottomMargin", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_BottomMargin)
            Me.columncenter_LeftMargin = New System.Data.DataColumn("center_LeftMargin", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_LeftMargin)
            Me.columncenter_RightMargin = New System.Data.DataColumn("center_RightMargin", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_RightMargin)
            ' center_VoucherDouble starts False. center_TransDayDiff, next, is an Int32 starting
            ' at 0, and negative day differences are allowed.
            Me.columncenter_VoucherDouble = New System.Data.DataColumn("center_VoucherDouble", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_VoucherDouble)
            Me.columncenter_TransDayDiff = New System.Data.DataColumn("center_TransDayDiff", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_TransDayDiff)
            ' The FT invoice-content flags that start here all default to False and are
            ' independent, so any subset can be switched on.
            Me.columncenter_FTinvoiceNumber = New System.Data.DataColumn("center_FTinvoiceNumber", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_FTinvoiceNumber)
            Me.columncenter_FTinvoicePassanger = New System.Data.DataColumn("center_FTinvoicePassanger", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_FTinvoicePassanger)
            Me.columncenter_FTinvoiceRealizeService = New System.Data.DataColumn("center_FTinvoiceRealizeService", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_FTinvoiceRealizeService)
            Me.columncenter_FTinvoicePretence = New System.Data.DataColumn("center_FTinvoicePretence", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_FTinvoicePretence)
            Me.columncenter_FTinvoiceAsk = New System.Data.DataColumn("center_FTinvoiceAsk", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_FTinvoiceAsk)
            ' The three registration-fee flags (to price, to tax, separate) all start False. No
            ' rule in the schema keeps exactly one of them set, so none, two or all three can be
            ' True.
            Me.columncenter_FTRegFeeToPrice = New System.Data.DataColumn("center_FTRegFeeToPrice", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_FTRegFeeToPrice)
            Me.columncenter_FTRegFeeToTAX = New System.Data.DataColumn("center_FTRegFeeToTAX", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_FTRegFeeToTAX)
            Me.columncenter_FTRegFeeSeparate = New System.Data.DataColumn("center_FTRegFeeSeparate", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_FTRegFeeSeparate)
            ' These four TechId references default to 0. No relation is declared, so 0 is stored
            ' even if no matching row exists anywhere.
            Me.columncenter_ftpricerealserv_TechId = New System.Data.DataColumn("center_ftpricerealserv_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_ftpricerealserv_TechId)
            Me.columncenter_fttaxrealserv_TechId = New System.Data.DataColumn("center_fttaxrealserv_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_fttaxrealserv_TechId)
            Me.columncenter_ftregfeerealserv_TechId = New System.Data.DataColumn("center_ftregfeerealserv_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_ftregfeerealserv_TechId)
            Me.columncenter_fthandlingfeerealserv_TechId = New System.Data.DataColumn("center_fthandlingfeerealserv_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_fthandlingfeerealserv_TechId)
            ' center_InvoiceInHeader and center_ServiceCommentOnContract start False.
            Me.columncenter_InvoiceInHeader = New System.Data.DataColumn("center_InvoiceInHeader", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_InvoiceInHeader)
            Me.columncenter_ServiceCommentOnContract = New System.Data.DataColumn("center_ServiceCommentOnContract", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_ServiceCommentOnContract)
            ' center_CheckSupplierNumber is one of the five columns that default to True.
            Me.columncenter_CheckSupplierNumber = New System.Data.DataColumn("center_CheckSupplierNumber", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_CheckSupplierNumber)
            ' The URL column is plain text that starts empty. The table does not validate its
            ' format.
            Me.columncenter_Accompic_Url = New System.Data.DataColumn("center_Accompic_Url", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_Accompic_Url)
            ' center_PaypromptTextOnReservation defaults to True. center_inv_PriceIsZero, next,
            ' starts False.
            Me.columncenter_PaypromptTextOnReservation = New System.Data.DataColumn("center_PaypromptTextOnReservation", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_PaypromptTextOnReservation)
            Me.columncenter_inv_PriceIsZero = New System.Data.DataColumn("center_inv_PriceIsZero", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_inv_PriceIsZero)
            Me.columncenter_GenerateInvoiceWithBrokerage = New System.Data.DataColumn("center_GenerateInvoiceWithBrokerage", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_GenerateInvoiceWithBrokerage)
            ' The two tokenstat ids, for invoice and for receipt, are separate Int32 columns that
            ' both start at 0.
            Me.columncenter_tokenstat_UniId_OnInvoice = New System.Data.DataColumn("center_tokenstat_UniId_OnInvoice", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_tokenstat_UniId_OnInvoice)
            Me.columncenter_tokenstat_UniId_OnReceipt = New System.Data.DataColumn("center_tokenstat_UniId_OnReceipt", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_tokenstat_UniId_OnReceipt)
            ' center_FTInvoiceRoute and center_FTInvoiceComment start False, like the other FT
            ' invoice flags.
            Me.columncenter_FTInvoiceRoute = New System.Data.DataColumn("center_FTInvoiceRoute", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_FTInvoiceRoute)
            Me.columncenter_FTInvoiceComment = New System.Data.DataColumn("center_FTInvoiceComment", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_FTInvoiceComment)
            ' center_ftdiscountrealserv_TechId starts at 0, like the other ft…realserv ids.
            Me.columncenter_ftdiscountrealserv_TechId = New System.Data.DataColumn("center_ftdiscountrealserv_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_ftdiscountrealserv_TechId)
            ' The two discount flags mirror the registration-fee pair: both start False, and
            ' nothing stops both being True.
            Me.columncenter_FTDiscountToPrice = New System.Data.DataColumn("center_FTDiscountToPrice", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_FTDiscountToPrice)
            Me.columncenter_FTDiscountSeparate = New System.Data.DataColumn("center_FTDiscountSeparate", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_FTDiscountSeparate)
            ' center_UseCorrectionInvoice starts False.
            Me.columncenter_UseCorrectionInvoice = New System.Data.DataColumn("center_UseCorrectionInvoice", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_UseCorrectionInvoice)
            ' center_Default_realserv_TechId gets no default, unlike the ft…realserv ids, which
            ' start at 0. It reads DBNull on a new row.
            Me.columncenter_Default_realserv_TechId = New System.Data.DataColumn("center_Default_realserv_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_Default_realserv_TechId)
            ' center_DefaultFT_office_TechId starts at 0.
            Me.columncenter_DefaultFT_office_TechId = New System.Data.DataColumn("center_DefaultFT_office_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_DefaultFT_office_TechId)
            ' center_ReservationMustInsured starts False.
            Me.columncenter_ReservationMustInsured = New System.Data.DataColumn("center_ReservationMustInsured", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_ReservationMustInsured)
            ' center_fprealserv_TechId gets no default and reads DBNull on a new row.
            Me.columncenter_fprealserv_TechId = New System.Data.DataColumn("center_fprealserv_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_fprealserv_TechId)
            ' center_DefaultBSPPretence_UniId has no default. The same is true of
            ' center_DefaultBSPWithPositionNumberPretence_UniId, added later, so both read DBNull
            ' on a fresh row.
            Me.columncenter_DefaultBSPPretence_UniId = New System.Data.DataColumn("center_DefaultBSPPretence_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_DefaultBSPPretence_UniId)
            ' None of the four SMTP columns gets a default, unlike the proxy columns, which start
            ' empty and at 0. On a new row center_SMTPPort reads DBNull where center_ProxyPort
            ' reads 0.
            Me.columncenter_SMTPHost = New System.Data.DataColumn("center_SMTPHost", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_SMTPHost)
            Me.columncenter_SMTPPort = New System.Data.DataColumn("center_SMTPPort", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_SMTPPort)
            Me.columncenter_SMTPUser = New System.Data.DataColumn("center_SMTPUser", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_SMTPUser)
            Me.columncenter_SMTPPassword = New System.Data.DataColumn("center_SMTPPassword", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_SMTPPassword)
            ' This column and the five added after it get no DefaultValue, so all six read DBNull
            ' on a new row. Their three Boolean members are therefore neither True nor False.
            Me.columncenter_AtlasDaily = New System.Data.DataColumn("center_AtlasDaily", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_AtlasDaily)
            Me.columncenter_AtlasMonthly = New System.Data.DataColumn("center_AtlasMonthly", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_AtlasMonthly)
            Me.columncenter_AtlasEmail = New System.Data.DataColumn("center_AtlasEmail", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_AtlasEmail)
            Me.columncenter_AtlasSubject = New System.Data.DataColumn("center_AtlasSubject", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_AtlasSubject)
            Me.columncenter_InsuranceSending = New System.Data.DataColumn("center_InsuranceSending", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_InsuranceSending)
            Me.columncenter_AtlasFrom = New System.Data.DataColumn("center_AtlasFrom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_AtlasFrom)
            ' This column and the three after it also get no default, so the two id columns, the
            ' folder text and the Boolean flag all start as DBNull.
            Me.columncenter_user_TechId_Colombus = New System.Data.DataColumn("center_user_TechId_Colombus", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_user_TechId_Colombus)
            Me.columncenter_office_TechId_Colombus = New System.Data.DataColumn("center_office_TechId_Colombus", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_office_TechId_Colombus)
            Me.columncenter_ColombusFolder = New System.Data.DataColumn("center_ColombusFolder", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_ColombusFolder)
            Me.columncenter_Colombus = New System.Data.DataColumn("center_Colombus", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_Colombus)
            ' center_InsuranceInvoicePassengerName starts False.
            Me.columncenter_InsuranceInvoicePassengerName = New System.Data.DataColumn("center_InsuranceInvoicePassengerName", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_InsuranceInvoicePassengerName)
            ' The six FP invoice flags from here through center_FPinvoiceAsk all start False and
            ' are independent of the FT flags.
            Me.columncenter_FPinvoiceRealizeService = New System.Data.DataColumn("center_FPinvoiceRealizeService", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_FPinvoiceRealizeService)
            Me.columncenter_FPinvoiceNumber = New System.Data.DataColumn("center_FPinvoiceNumber", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_FPinvoiceNumber)
            Me.columncenter_FPinvoicePassanger = New System.Data.DataColumn("center_FPinvoicePassanger", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_FPinvoicePassanger)
            Me.columncenter_FPinvoiceAirline = New System.Data.DataColumn("center_FPinvoiceAirline", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_FPinvoiceAirline)
            Me.columncenter_FPinvoiceRoute = New System.Data.DataColumn("center_FPinvoiceRoute", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_FPinvoiceRoute)
            Me.columncenter_FPinvoiceAsk = New System.Data.DataColumn("center_FPinvoiceAsk", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_FPinvoiceAsk)
            ' Like center_DefaultBSPPretence_UniId, this id has no default.
            Me.columncenter_DefaultBSPWithPositionNumberPretence_UniId = New System.Data.DataColumn("center_DefaultBSPWithPositionNumberPretence_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_DefaultBSPWithPositionNumberPretence_UniId)
            ' center_InvoiceMustPrint has no default and reads DBNull, while
            ' center_StornoMustPrint starts False.
            Me.columncenter_InvoiceMustPrint = New System.Data.DataColumn("center_InvoiceMustPrint", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_InvoiceMustPrint)
            ' center_FTInvoiceAirline has no default, unlike the other FT invoice flags and
            ' center_FPinvoiceAirline, which start False. On a new row it reads DBNull.
            Me.columncenter_FTInvoiceAirline = New System.Data.DataColumn("center_FTInvoiceAirline", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_FTInvoiceAirline)
            ' The eight …Begin columns come in interior and exterior pairs for customer, advance,
            ' payment-request and oppress. None gets a default, so all eight read DBNull until
            ' set. No rule orders the values within a pair.
            Me.columncenter_CustomerInteriorBegin = New System.Data.DataColumn("center_CustomerInteriorBegin", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_CustomerInteriorBegin)
            Me.columncenter_CustomerExteriorBegin = New System.Data.DataColumn("center_CustomerExteriorBegin", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_CustomerExteriorBegin)
            Me.columncenter_AdvanceInteriorBegin = New System.Data.DataColumn("center_AdvanceInteriorBegin", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_AdvanceInteriorBegin)
            Me.columncenter_AdvanceExteriorBegin = New System.Data.DataColumn("center_AdvanceExteriorBegin", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_AdvanceExteriorBegin)
            Me.columncenter_PaymentrequestInteriorBegin = New System.Data.DataColumn("center_PaymentrequestInteriorBegin", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_PaymentrequestInteriorBegin)
            Me.columncenter_PaymentrequestExteriorBegin = New System.Data.DataColumn("center_PaymentrequestExteriorBegin", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_PaymentrequestExteriorBegin)
            Me.columncenter_OppressInteriorBegin = New System.Data.DataColumn("center_OppressInteriorBegin", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_OppressInteriorBegin)
            Me.columncenter_OppressExteriorBegin = New System.Data.DataColumn("center_OppressExteriorBegin", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_OppressExteriorBegin)
            ' center_IsResdetDateOnVoucher has no default and reads DBNull on a new row.
            Me.columncenter_IsResdetDateOnVoucher = New System.Data.DataColumn("center_IsResdetDateOnVoucher", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_IsResdetDateOnVoucher)
            ' This text column starts empty.
            Me.columncenter_XAirplusTextOnInvoice = New System.Data.DataColumn("center_XAirplusTextOnInvoice", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_XAirplusTextOnInvoice)
            ' center_RouteToComment starts False.
            Me.columncenter_RouteToComment = New System.Data.DataColumn("center_RouteToComment", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_RouteToComment)
            ' These three text columns all start empty.
            Me.columncenter_NorrivikFrom = New System.Data.DataColumn("center_NorrivikFrom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_NorrivikFrom)
            Me.columncenter_NorrivikEmail = New System.Data.DataColumn("center_NorrivikEmail", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_NorrivikEmail)
            Me.columncenter_NorrivikSubject = New System.Data.DataColumn("center_NorrivikSubject", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_NorrivikSubject)
            ' center_VATDetailVisible is added last, so it has the highest ordinal. It is one of
            ' the five columns that default to True.
            Me.columncenter_VATDetailVisible = New System.Data.DataColumn("center_VATDetailVisible", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncenter_VATDetailVisible)
            ' Passing True as the last argument makes this unique constraint the table's primary
            ' key, so PrimaryKey becomes {center_UniId} and Rows.Find(id) works. Adding a row
            ' whose id is already present throws ConstraintException. The constraint needs the
            ' column already in the collection, which is why it comes after every Columns.Add.
            ' Adding another constraint named "Constraint1" would throw DuplicateNameException.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columncenter_UniId}, True))
            '
            'center_UniId
            '
            Me.columncenter_UniId.AutoIncrement = True
            ' A primary-key column already refuses DBNull, and AutoIncrement, set just above,
            ' gives every new row a value. With no AutoIncrementSeed or AutoIncrementStep set in
            ' this method, they keep DataColumn's defaults of 0 and 1, so three rows added to an
            ' empty table get 0, 1 and 2.
            Me.columncenter_UniId.AllowDBNull = False
            ' ReadOnly lets a value be assigned while a row is detached. Once the row belongs to
            ' the table, assigning to this column throws ReadOnlyException.
            Me.columncenter_UniId.ReadOnly = True
            ' The key constraint already marks the column unique, so this setting adds no second
            ' constraint. The DefaultValue assignments that follow affect only rows created after
            ' InitClass; a row's values are not changed if a default is altered later.
            Me.columncenter_UniId.Unique = True
            '
            'center_TechId
            '
            Me.columncenter_TechId.DefaultValue = CType(0, Integer)
            '
            'center_SysActive
            '
            Me.columncenter_SysActive.DefaultValue = CType(True, Boolean)
            '
            'center_MiteNia_UniId
            '
            Me.columncenter_MiteNia_UniId.DefaultValue = CType(0, Integer)
            '
            'center_Name
            '
            Me.columncenter_Name.DefaultValue = CType("", String)
            '
            'center_ShortName
            '
            Me.columncenter_ShortName.DefaultValue = CType("", String)
            '
            'center_PostCode
            '
            Me.columncenter_PostCode.DefaultValue = CType("", String)
            '
            'center_City
            '
            Me.columncenter_City.DefaultValue = CType("", String)
            '
            'center_Address
            '
            Me.columncenter_Address.DefaultValue = CType("", String)
            '
            'center_Country
            '
            Me.columncenter_Country.DefaultValue = CType("", String)
            '
            'center_BillPostCode
            '
            Me.columncenter_BillPostCode.DefaultValue = CType("", String)
            '
            'center_BillCity
            '
            Me.columncenter_BillCity.DefaultValue = CType("", String)
            '
            'center_BillAddress
            '
            Me.columncenter_BillAddress.DefaultValue = CType("", String)
            '
            'center_Telephone
            '
            Me.columncenter_Telephone.DefaultValue = CType("", String)
            '
            'center_Fax
            '
            Me.columncenter_Fax.DefaultValue = CType("", String)
            '
            'center_Email
            '
            Me.columncenter_Email.DefaultValue = CType("", String)
            '
            'center_Web
            '
            Me.columncenter_Web.DefaultValue = CType("", String)
            '
            'center_TaxNumber
            '
            Me.columncenter_TaxNumber.DefaultValue = CType("", String)
            '
            'center_EUTaxNumber
            '
            Me.columncenter_EUTaxNumber.DefaultValue = CType("", String)
            '
            'center_Licence
            '
            Me.columncenter_Licence.DefaultValue = CType("", String)
            '
            'center_InvoiceCopy
            '
            Me.columncenter_InvoiceCopy.DefaultValue = CType(1, Integer)
            '
            'center_InvoiceDeadLine
            '
            Me.columncenter_InvoiceDeadLine.DefaultValue = CType(1, Integer)
            '
            'center_GeneralProfit
            '
            Me.columncenter_GeneralProfit.DefaultValue = CType(0, Decimal)
            '
            'center_ModifyFee
            '
            Me.columncenter_ModifyFee.DefaultValue = CType(0, Decimal)
            '
            'center_CancelFee
            '
            Me.columncenter_CancelFee.DefaultValue = CType(0, Decimal)
            '
            'center_StornoFee
            '
            Me.columncenter_StornoFee.DefaultValue = CType(0, Decimal)
            '
            'center_StornoNone
            '
            Me.columncenter_StornoNone.DefaultValue = CType(False, Boolean)
            '
            'center_StornoInc
            '
            Me.columncenter_StornoInc.DefaultValue = CType(False, Boolean)
            '
            'center_StornoAdd
            '
            Me.columncenter_StornoAdd.DefaultValue = CType(False, Boolean)
            '
            'center_CurrencyEnabled
            '
            Me.columncenter_CurrencyEnabled.DefaultValue = CType(False, Boolean)
            '
            'center_ReceiptRequired
            '
            Me.columncenter_ReceiptRequired.DefaultValue = CType(False, Boolean)
            '
            'center_DetailedInvoice
            '
            Me.columncenter_DetailedInvoice.DefaultValue = CType(False, Boolean)
            '
            'center_ShowPaymentInvoice
            '
            Me.columncenter_ShowPaymentInvoice.DefaultValue = CType(False, Boolean)
            '
            'center_ShowMite
            '
            Me.columncenter_ShowMite.DefaultValue = CType(False, Boolean)
            '
            'center_defaultcurrency_UniId
            '
            Me.columncenter_defaultcurrency_UniId.DefaultValue = CType(0, Integer)
            '
            'center_bookkeeper_UniId
            '
            Me.columncenter_bookkeeper_UniId.DefaultValue = CType(0, Integer)
            '
            'center_QUALARAFilePath
            '
            Me.columncenter_QUALARAFilePath.DefaultValue = CType("", String)
            '
            'center_NUraIP
            '
            Me.columncenter_NUraIP.DefaultValue = CType("", String)
            '
            'center_FinancialClose
            '
            Me.columncenter_FinancialClose.DefaultValue = CType(False, Boolean)
            '
            'center_Lock
            '
            Me.columncenter_Lock.DefaultValue = CType(False, Boolean)
            '
            'center_VersionMajor
            '
            Me.columncenter_VersionMajor.DefaultValue = CType(0, Byte)
            '
            'center_VersionMinor
            '
            Me.columncenter_VersionMinor.DefaultValue = CType(0, Byte)
            '
            'center_VersionBuild
            '
            Me.columncenter_VersionBuild.DefaultValue = CType(0, Byte)
            '
            'center_PdfFilesPath
            '
            Me.columncenter_PdfFilesPath.DefaultValue = CType("", String)
            '
            'center_BookKeepingMarkDelivered
            '
            Me.columncenter_BookKeepingMarkDelivered.DefaultValue = CType(False, Boolean)
            '
            'center_UsePartnerBookingCode
            '
            Me.columncenter_UsePartnerBookingCode.DefaultValue = CType(False, Boolean)
            '
            'center_InvoiceAdvance
            '
            Me.columncenter_InvoiceAdvance.DefaultValue = CType(False, Boolean)
            '
            'center_InvoicePaymentrequest
            '
            Me.columncenter_InvoicePaymentrequest.DefaultValue = CType(False, Boolean)
            '
            'center_InvoiceOppress
            '
            Me.columncenter_InvoiceOppress.DefaultValue = CType(False, Boolean)
            '
            'center_InvoiceNumberYearly
            '
            Me.columncenter_InvoiceNumberYearly.DefaultValue = CType(False, Boolean)
            '
            'center_CashReceiptNumberYearly
            '
            Me.columncenter_CashReceiptNumberYearly.DefaultValue = CType(False, Boolean)
            '
            'center_InvoiceMargin
            '
            Me.columncenter_InvoiceMargin.DefaultValue = CType(False, Boolean)
            '
            'center_ClientCodeIsNumber
            '
            Me.columncenter_ClientCodeIsNumber.DefaultValue = CType(False, Boolean)
            '
            'center_InvoiceCheckFulFilment
            '
            Me.columncenter_InvoiceCheckFulFilment.DefaultValue = CType(False, Boolean)
            '
            'center_GenerateDays
            '
            Me.columncenter_GenerateDays.DefaultValue = CType(0, Byte)
            '
            'center_Ticket
            '
            Me.columncenter_Ticket.DefaultValue = CType(False, Boolean)
            '
            'center_Voucher
            '
            Me.columncenter_Voucher.DefaultValue = CType(False, Boolean)
            '
            'center_InvoiceWithoutInsurance
            '
            Me.columncenter_InvoiceWithoutInsurance.DefaultValue = CType(False, Boolean)
            '
            'center_DetailedAdvanceInvoice
            '
            Me.columncenter_DetailedAdvanceInvoice.DefaultValue = CType(False, Boolean)
            '
            'center_InvoiceRequired
            '
            Me.columncenter_InvoiceRequired.DefaultValue = CType(False, Boolean)
            '
            'center_UniqueOrder
            '
            Me.columncenter_UniqueOrder.DefaultValue = CType(False, Boolean)
            '
            'center_UniqueOrderForm
            '
            Me.columncenter_UniqueOrderForm.DefaultValue = CType(False, Boolean)
            '
            'center_UniqueVoucher
            '
            Me.columncenter_UniqueVoucher.DefaultValue = CType(False, Boolean)
            '
            'center_UniqueConfirmation
            '
            Me.columncenter_UniqueConfirmation.DefaultValue = CType(False, Boolean)
            '
            'center_UniqueRequest
            '
            Me.columncenter_UniqueRequest.DefaultValue = CType(False, Boolean)
            '
            'center_CashReceiptandInvoice
            '
            Me.columncenter_CashReceiptandInvoice.DefaultValue = CType(False, Boolean)
            '
            'center_InvoiceandCashReceipt
            '
            Me.columncenter_InvoiceandCashReceipt.DefaultValue = CType(False, Boolean)
            '
            'center_ManualCashRegister
            '
            Me.columncenter_ManualCashRegister.DefaultValue = CType(False, Boolean)
            '
            'center_CheckonInvoice
            '
            Me.columncenter_CheckonInvoice.DefaultValue = CType(False, Boolean)
            '
            'center_PackageWithGeneralProfit
            '
            Me.columncenter_PackageWithGeneralProfit.DefaultValue = CType(False, Boolean)
            '
            'center_NonPackageWithGeneralProfit
            '
            Me.columncenter_NonPackageWithGeneralProfit.DefaultValue = CType(False, Boolean)
            '
            'center_PackageDiscount
            '
            Me.columncenter_PackageDiscount.DefaultValue = CType(0, Byte)
            '
            'center_CurrencyRateImport
            '
            Me.columncenter_CurrencyRateImport.DefaultValue = CType(False, Boolean)
            '
            'center_ReservationStornoInvoiceAdvance
            '
            Me.columncenter_ReservationStornoInvoiceAdvance.DefaultValue = CType(False, Boolean)
            '
            'center_ReservationStornoInvoice
            '
            Me.columncenter_ReservationStornoInvoice.DefaultValue = CType(False, Boolean)
            '
            'center_GenerateAdvanceInvoice
            '
            Me.columncenter_GenerateAdvanceInvoice.DefaultValue = CType(False, Boolean)
            '
            'center_ModulesCode
            '
            Me.columncenter_ModulesCode.DefaultValue = CType(0, Integer)
            '
            'center_EventLogMonth
            '
            Me.columncenter_EventLogMonth.DefaultValue = CType(6, Integer)
            '
            'center_tokeninvtype_UniId
            '
            Me.columncenter_tokeninvtype_UniId.DefaultValue = CType(2, Integer)
            '
            'center_StornoAddReq
            '
            Me.columncenter_StornoAddReq.DefaultValue = CType(False, Boolean)
            '
            'center_DutyNumber
            '
            Me.columncenter_DutyNumber.DefaultValue = CType("", String)
            '
            'center_Collateral
            '
            Me.columncenter_Collateral.DefaultValue = CType("", String)
            '
            'center_ProxyHost
            '
            Me.columncenter_ProxyHost.DefaultValue = CType("", String)
            '
            'center_ProxyPort
            '
            Me.columncenter_ProxyPort.DefaultValue = CType(0, Integer)
            '
            'center_ProxyLogin
            '
            Me.columncenter_ProxyLogin.DefaultValue = CType("", String)
            '
            'center_ProxyPassword
            '
            Me.columncenter_ProxyPassword.DefaultValue = CType("", String)
            '
            'center_FlightTicketImport
            '
            Me.columncenter_FlightTicketImport.DefaultValue = CType(False, Boolean)
            '
            'center_UpdateDir
            '
            Me.columncenter_UpdateDir.DefaultValue = CType("", String)
            '
            'center_TokenCode
            '
            Me.columncenter_TokenCode.DefaultValue = CType(False, Boolean)
            '
            'center_IndividualCatalogCode
            '
            Me.columncenter_IndividualCatalogCode.DefaultValue = CType("", String)
            '
            'center_ReservationRetro
            '
            Me.columncenter_ReservationRetro.DefaultValue = CType(False, Boolean)
            '
            'center_InvoiceClientTransfer
            '
            Me.columncenter_InvoiceClientTransfer.DefaultValue = CType(False, Boolean)
            '
            'center_StornoInvoiceOnResMod
            '
            Me.columncenter_StornoInvoiceOnResMod.DefaultValue = CType(False, Boolean)
            '
            'center_PaymentDeadlineText
            '
            Me.columncenter_PaymentDeadlineText.DefaultValue = CType("", String)
            '
            'center_MediaOnReports
            '
            Me.columncenter_MediaOnReports.DefaultValue = CType(False, Boolean)
            '
            'center_InsuranceInvoiceCopy
            '
            Me.columncenter_InsuranceInvoiceCopy.DefaultValue = CType(0, Integer)
            '
            'center_FlightTicketInvoicing
            '
            Me.columncenter_FlightTicketInvoicing.DefaultValue = CType(True, Boolean)
            '
            'center_StornoDays
            '
            Me.columncenter_StornoDays.DefaultValue = CType(0, Short)
            '
            'center_PaqReqUseContractPrice
            '
            Me.columncenter_PaqReqUseContractPrice.DefaultValue = CType(False, Boolean)
            '
            'center_StornoMustPrint
            '
            Me.columncenter_StornoMustPrint.DefaultValue = CType(False, Boolean)
            '
            'center_TopMargin
            '
            Me.columncenter_TopMargin.DefaultValue = CType(0, Integer)
            '
            'center_BottomMargin
            '
            Me.columncenter_BottomMargin.DefaultValue = CType(0, Integer)
            '
            'center_LeftMargin
            '
            Me.columncenter_LeftMargin.DefaultValue = CType(0, Integer)
            '
            'center_RightMargin
            '
            Me.columncenter_RightMargin.DefaultValue = CType(0, Integer)
            '
            'center_VoucherDouble
            '
            Me.columncenter_VoucherDouble.DefaultValue = CType(False, Boolean)
            '
            'center_TransDayDiff
            '
            Me.columncenter_TransDayDiff.DefaultValue = CType(0, Integer)
            '
            'center_FTinvoiceNumber
            '
            Me.columncenter_FTinvoiceNumber.DefaultValue = CType(False, Boolean)
            '
            'center_FTinvoicePassanger
            '
            Me.columncenter_FTinvoicePassanger.DefaultValue = CType(False, Boolean)
            '
            'center_FTinvoiceRealizeService
            '
            Me.columncenter_FTinvoiceRealizeService.DefaultValue = CType(False, Boolean)
            '
            'center_FTinvoicePretence
            '
            Me.columncenter_FTinvoicePretence.DefaultValue = CType(False, Boolean)
            '
            'center_FTinvoiceAsk
            '
            Me.columncenter_FTinvoiceAsk.DefaultValue = CType(False, Boolean)
            '
            'center_FTRegFeeToPrice
            '
            Me.columncenter_FTRegFeeToPrice.DefaultValue = CType(False, Boolean)
            '
            'center_FTRegFeeToTAX
            '
            Me.columncenter_FTRegFeeToTAX.DefaultValue = CType(False, Boolean)
            '
            'center_FTRegFeeSeparate
            '
            Me.columncenter_FTRegFeeSeparate.DefaultValue = CType(False, Boolean)
            '
            'center_ftpricerealserv_TechId
            '
            Me.columncenter_ftpricerealserv_TechId.DefaultValue = CType(0, Integer)
            '
            'center_fttaxrealserv_TechId
            '
            Me.columncenter_fttaxrealserv_TechId.DefaultValue = CType(0, Integer)
            '
            'center_ftregfeerealserv_TechId
            '
            Me.columncenter_ftregfeerealserv_TechId.DefaultValue = CType(0, Integer)
            '
            'center_fthandlingfeerealserv_TechId
            '
            Me.columncenter_fthandlingfeerealserv_TechId.DefaultValue = CType(0, Integer)
            '
            'center_InvoiceInHeader
            '
            Me.columncenter_InvoiceInHeader.DefaultValue = CType(False, Boolean)
            '
            'center_ServiceCommentOnContract
            '
            Me.columncenter_ServiceCommentOnContract.DefaultValue = CType(False, Boolean)
            '
            'center_CheckSupplierNumber
            '
            Me.columncenter_CheckSupplierNumber.DefaultValue = CType(True, Boolean)
            '
            'center_Accompic_Url
            '
            Me.columncenter_Accompic_Url.DefaultValue = CType("", String)
            '
            'center_PaypromptTextOnReservation
            '
            Me.columncenter_PaypromptTextOnReservation.DefaultValue = CType(True, Boolean)
            '
            'center_inv_PriceIsZero
            '
            Me.columncenter_inv_PriceIsZero.DefaultValue = CType(False, Boolean)
            '
            'center_GenerateInvoiceWithBrokerage
            '
            Me.columncenter_GenerateInvoiceWithBrokerage.DefaultValue = CType(False, Boolean)
            '
            'center_tokenstat_UniId_OnInvoice
            '
            Me.columncenter_tokenstat_UniId_OnInvoice.DefaultValue = CType(0, Integer)
            '
            'center_tokenstat_UniId_OnReceipt
            '
            Me.columncenter_tokenstat_UniId_OnReceipt.DefaultValue = CType(0, Integer)
            '
            'center_FTInvoiceRoute
            '
            Me.columncenter_FTInvoiceRoute.DefaultValue = CType(False, Boolean)
            '
            'center_FTInvoiceComment
            '
            Me.columncenter_FTInvoiceComment.DefaultValue = CType(False, Boolean)
            '
            'center_ftdiscountrealserv_TechId
            '
            Me.columncenter_ftdiscountrealserv_TechId.DefaultValue = CType(0, Integer)
            '
            'center_FTDiscountToPrice
            '
            Me.columncenter_FTDiscountToPrice.DefaultValue = CType(False, Boolean)
            '
            'center_FTDiscountSeparate
            '
            Me.columncenter_FTDiscountSeparate.DefaultValue = CType(False, Boolean)
            '
            'center_UseCorrectionInvoice
            '
            Me.columncenter_UseCorrectionInvoice.DefaultValue = CType(False, Boolean)
            '
            'center_DefaultFT_office_TechId
            '
            Me.columncenter_DefaultFT_office_TechId.DefaultValue = CType(0, Integer)
            '
            'center_ReservationMustInsured
            '
            Me.columncenter_ReservationMustInsured.DefaultValue = CType(False, Boolean)
            '
            'center_InsuranceInvoicePassengerName
            '
            Me.columncenter_InsuranceInvoicePassengerName.DefaultValue = CType(False, Boolean)
            '
            'center_FPinvoiceRealizeService
            '
            Me.columncenter_FPinvoiceRealizeService.DefaultValue = CType(False, Boolean)
            '
            'center_FPinvoiceNumber
            '
            Me.columncenter_FPinvoiceNumber.DefaultValue = CType(False, Boolean)
            '
            'center_FPinvoicePassanger
            '
            Me.columncenter_FPinvoicePassanger.DefaultValue = CType(False, Boolean)
            '
            'center_FPinvoiceAirline
            '
            Me.columncenter_FPinvoiceAirline.DefaultValue = CType(False, Boolean)
            '
            'center_FPinvoiceRoute
            '
            Me.columncenter_FPinvoiceRoute.DefaultValue = CType(False, Boolean)
            '
            'center_FPinvoiceAsk
            '
            Me.columncenter_FPinvoiceAsk.DefaultValue = CType(False, Boolean)
            '
            'center_XAirplusTextOnInvoice
            '
            Me.columncenter_XAirplusTextOnInvoice.DefaultValue = CType("", String)
            '
            'center_RouteToComment
            '
            Me.columncenter_RouteToComment.DefaultValue = CType(False, Boolean)
            '
            'center_NorrivikFrom
            '
            Me.columncenter_NorrivikFrom.DefaultValue = CType("", String)
            '
            'center_NorrivikEmail
            '
            Me.columncenter_NorrivikEmail.DefaultValue = CType("", String)
            '
            'center_NorrivikSubject
            '
            Me.columncenter_NorrivikSubject.DefaultValue = CType("", String)
            '
            'center_VATDetailVisible
            '
            Me.columncenter_VATDetailVisible.DefaultValue = CType(True, Boolean)
        End Sub

    End Class

End Class
