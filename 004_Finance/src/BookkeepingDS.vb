' Holds a strongly typed DataSet with one table of center settings, and a row class that exposes
' each column as a typed property. The table's InitClass builds the column schema in a fixed order
' and marks the auto-incremented center_UniId as a unique primary key. Rows are created through
' the base NewRow, which calls the overridden NewRowFromBuilder, so every row in the table is an
' istCenterRow. Each row keeps a reference to its owning table and reads and writes its fields
' through that table's column objects, so the columns must exist before a row is used. The base
' table's change and delete notifications are passed on as typed events that carry the typed row
' and its action.
Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istCenterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Creates each DataColumn, stores it in its field and adds it to Columns, so the order of
        ''' these statements is the order of column ordinals. The key and nullability settings come
        ''' after all columns exist. Every typed row property reads its column through these fields,
        ''' so each field must be set here before rows are read or written.
        ''' </summary>
        Private Sub InitClass()
            ' Nothing as the third argument means the column has no computed expression.
            ' MappingType.Element writes the column as a child element when the DataSet is
            ' serialized to XML. This column gets its key settings at the end of this method.
            Me.columncenter_UniId = New Global.System.Data.DataColumn("center_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_UniId)
            ' TechId is made non-nullable at the end of this method, but it gets no default or
            ' auto-increment, so callers must always assign it.
            Me.columncenter_TechId = New Global.System.Data.DataColumn("center_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_TechId)
            ' No DefaultValue is set for this or any other column here, so a new row holds DBNull
            ' in every column except the auto-incremented key until a value is assigned.
            Me.columncenter_SysActive = New Global.System.Data.DataColumn("center_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_SysActive)
            ' This Integer id column, like the other _UniId columns, has no relation or foreign
            ' key constraint defined here, so the DataSet does not check its values against any
            ' other table.
            Me.columncenter_MiteNia_UniId = New Global.System.Data.DataColumn("center_MiteNia_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_MiteNia_UniId)
            Me.columncenter_trag_UniId = New Global.System.Data.DataColumn("center_trag_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_trag_UniId)
            ' No MaxLength is set on the String columns, so the DataTable itself puts no limit on
            ' their length.
            Me.columncenter_Name = New Global.System.Data.DataColumn("center_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Name)
            Me.columncenter_ShortName = New Global.System.Data.DataColumn("center_ShortName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ShortName)
            Me.columncenter_PostCode = New Global.System.Data.DataColumn("center_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_PostCode)
            Me.columncenter_City = New Global.System.Data.DataColumn("center_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_City)
            Me.columncenter_Address = New Global.System.Data.DataColumn("center_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Address)
            Me.columncenter_Country = New Global.System.Data.DataColumn("center_Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Country)
            Me.columncenter_BillPostCode = New Global.System.Data.DataColumn("center_BillPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_BillPostCode)
            Me.columncenter_BillCity = New Global.System.Data.DataColumn("center_BillCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_BillCity)
            Me.columncenter_BillAddress = New Global.System.Data.DataColumn("center_BillAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_BillAddress)
            Me.columncenter_Telephone = New Global.System.Data.DataColumn("center_Telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Telephone)
            Me.columncenter_Fax = New Global.System.Data.DataColumn("center_Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Fax)
            Me.columncenter_Email = New Global.System.Data.DataColumn("center_Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Email)
            Me.columncenter_Web = New Global.System.Data.DataColumn("center_Web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Web)
            Me.columncenter_TaxNumber = New Global.System.Data.DataColumn("center_TaxNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_TaxNumber)
            Me.columncenter_EUTaxNumber = New Global.System.Data.DataColumn("center_EUTaxNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_EUTaxNumber)
            Me.columncenter_Licence = New Global.System.Data.DataColumn("center_Licence", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Licence)
            ' Date is System.DateTime, so this column stores a full date and time value, not only
            ' a date.
            Me.columncenter_Date = New Global.System.Data.DataColumn("center_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Date)
            Me.columncenter_InvoiceCopy = New Global.System.Data.DataColumn("center_InvoiceCopy", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoiceCopy)
            Me.columncenter_InvoiceDeadLine = New Global.System.Data.DataColumn("center_InvoiceDeadLine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoiceDeadLine)
            ' Decimal keeps money-like amounts exact. For example 0.1 + 0.2 stays 0.3, where
            ' Double would give 0.30000000000000004.
            Me.columncenter_GeneralProfit = New Global.System.Data.DataColumn("center_GeneralProfit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_GeneralProfit)
            Me.columncenter_ModifyFee = New Global.System.Data.DataColumn("center_ModifyFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ModifyFee)
            Me.columncenter_CancelFee = New Global.System.Data.DataColumn("center_CancelFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_CancelFee)
            Me.columncenter_StornoFee = New Global.System.Data.DataColumn("center_StornoFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_StornoFee)
            ' StornoNone, StornoInc and StornoAdd are three independent Boolean columns. Nothing
            ' in this table makes them mutually exclusive, so any combination can be stored.
            Me.columncenter_StornoNone = New Global.System.Data.DataColumn("center_StornoNone", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_StornoNone)
            Me.columncenter_StornoInc = New Global.System.Data.DataColumn("center_StornoInc", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_StornoInc)
            Me.columncenter_StornoAdd = New Global.System.Data.DataColumn("center_StornoAdd", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_StornoAdd)
            ' This date and the three Storno flags above are separate columns, and the table puts
            ' no rule between them.
            Me.columncenter_StornoDateFrom = New Global.System.Data.DataColumn("center_StornoDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_StornoDateFrom)
            Me.columncenter_CurrencyEnabled = New Global.System.Data.DataColumn("center_CurrencyEnabled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_CurrencyEnabled)
            Me.columncenter_ReceiptRequired = New Global.System.Data.DataColumn("center_ReceiptRequired", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ReceiptRequired)
            Me.columncenter_DetailedInvoice = New Global.System.Data.DataColumn("center_DetailedInvoice", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_DetailedInvoice)
            Me.columncenter_ShowPaymentInvoice = New Global.System.Data.DataColumn("center_ShowPaymentInvoice", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ShowPaymentInvoice)
            Me.columncenter_ShowMite = New Global.System.Data.DataColumn("center_ShowMite", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ShowMite)
            ' Currency ids are plain Integers here. The table does not check that they refer to
            ' any existing currency.
            Me.columncenter_defaultcurrency_UniId = New Global.System.Data.DataColumn("center_defaultcurrency_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_defaultcurrency_UniId)
            Me.columncenter_bookkeeper_UniId = New Global.System.Data.DataColumn("center_bookkeeper_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_bookkeeper_UniId)
            Me.columncenter_QUALARAFilePath = New Global.System.Data.DataColumn("center_QUALARAFilePath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_QUALARAFilePath)
            Me.columncenter_NUraIP = New Global.System.Data.DataColumn("center_NUraIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_NUraIP)
            ' These columns hold raw Byte arrays. The table applies no encoding or conversion to
            ' them, so the bytes are stored exactly as assigned.
            Me.columncenter_NALogin = New Global.System.Data.DataColumn("center_NALogin", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_NALogin)
            Me.columncenter_NAPassword = New Global.System.Data.DataColumn("center_NAPassword", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_NAPassword)
            ' FinancialClose and FinancialCloseDate, added further down, are separate columns, and
            ' the table does not require the date to be set when the flag is True.
            Me.columncenter_FinancialClose = New Global.System.Data.DataColumn("center_FinancialClose", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_FinancialClose)
            Me.columncenter_CompanyLogo = New Global.System.Data.DataColumn("center_CompanyLogo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_CompanyLogo)
            Me.columncenter_Lock = New Global.System.Data.DataColumn("center_Lock", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Lock)
            ' Byte columns accept only 0 to 255. For example, assigning 300 to a version part
            ' fails when the row converts the value to Byte.
            Me.columncenter_VersionMajor = New Global.System.Data.DataColumn("center_VersionMajor", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_VersionMajor)
            Me.columncenter_VersionMinor = New Global.System.Data.DataColumn("center_VersionMinor", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_VersionMinor)
            Me.columncenter_VersionBuild = New Global.System.Data.DataColumn("center_VersionBuild", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_VersionBuild)
            Me.columncenter_PdfFilesPath = New Global.System.Data.DataColumn("center_PdfFilesPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_PdfFilesPath)
            Me.columncenter_BookKeepingMarkDelivered = New Global.System.Data.DataColumn("center_BookKeepingMarkDelivered", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_BookKeepingMarkDelivered)
            Me.columncenter_UsePartnerBookingCode = New Global.System.Data.DataColumn("center_UsePartnerBookingCode", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_UsePartnerBookingCode)
            Me.columncenter_InvoiceAdvance = New Global.System.Data.DataColumn("center_InvoiceAdvance", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoiceAdvance)
            Me.columncenter_InvoicePaymentrequest = New Global.System.Data.DataColumn("center_InvoicePaymentrequest", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoicePaymentrequest)
            Me.columncenter_InvoiceOppress = New Global.System.Data.DataColumn("center_InvoiceOppress", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoiceOppress)
            Me.columncenter_InvoiceNumberYearly = New Global.System.Data.DataColumn("center_InvoiceNumberYearly", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoiceNumberYearly)
            Me.columncenter_CashReceiptNumberYearly = New Global.System.Data.DataColumn("center_CashReceiptNumberYearly", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_CashReceiptNumberYearly)
            ' A Date column like StornoDateFrom. It may stay DBNull regardless of the
            ' FinancialClose flag.
            Me.columncenter_FinancialCloseDate = New Global.System.Data.DataColumn("center_FinancialCloseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_FinancialCloseDate)
            Me.columncenter_InvoiceMargin = New Global.System.Data.DataColumn("center_InvoiceMargin", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoiceMargin)
            Me.columncenter_ClientCodeIsNumber = New Global.System.Data.DataColumn("center_ClientCodeIsNumber", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ClientCodeIsNumber)
            Me.columncenter_DefaultSupplierCurrency_UniId = New Global.System.Data.DataColumn("center_DefaultSupplierCurrency_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_DefaultSupplierCurrency_UniId)
            Me.columncenter_ReservationDeadline = New Global.System.Data.DataColumn("center_ReservationDeadline", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ReservationDeadline)
            Me.columncenter_ReservationConditional = New Global.System.Data.DataColumn("center_ReservationConditional", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ReservationConditional)
            Me.columncenter_ReservationMaxLength = New Global.System.Data.DataColumn("center_ReservationMaxLength", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ReservationMaxLength)
            Me.columncenter_InvoiceCheckFulFilment = New Global.System.Data.DataColumn("center_InvoiceCheckFulFilment", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoiceCheckFulFilment)
            Me.columncenter_GenerateInvoice = New Global.System.Data.DataColumn("center_GenerateInvoice", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_GenerateInvoice)
            ' GenerateDays is a Byte, so it can hold at most 255 days and cannot be negative.
            Me.columncenter_GenerateDays = New Global.System.Data.DataColumn("center_GenerateDays", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_GenerateDays)
            Me.columncenter_Ticket = New Global.System.Data.DataColumn("center_Ticket", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Ticket)
            Me.columncenter_Voucher = New Global.System.Data.DataColumn("center_Voucher", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Voucher)
            Me.columncenter_InvoiceWithoutInsurance = New Global.System.Data.DataColumn("center_InvoiceWithoutInsurance", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoiceWithoutInsurance)
            Me.columncenter_DetailedAdvanceInvoice = New Global.System.Data.DataColumn("center_DetailedAdvanceInvoice", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_DetailedAdvanceInvoice)
            Me.columncenter_InvoiceRequired = New Global.System.Data.DataColumn("center_InvoiceRequired", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoiceRequired)
            Me.columncenter_UniqueOrder = New Global.System.Data.DataColumn("center_UniqueOrder", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_UniqueOrder)
            Me.columncenter_UniqueOrderForm = New Global.System.Data.DataColumn("center_UniqueOrderForm", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_UniqueOrderForm)
            Me.columncenter_UniqueVoucher = New Global.System.Data.DataColumn("center_UniqueVoucher", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_UniqueVoucher)
            Me.columncenter_UniqueConfirmation = New Global.System.Data.DataColumn("center_UniqueConfirmation", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_UniqueConfirmation)
            Me.columncenter_UniqueRequest = New Global.System.Data.DataColumn("center_UniqueRequest", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_UniqueRequest)
            ' CashReceiptandInvoice and InvoiceandCashReceipt are two distinct Boolean columns.
            ' The table keeps them independent even though their names use the same words in a
            ' different order.
            Me.columncenter_CashReceiptandInvoice = New Global.System.Data.DataColumn("center_CashReceiptandInvoice", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_CashReceiptandInvoice)
            Me.columncenter_InvoiceandCashReceipt = New Global.System.Data.DataColumn("center_InvoiceandCashReceipt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoiceandCashReceipt)
            Me.columncenter_ManualCashRegister = New Global.System.Data.DataColumn("center_ManualCashRegister", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ManualCashRegister)
            Me.columncenter_CheckonInvoice = New Global.System.Data.DataColumn("center_CheckonInvoice", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_CheckonInvoice)
            Me.columncenter_PackageWithGeneralProfit = New Global.System.Data.DataColumn("center_PackageWithGeneralProfit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_PackageWithGeneralProfit)
            Me.columncenter_NonPackageWithGeneralProfit = New Global.System.Data.DataColumn("center_NonPackageWithGeneralProfit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_NonPackageWithGeneralProfit)
            ' PackageDiscount is a Byte, so it holds only whole numbers from 0 to 255. A
            ' fractional value like 12.5 cannot be stored as is.
            Me.columncenter_PackageDiscount = New Global.System.Data.DataColumn("center_PackageDiscount", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_PackageDiscount)
            Me.columncenter_PaySupplierAfterConfirmed = New Global.System.Data.DataColumn("center_PaySupplierAfterConfirmed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_PaySupplierAfterConfirmed)
            Me.columncenter_CurrencyRateImport = New Global.System.Data.DataColumn("center_CurrencyRateImport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_CurrencyRateImport)
            Me.columncenter_ReservationStornoInvoiceAdvance = New Global.System.Data.DataColumn("center_ReservationStornoInvoiceAdvance", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ReservationStornoInvoiceAdvance)
            Me.columncenter_ReservationStornoInvoice = New Global.System.Data.DataColumn("center_ReservationStornoInvoice", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ReservationStornoInvoice)
            Me.columncenter_GenerateAdvanceInvoice = New Global.System.Data.DataColumn("center_GenerateAdvanceInvoice", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_GenerateAdvanceInvoice)
            ' ModulesCode is a single Integer. The table gives no meaning to its individual
            ' values.
            Me.columncenter_ModulesCode = New Global.System.Data.DataColumn("center_ModulesCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ModulesCode)
            ' EventLogMonth is another Byte column, limited to 0 through 255.
            Me.columncenter_EventLogMonth = New Global.System.Data.DataColumn("center_EventLogMonth", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_EventLogMonth)
            ' Unlike the other _UniId columns, which are Integer, this one is a Byte, so ids above
            ' 255 cannot be stored in it.
            Me.columncenter_tokeninvtype_UniId = New Global.System.Data.DataColumn("center_tokeninvtype_UniId", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_tokeninvtype_UniId)
            Me.columncenter_StornoAddReq = New Global.System.Data.DataColumn("center_StornoAddReq", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_StornoAddReq)
            Me.columncenter_DutyNumber = New Global.System.Data.DataColumn("center_DutyNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_DutyNumber)
            Me.columncenter_Collateral = New Global.System.Data.DataColumn("center_Collateral", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Collateral)
            Me.columncenter_ProxyHost = New Global.System.Data.DataColumn("center_ProxyHost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ProxyHost)
            ' ProxyPort is an Integer with no range applied by the table, so values such as 0 or
            ' 70000 are accepted at this level.
            Me.columncenter_ProxyPort = New Global.System.Data.DataColumn("center_ProxyPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ProxyPort)
            Me.columncenter_ProxyLogin = New Global.System.Data.DataColumn("center_ProxyLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ProxyLogin)
            Me.columncenter_ProxyPassword = New Global.System.Data.DataColumn("center_ProxyPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ProxyPassword)
            Me.columncenter_FlightTicketImport = New Global.System.Data.DataColumn("center_FlightTicketImport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_FlightTicketImport)
            Me.columncenter_UpdateDir = New Global.System.Data.DataColumn("center_UpdateDir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_UpdateDir)
            Me.columncenter_TokenCode = New Global.System.Data.DataColumn("center_TokenCode", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_TokenCode)
            Me.columncenter_IndividualCatalogCode = New Global.System.Data.DataColumn("center_IndividualCatalogCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_IndividualCatalogCode)
            Me.columncenter_ReservationRetro = New Global.System.Data.DataColumn("center_ReservationRetro", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ReservationRetro)
            Me.columncenter_InvoiceClientTransfer = New Global.System.Data.DataColumn("center_InvoiceClientTransfer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoiceClientTransfer)
            Me.columncenter_StornoInvoiceOnResMod = New Global.System.Data.DataColumn("center_StornoInvoiceOnResMod", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_StornoInvoiceOnResMod)
            Me.columncenter_PaymentDeadlineText = New Global.System.Data.DataColumn("center_PaymentDeadlineText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_PaymentDeadlineText)
            Me.columncenter_InsuranceInvoiceCopy = New Global.System.Data.DataColumn("center_InsuranceInvoiceCopy", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InsuranceInvoiceCopy)
            Me.columncenter_MediaOnReports = New Global.System.Data.DataColumn("center_MediaOnReports", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_MediaOnReports)
            Me.columncenter_FlightTicketInvoicing = New Global.System.Data.DataColumn("center_FlightTicketInvoicing", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_FlightTicketInvoicing)
            Me.columncenter_StornoDays = New Global.System.Data.DataColumn("center_StornoDays", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_StornoDays)
            Me.columncenter_PaqReqUseContractPrice = New Global.System.Data.DataColumn("center_PaqReqUseContractPrice", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_PaqReqUseContractPrice)
            Me.columncenter_StornoMustPrint = New Global.System.Data.DataColumn("center_StornoMustPrint", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_StornoMustPrint)
            ' The four margin columns are plain Integers, and the table attaches no unit or range
            ' to them.
            Me.columncenter_TopMargin = New Global.System.Data.DataColumn("center_TopMargin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_TopMargin)
            Me.columncenter_BottomMargin = New Global.System.Data.DataColumn("center_BottomMargin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_BottomMargin)
            Me.columncenter_LeftMargin = New Global.System.Data.DataColumn("center_LeftMargin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_LeftMargin)
            Me.columncenter_RightMargin = New Global.System.Data.DataColumn("center_RightMargin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_RightMargin)
            ' This column is added last and so has the highest ordinal. Inserting a column earlier
            ' in this method shifts the ordinals of every later column for any code that reads
            ' columns by index.
            Me.columncenter_VoucherDouble = New Global.System.Data.DataColumn("center_VoucherDouble", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_VoucherDouble)
            ' The true argument makes this the table's primary key, so PrimaryKey becomes
            ' center_UniId and Rows.Find can look rows up by it. Adding a second row with an
            ' existing center_UniId raises a ConstraintException while constraints are enforced.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("BookkeepingDSKey5", New Global.System.Data.DataColumn() {Me.columncenter_UniId}, true))
            ' New rows take their id from AutoIncrementSeed and AutoIncrementStep. Neither is set
            ' here, so the defaults 0 and 1 apply and locally created ids run 0, 1, 2 and so on.
            Me.columncenter_UniId.AutoIncrement = true
            ' Combined with auto-increment, this means a row can never be added to the table with
            ' a null key.
            Me.columncenter_UniId.AllowDBNull = false
            ' Once a row is in the table, its center_UniId cannot be changed. Assigning it,
            ' including through the row's center_UniId setter, raises a ReadOnlyException.
            Me.columncenter_UniId.ReadOnly = true
            ' The primary key constraint above already makes this column unique, so this setting
            ' does not add a second constraint.
            Me.columncenter_UniId.Unique = true
            ' TechId has neither a default nor auto-increment, so adding a row without first
            ' assigning it raises a NoNullAllowedException.
            Me.columncenter_TechId.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' The base NewRow builds the row through NewRowFromBuilder, so the cast here always
        ''' succeeds. The returned row is detached and joins the table only when it is passed to
        ''' Rows.Add.
        ''' </summary>
        Public Function NewistCenterRow() As istCenterRow
            Return CType(Me.NewRow,istCenterRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a new row object. Overriding it is what
        ''' makes every row of this table an istCenterRow, which the casts in NewistCenterRow and in
        ''' the event overrides rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCenterRow(builder)
        End Function
        
        ''' <summary>
        ''' This must name the same class that NewRowFromBuilder creates, because the base table
        ''' uses it as the element type when it builds typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCenterRow)
        End Function
        
        ''' <summary>
        ''' The base call comes first, so handlers of the untyped RowChanged event run before
        ''' handlers of the typed event. e.Action passes on whether the row was added, changed,
        ''' committed or rolled back. Raising an event that has no handlers does nothing.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCenterRowChanged(Me, New istCenterRowChangeEvent(CType(e.Row,istCenterRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' RowChanging fires before a change is applied. An exception thrown by any handler leaves
        ''' this method and aborts the edit that triggered it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCenterRowChanging(Me, New istCenterRowChangeEvent(CType(e.Row,istCenterRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' This fires after a delete. A row that was only added locally is then detached outright,
        ''' while a row that was loaded stays in the table marked Deleted until AcceptChanges.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCenterRowDeleted(Me, New istCenterRowChangeEvent(CType(e.Row,istCenterRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' This fires before the delete takes place, while the row's current values can still be
        ''' read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCenterRowDeleting(Me, New istCenterRowChangeEvent(CType(e.Row,istCenterRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Unlike Delete, Remove takes the row out of the collection at once, so no Deleted state
        ''' is recorded for a later save. Passing a row that does not belong to this table raises an
        ''' exception.
        ''' </summary>
        Public Sub RemoveistCenterRow(ByVal row As istCenterRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class istCenterRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The base constructor attaches the builder's table, and the table reference is then kept
        ''' typed so each property can reach its column object without casting Table on every
        ''' access. NewRowFromBuilder is the place in this class that calls this constructor.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCenter = CType(Me.Table,istCenterDataTable)
        End Sub
        
        ''' <summary>
        ''' This getter has no DBNull handling because the column is non-nullable and
        ''' auto-incremented, so a row built by this table always holds a value here.
        ''' </summary>
        Public Property center_UniId() As Integer
            Get
                Return CType(Me(Me.tableistCenter.center_UniIdColumn),Integer)
            End Get
            Set
                ' This works on a detached row but raises a ReadOnlyException once the row has
                ' been added, because the column is read-only.
                Me(Me.tableistCenter.center_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' There is no try block here. If TechId is still DBNull, for example on a new detached
        ''' row, the read fails with an InvalidCastException instead of a StrongTypingException.
        ''' </summary>
        Public Property center_TechId() As Integer
            Get
                Return CType(Me(Me.tableistCenter.center_TechIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistCenter.center_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a DBNull makes the conversion fail. That failure is rethrown as a
        ''' StrongTypingException with the original as its inner exception, so callers should test
        ''' the base DataRow.IsNull on the column before reading.
        ''' </summary>
        Public Property center_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException derives from DataException, so a caller that catches
                    ' DataException also catches this case.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' A Boolean cannot be Nothing, so assigning Nothing through this property stores
                ' False, not DBNull. To clear the column, assign DBNull.Value through the base row
                ' indexer.
                Me(Me.tableistCenter.center_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For a null id column the same rule applies. Assigning Nothing through the property
        ''' stores 0, and only the base indexer with DBNull.Value makes the column null again.
        ''' </summary>
        Public Property center_MiteNia_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_MiteNia_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_MiteNia_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same null handling as center_MiteNia_UniId.
        ''' </summary>
        Public Property center_trag_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_trag_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_trag_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String property does not return Nothing or an empty string for a null column.
        ''' Converting DBNull to String fails, so reading a null center_Name throws a
        ''' StrongTypingException.
        ''' </summary>
        Public Property center_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' An empty string is a real value, distinct from DBNull. After assigning "", the
                ' getter returns "" without an exception.
                Me(Me.tableistCenter.center_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This follows the same DBNull rule as center_Name. The table keeps the two names as
        ''' independent columns and does not derive one from the other.
        ''' </summary>
        Public Property center_ShortName() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ShortNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ShortNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
