' Defines, inside the partial UniqueReportDS dataset, a strongly typed DataTable of center
' records. InitClass builds the column schema in a fixed order and makes center_UniId an
' auto-incrementing, read-only primary key. InitVars rebinds the column fields by name to columns
' that already exist, such as those on a clone. Every row the table creates is an istCenterRow
' because NewRowFromBuilder and GetRowType report that type, and the casts in FindBycenter_UniId,
' NewistCenterRow and the row events rely on it. The column fields are state shared between
' InitClass, InitVars and any code that reads them, so both methods must use the same column
' names.
Partial Public Class UniqueReportDS
    Inherits DataSet

    Public Partial Class istCenterDataTable
        Inherits DataTable
        Implements IEnumerable

        ''' <summary>
        ''' Looks up a row by the primary key that InitClass sets on center_UniId. The key array has
        ''' one element because the key has one column, and Rows.Find needs that primary key to
        ''' exist. If no row has the value, Find returns Nothing and the cast passes Nothing
        ''' through, so callers must test the result. For example, with rows keyed 0, 1 and 2,
        ''' asking for 5 returns Nothing rather than raising an error.
        ''' </summary>
        Public Function FindBycenter_UniId(ByVal center_UniId As Integer) As istCenterRow
            ' The cast succeeds for any found row because NewRowFromBuilder builds every row in
            ' this table as an istCenterRow.
            Return CType(Me.Rows.Find(New Object() {center_UniId}), istCenterRow)
        End Function

        ''' <summary>
        ''' Lets For Each run over the table itself, yielding the same rows in the same order as
        ''' Rows. Rows marked Deleted stay in the collection until AcceptChanges, so a loop can meet
        ''' them, and reading their current values throws. Callers that edit the table while looping
        ''' also disturb this enumerator, because it is the Rows collection's own.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base Clone copies only the schema, meaning columns and constraints, into a new table
        ''' from CreateInstance, and copies no data. The clone's own column fields start unset, and
        ''' the next step fills them from the clone's copied columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' The cast holds because CreateInstance below returns an istCenterDataTable, so the
            ' base Clone builds the copy as that type.
            Dim cln As istCenterDataTable = CType(MyBase.Clone, istCenterDataTable)
            ' Without this call the clone's column fields would still be Nothing even though its
            ' Columns collection is complete. Any code that reads them, for example to index a row
            ' by column, would then fail on the copy but not on the original.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The base DataTable calls this when it needs an empty table of the same type, for example
        ''' in Clone. Returning the derived type keeps the typed fields, events and row factory on
        ''' copies.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New istCenterDataTable()
        End Function

        ''' <summary>
        ''' Looks up each column by name in the existing Columns collection and stores it in its
        ''' field, without creating any column. This is the path for a schema that already exists,
        ''' such as a clone, while InitClass is the path that builds the schema. A name lookup that
        ''' finds nothing returns Nothing, so a column missing from the collection or renamed in
        ''' only one method leaves its field as Nothing without any error here. The names must stay
        ''' identical to the strings used in InitClass.
        ''' </summary>
        Friend Sub InitVars()
            ' The key column comes first, matching its position in InitClass. The field is the
            ' same DataColumn object that the primary key constraint refers to, because the lookup
            ' returns the table's own column.
            Me.columncenter_UniId = MyBase.Columns("center_UniId")
            Me.columncenter_TechId = MyBase.Columns("center_TechId")
            Me.columncenter_SysActive = MyBase.Columns("center_SysActive")
            Me.columncenter_MiteNia_UniId = MyBase.Columns("center_MiteNia_UniId")
            Me.columncenter_trag_UniId = MyBase.Columns("center_trag_UniId")
            Me.columncenter_Name = MyBase.Columns("center_Name")
            Me.columncenter_ShortName = MyBase.Columns("center_ShortName")
            Me.columncenter_PostCode = MyBase.Columns("center_PostCode")
            Me.columncenter_City = MyBase.Columns("center_City")
            Me.columncenter_Address = MyBase.Columns("center_Address")
            Me.columncenter_Country = MyBase.Columns("center_Country")
            Me.columncenter_BillPostCode = MyBase.Columns("center_BillPostCode")
            Me.columncenter_BillCity = MyBase.Columns("center_BillCity")
            Me.columncenter_BillAddress = MyBase.Columns("center_BillAddress")
            Me.columncenter_Telephone = MyBase.Columns("center_Telephone")
            Me.columncenter_Fax = MyBase.Columns("center_Fax")
            Me.columncenter_Email = MyBase.Columns("center_Email")
            Me.columncenter_Web = MyBase.Columns("center_Web")
            Me.columncenter_TaxNumber = MyBase.Columns("center_TaxNumber")
            Me.columncenter_EUTaxNumber = MyBase.Columns("center_EUTaxNumber")
            Me.columncenter_Licence = MyBase.Columns("center_Licence")
            Me.columncenter_Date = MyBase.Columns("center_Date")
            Me.columncenter_InvoiceCopy = MyBase.Columns("center_InvoiceCopy")
            Me.columncenter_InvoiceDeadLine = MyBase.Columns("center_InvoiceDeadLine")
            Me.columncenter_GeneralProfit = MyBase.Columns("center_GeneralProfit")
            Me.columncenter_ModifyFee = MyBase.Columns("center_ModifyFee")
            Me.columncenter_CancelFee = MyBase.Columns("center_CancelFee")
            Me.columncenter_StornoFee = MyBase.Columns("center_StornoFee")
            Me.columncenter_StornoNone = MyBase.Columns("center_StornoNone")
            Me.columncenter_StornoInc = MyBase.Columns("center_StornoInc")
            Me.columncenter_StornoAdd = MyBase.Columns("center_StornoAdd")
            Me.columncenter_StornoDateFrom = MyBase.Columns("center_StornoDateFrom")
            Me.columncenter_CurrencyEnabled = MyBase.Columns("center_CurrencyEnabled")
            Me.columncenter_ReceiptRequired = MyBase.Columns("center_ReceiptRequired")
            Me.columncenter_DetailedInvoice = MyBase.Columns("center_DetailedInvoice")
            Me.columncenter_ShowPaymentInvoice = MyBase.Columns("center_ShowPaymentInvoice")
            Me.columncenter_ShowMite = MyBase.Columns("center_ShowMite")
            Me.columncenter_defaultcurrency_UniId = MyBase.Columns("center_defaultcurrency_UniId")
            Me.columncenter_bookkeeper_UniId = MyBase.Columns("center_bookkeeper_UniId")
            Me.columncenter_QUALARAFilePath = MyBase.Columns("center_QUALARAFilePath")
            Me.columncenter_NUraIP = MyBase.Columns("center_NUraIP")
            ' These two columns and center_CompanyLogo are Byte() columns in InitClass, so their
            ' fields refer to binary columns, not text.
            Me.columncenter_NALogin = MyBase.Columns("center_NALogin")
            Me.columncenter_NAPassword = MyBase.Columns("center_NAPassword")
            Me.columncenter_FinancialClose = MyBase.Columns("center_FinancialClose")
            Me.columncenter_CompanyLogo = MyBase.Columns("center_CompanyLogo")
            Me.columncenter_Lock = MyBase.Columns("center_Lock")
            Me.columncenter_VersionMajor = MyBase.Columns("center_VersionMajor")
            Me.columncenter_VersionMinor = MyBase.Columns("center_VersionMinor")
            Me.columncenter_VersionBuild = MyBase.Columns("center_VersionBuild")
            Me.columncenter_PdfFilesPath = MyBase.Columns("center_PdfFilesPath")
            Me.columncenter_BookKeepingMarkDelivered = MyBase.Columns("center_BookKeepingMarkDelivered")
            Me.columncenter_UsePartnerBookingCode = MyBase.Columns("center_UsePartnerBookingCode")
            Me.columncenter_InvoiceAdvance = MyBase.Columns("center_InvoiceAdvance")
            Me.columncenter_InvoicePaymentrequest = MyBase.Columns("center_InvoicePaymentrequest")
            Me.columncenter_InvoiceOppress = MyBase.Columns("center_InvoiceOppress")
            Me.columncenter_InvoiceNumberYearly = MyBase.Columns("center_InvoiceNumberYearly")
            Me.columncenter_CashReceiptNumberYearly = MyBase.Columns("center_CashReceiptNumberYearly")
            Me.columncenter_FinancialCloseDate = MyBase.Columns("center_FinancialCloseDate")
            Me.columncenter_InvoiceMargin = MyBase.Columns("center_InvoiceMargin")
            Me.columncenter_ClientCodeIsNumber = MyBase.Columns("center_ClientCodeIsNumber")
            Me.columncenter_DefaultSupplierCurrency_UniId = MyBase.Columns("center_DefaultSupplierCurrency_UniId")
            Me.columncenter_ReservationDeadline = MyBase.Columns("center_ReservationDeadline")
            Me.columncenter_ReservationConditional = MyBase.Columns("center_ReservationConditional")
            Me.columncenter_ReservationMaxLength = MyBase.Columns("center_ReservationMaxLength")
            Me.columncenter_InvoiceCheckFulFilment = MyBase.Columns("center_InvoiceCheckFulFilment")
            Me.columncenter_GenerateInvoice = MyBase.Columns("center_GenerateInvoice")
            Me.columncenter_GenerateDays = MyBase.Columns("center_GenerateDays")
            Me.columncenter_Ticket = MyBase.Columns("center_Ticket")
            Me.columncenter_Voucher = MyBase.Columns("center_Voucher")
            Me.columncenter_InvoiceWithoutInsurance = MyBase.Columns("center_InvoiceWithoutInsurance")
            Me.columncenter_DetailedAdvanceInvoice = MyBase.Columns("center_DetailedAdvanceInvoice")
            Me.columncenter_InvoiceRequired = MyBase.Columns("center_InvoiceRequired")
            Me.columncenter_UniqueOrder = MyBase.Columns("center_UniqueOrder")
            Me.columncenter_UniqueOrderForm = MyBase.Columns("center_UniqueOrderForm")
            Me.columncenter_UniqueVoucher = MyBase.Columns("center_UniqueVoucher")
            Me.columncenter_UniqueConfirmation = MyBase.Columns("center_UniqueConfirmation")
            Me.columncenter_UniqueRequest = MyBase.Columns("center_UniqueRequest")
            Me.columncenter_CashReceiptandInvoice = MyBase.Columns("center_CashReceiptandInvoice")
            Me.columncenter_InvoiceandCashReceipt = MyBase.Columns("center_InvoiceandCashReceipt")
            Me.columncenter_ManualCashRegister = MyBase.Columns("center_ManualCashRegister")
            Me.columncenter_CheckonInvoice = MyBase.Columns("center_CheckonInvoice")
            Me.columncenter_PackageWithGeneralProfit = MyBase.Columns("center_PackageWithGeneralProfit")
            Me.columncenter_NonPackageWithGeneralProfit = MyBase.Columns("center_NonPackageWithGeneralProfit")
            Me.columncenter_PackageDiscount = MyBase.Columns("center_PackageDiscount")
            Me.columncenter_PaySupplierAfterConfirmed = MyBase.Columns("center_PaySupplierAfterConfirmed")
            Me.columncenter_CurrencyRateImport = MyBase.Columns("center_CurrencyRateImport")
            Me.columncenter_ReservationStornoInvoiceAdvance = MyBase.Columns("center_ReservationStornoInvoiceAdvance")
            Me.columncenter_ReservationStornoInvoice = MyBase.Columns("center_ReservationStornoInvoice")
            Me.columncenter_GenerateAdvanceInvoice = MyBase.Columns("center_GenerateAdvanceInvoice")
            Me.columncenter_ModulesCode = MyBase.Columns("center_ModulesCode")
            Me.columncenter_EventLogMonth = MyBase.Columns("center_EventLogMonth")
            Me.columncenter_tokeninvtype_UniId = MyBase.Columns("center_tokeninvtype_UniId")
            Me.columncenter_StornoAddReq = MyBase.Columns("center_StornoAddReq")
            Me.columncenter_DutyNumber = MyBase.Columns("center_DutyNumber")
            Me.columncenter_Collateral = MyBase.Columns("center_Collateral")
            Me.columncenter_ProxyHost = MyBase.Columns("center_ProxyHost")
            Me.columncenter_ProxyPort = MyBase.Columns("center_ProxyPort")
            Me.columncenter_ProxyLogin = MyBase.Columns("center_ProxyLogin")
            Me.columncenter_ProxyPassword = MyBase.Columns("center_ProxyPassword")
            Me.columncenter_FlightTicketImport = MyBase.Columns("center_FlightTicketImport")
            Me.columncenter_UpdateDir = MyBase.Columns("center_UpdateDir")
            Me.columncenter_TokenCode = MyBase.Columns("center_TokenCode")
            Me.columncenter_IndividualCatalogCode = MyBase.Columns("center_IndividualCatalogCode")
        End Sub

        ''' <summary>
        ''' Builds the schema from nothing. It creates each column with its .NET type and no
        ''' expression, adds it, and then sets the key and null rules. The order of the Add calls
        ''' fixes each column's ordinal, so row ItemArray values and ordinal-based access follow
        ''' this order, with center_UniId at position 0 and center_TechId at 1. MappingType.Element
        ''' makes each column serialize as a child XML element of the row. Inserting a column in the
        ''' middle shifts the ordinals of every column after it.
        ''' </summary>
        Private Sub InitClass()
            ' The column must be typed Integer for the primary key lookup in FindBycenter_UniId.
            ' Find converts the passed key to this type before it matches.
            Me.columncenter_UniId = New DataColumn("center_UniId", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_UniId)
            Me.columncenter_TechId = New DataColumn("center_TechId", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_TechId)
            Me.columncenter_SysActive = New DataColumn("center_SysActive", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_SysActive)
            Me.columncenter_MiteNia_UniId = New DataColumn("center_MiteNia_UniId", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_MiteNia_UniId)
            Me.columncenter_trag_UniId = New DataColumn("center_trag_UniId", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_trag_UniId)
            Me.columncenter_Name = New DataColumn("center_Name", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Name)
            Me.columncenter_ShortName = New DataColumn("center_ShortName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ShortName)
            Me.columncenter_PostCode = New DataColumn("center_PostCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_PostCode)
            Me.columncenter_City = New DataColumn("center_City", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_City)
            Me.columncenter_Address = New DataColumn("center_Address", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Address)
            Me.columncenter_Country = New DataColumn("center_Country", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Country)
            Me.columncenter_BillPostCode = New DataColumn("center_BillPostCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_BillPostCode)
            Me.columncenter_BillCity = New DataColumn("center_BillCity", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_BillCity)
            Me.columncenter_BillAddress = New DataColumn("center_BillAddress", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_BillAddress)
            Me.columncenter_Telephone = New DataColumn("center_Telephone", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Telephone)
            Me.columncenter_Fax = New DataColumn("center_Fax", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Fax)
            Me.columncenter_Email = New DataColumn("center_Email", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Email)
            Me.columncenter_Web = New DataColumn("center_Web", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Web)
            Me.columncenter_TaxNumber = New DataColumn("center_TaxNumber", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_TaxNumber)
            Me.columncenter_EUTaxNumber = New DataColumn("center_EUTaxNumber", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_EUTaxNumber)
            Me.columncenter_Licence = New DataColumn("center_Licence", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Licence)
            Me.columncenter_Date = New DataColumn("center_Date", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Date)
            Me.columncenter_InvoiceCopy = New DataColumn("center_InvoiceCopy", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoiceCopy)
            Me.columncenter_InvoiceDeadLine = New DataColumn("center_InvoiceDeadLine", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoiceDeadLine)
            Me.columncenter_GeneralProfit = New DataColumn("center_GeneralProfit", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_GeneralProfit)
            Me.columncenter_ModifyFee = New DataColumn("center_ModifyFee", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ModifyFee)
            Me.columncenter_CancelFee = New DataColumn("center_CancelFee", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_CancelFee)
            Me.columncenter_StornoFee = New DataColumn("center_StornoFee", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_StornoFee)
            Me.columncenter_StornoNone = New DataColumn("center_StornoNone", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_StornoNone)
            Me.columncenter_StornoInc = New DataColumn("center_StornoInc", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_StornoInc)
            Me.columncenter_StornoAdd = New DataColumn("center_StornoAdd", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_StornoAdd)
            Me.columncenter_StornoDateFrom = New DataColumn("center_StornoDateFrom", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_StornoDateFrom)
            Me.columncenter_CurrencyEnabled = New DataColumn("center_CurrencyEnabled", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_CurrencyEnabled)
            Me.columncenter_ReceiptRequired = New DataColumn("center_ReceiptRequired", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ReceiptRequired)
            Me.columncenter_DetailedInvoice = New DataColumn("center_DetailedInvoice", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_DetailedInvoice)
            Me.columncenter_ShowPaymentInvoice = New DataColumn("center_ShowPaymentInvoice", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ShowPaymentInvoice)
            Me.columncenter_ShowMite = New DataColumn("center_ShowMite", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ShowMite)
            Me.columncenter_defaultcurrency_UniId = New DataColumn("center_defaultcurrency_UniId", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_defaultcurrency_UniId)
            Me.columncenter_bookkeeper_UniId = New DataColumn("center_bookkeeper_UniId", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_bookkeeper_UniId)
            Me.columncenter_QUALARAFilePath = New DataColumn("center_QUALARAFilePath", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_QUALARAFilePath)
            Me.columncenter_NUraIP = New DataColumn("center_NUraIP", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_NUraIP)
            ' Byte() columns hold raw binary values. The row stores whatever array is assigned and
            ' does not convert it to or from a string.
            Me.columncenter_NALogin = New DataColumn("center_NALogin", GetType(Byte()), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_NALogin)
            Me.columncenter_NAPassword = New DataColumn("center_NAPassword", GetType(Byte()), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_NAPassword)
            Me.columncenter_FinancialClose = New DataColumn("center_FinancialClose", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_FinancialClose)
            Me.columncenter_CompanyLogo = New DataColumn("center_CompanyLogo", GetType(Byte()), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_CompanyLogo)
            Me.columncenter_Lock = New DataColumn("center_Lock", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Lock)
            ' The Byte columns, here and later for center_GenerateDays, center_PackageDiscount,
            ' center_EventLogMonth and center_tokeninvtype_UniId, accept only 0 to 255. Assigning
            ' 256 or -1 fails when the value is converted to the column type, so a wider value
            ' needs a different column type here.
            Me.columncenter_VersionMajor = New DataColumn("center_VersionMajor", GetType(Byte), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_VersionMajor)
            Me.columncenter_VersionMinor = New DataColumn("center_VersionMinor", GetType(Byte), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_VersionMinor)
            Me.columncenter_VersionBuild = New DataColumn("center_VersionBuild", GetType(Byte), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_VersionBuild)
            Me.columncenter_PdfFilesPath = New DataColumn("center_PdfFilesPath", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_PdfFilesPath)
            Me.columncenter_BookKeepingMarkDelivered = New DataColumn("center_BookKeepingMarkDelivered", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_BookKeepingMarkDelivered)
            Me.columncenter_UsePartnerBookingCode = New DataColumn("center_UsePartnerBookingCode", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_UsePartnerBookingCode)
            Me.columncenter_InvoiceAdvance = New DataColumn("center_InvoiceAdvance", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoiceAdvance)
            Me.columncenter_InvoicePaymentrequest = New DataColumn("center_InvoicePaymentrequest", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoicePaymentrequest)
            Me.columncenter_InvoiceOppress = New DataColumn("center_InvoiceOppress", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoiceOppress)
            Me.columncenter_InvoiceNumberYearly = New DataColumn("center_InvoiceNumberYearly", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoiceNumberYearly)
            Me.columncenter_CashReceiptNumberYearly = New DataColumn("center_CashReceiptNumberYearly", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_CashReceiptNumberYearly)
            ' Date columns store DateTime values. An unset value is DBNull, not DateTime.MinValue,
            ' because no DefaultValue is given.
            Me.columncenter_FinancialCloseDate = New DataColumn("center_FinancialCloseDate", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_FinancialCloseDate)
            Me.columncenter_InvoiceMargin = New DataColumn("center_InvoiceMargin", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoiceMargin)
            Me.columncenter_ClientCodeIsNumber = New DataColumn("center_ClientCodeIsNumber", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ClientCodeIsNumber)
            Me.columncenter_DefaultSupplierCurrency_UniId = New DataColumn("center_DefaultSupplierCurrency_UniId", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_DefaultSupplierCurrency_UniId)
            Me.columncenter_ReservationDeadline = New DataColumn("center_ReservationDeadline", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ReservationDeadline)
            Me.columncenter_ReservationConditional = New DataColumn("center_ReservationConditional", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ReservationConditional)
            Me.columncenter_ReservationMaxLength = New DataColumn("center_ReservationMaxLength", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ReservationMaxLength)
            Me.columncenter_InvoiceCheckFulFilment = New DataColumn("center_InvoiceCheckFulFilment", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoiceCheckFulFilment)
            Me.columncenter_GenerateInvoice = New DataColumn("center_GenerateInvoice", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_GenerateInvoice)
            Me.columncenter_GenerateDays = New DataColumn("center_GenerateDays", GetType(Byte), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_GenerateDays)
            Me.columncenter_Ticket = New DataColumn("center_Ticket", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Ticket)
            Me.columncenter_Voucher = New DataColumn("center_Voucher", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Voucher)
            Me.columncenter_InvoiceWithoutInsurance = New DataColumn("center_InvoiceWithoutInsurance", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoiceWithoutInsurance)
            Me.columncenter_DetailedAdvanceInvoice = New DataColumn("center_DetailedAdvanceInvoice", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_DetailedAdvanceInvoice)
            Me.columncenter_InvoiceRequired = New DataColumn("center_InvoiceRequired", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoiceRequired)
            Me.columncenter_UniqueOrder = New DataColumn("center_UniqueOrder", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_UniqueOrder)
            Me.columncenter_UniqueOrderForm = New DataColumn("center_UniqueOrderForm", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_UniqueOrderForm)
            Me.columncenter_UniqueVoucher = New DataColumn("center_UniqueVoucher", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_UniqueVoucher)
            Me.columncenter_UniqueConfirmation = New DataColumn("center_UniqueConfirmation", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_UniqueConfirmation)
            Me.columncenter_UniqueRequest = New DataColumn("center_UniqueRequest", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_UniqueRequest)
            Me.columncenter_CashReceiptandInvoice = New DataColumn("center_CashReceiptandInvoice", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_CashReceiptandInvoice)
            Me.columncenter_InvoiceandCashReceipt = New DataColumn("center_InvoiceandCashReceipt", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoiceandCashReceipt)
            Me.columncenter_ManualCashRegister = New DataColumn("center_ManualCashRegister", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ManualCashRegister)
            Me.columncenter_CheckonInvoice = New DataColumn("center_CheckonInvoice", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_CheckonInvoice)
            Me.columncenter_PackageWithGeneralProfit = New DataColumn("center_PackageWithGeneralProfit", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_PackageWithGeneralProfit)
            Me.columncenter_NonPackageWithGeneralProfit = New DataColumn("center_NonPackageWithGeneralProfit", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_NonPackageWithGeneralProfit)
            Me.columncenter_PackageDiscount = New DataColumn("center_PackageDiscount", GetType(Byte), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_PackageDiscount)
            Me.columncenter_PaySupplierAfterConfirmed = New DataColumn("center_PaySupplierAfterConfirmed", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_PaySupplierAfterConfirmed)
            Me.columncenter_CurrencyRateImport = New DataColumn("center_CurrencyRateImport", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_CurrencyRateImport)
            Me.columncenter_ReservationStornoInvoiceAdvance = New DataColumn("center_ReservationStornoInvoiceAdvance", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ReservationStornoInvoiceAdvance)
            Me.columncenter_ReservationStornoInvoice = New DataColumn("center_ReservationStornoInvoice", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ReservationStornoInvoice)
            Me.columncenter_GenerateAdvanceInvoice = New DataColumn("center_GenerateAdvanceInvoice", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_GenerateAdvanceInvoice)
            ' Integer column. Without a DefaultValue a new row holds DBNull here until a value is
            ' set, like every column except the auto-increment key.
            Me.columncenter_ModulesCode = New DataColumn("center_ModulesCode", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ModulesCode)
            Me.columncenter_EventLogMonth = New DataColumn("center_EventLogMonth", GetType(Byte), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_EventLogMonth)
            Me.columncenter_tokeninvtype_UniId = New DataColumn("center_tokeninvtype_UniId", GetType(Byte), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_tokeninvtype_UniId)
            Me.columncenter_StornoAddReq = New DataColumn("center_StornoAddReq", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_StornoAddReq)
            Me.columncenter_DutyNumber = New DataColumn("center_DutyNumber", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_DutyNumber)
            Me.columncenter_Collateral = New DataColumn("center_Collateral", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Collateral)
            Me.columncenter_ProxyHost = New DataColumn("center_ProxyHost", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ProxyHost)
            Me.columncenter_ProxyPort = New DataColumn("center_ProxyPort", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ProxyPort)
            Me.columncenter_ProxyLogin = New DataColumn("center_ProxyLogin", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ProxyLogin)
            Me.columncenter_ProxyPassword = New DataColumn("center_ProxyPassword", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ProxyPassword)
            Me.columncenter_FlightTicketImport = New DataColumn("center_FlightTicketImport", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_FlightTicketImport)
            Me.columncenter_UpdateDir = New DataColumn("center_UpdateDir", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_UpdateDir)
            Me.columncenter_TokenCode = New DataColumn("center_TokenCode", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_TokenCode)
            Me.columncenter_IndividualCatalogCode = New DataColumn("center_IndividualCatalogCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_IndividualCatalogCode)
            ' The True argument makes this unique constraint the table's primary key on
            ' center_UniId, which Rows.Find in FindBycenter_UniId needs. Adding a second row with
            ' a key value already present raises a constraint violation, unless constraints are
            ' switched off at the dataset level.
            Me.Constraints.Add(New UniqueConstraint("UniqueReportDSKey2", New DataColumn() {Me.columncenter_UniId}, True))
            ' New rows get their key from the column's counter rather than from the caller.
            ' AutoIncrementSeed and AutoIncrementStep are left at their defaults of 0 and 1, so
            ' rows created in a fresh table receive 0, then 1, then 2.
            Me.columncenter_UniId.AutoIncrement = True
            ' A row whose key is DBNull cannot be added. With AutoIncrement on, a row from
            ' NewistCenterRow already carries a value, so this rule mostly bites when a null key
            ' arrives from loaded data.
            Me.columncenter_UniId.AllowDBNull = False
            ' Once a row belongs to the table, assigning this column from code throws, so the key
            ' can come only from the auto-increment counter or from loaded data.
            Me.columncenter_UniId.ReadOnly = True
            ' Repeats the uniqueness already enforced by the primary key constraint above. A
            ' duplicate key value is rejected by that same rule whichever setting is checked.
            Me.columncenter_UniId.Unique = True
            ' center_TechId has no default and no auto-increment, so a row from NewistCenterRow
            ' holds DBNull here. Adding such a row before setting center_TechId raises a no-null
            ' error. For example, a new row with only center_Name set is rejected until
            ' center_TechId gets a value.
            Me.columncenter_TechId.AllowDBNull = False
        End Sub

        ''' <summary>
        ''' Creates a detached row with this table's schema, not yet in Rows. The caller fills it
        ''' and then adds it to the table, and only at that point are the null, read-only and key
        ''' rules on the added row enforced. The cast relies on NewRowFromBuilder below.
        ''' </summary>
        Public Function NewistCenterRow() As istCenterRow
            Return CType(Me.NewRow, istCenterRow)
        End Function

        ''' <summary>
        ''' The base DataTable calls this whenever it creates a row, whether through NewRow, loading
        ''' or merging. Every row in the table is therefore an istCenterRow, which is what the CType
        ''' casts in this class depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istCenterRow(builder)
        End Function

        ''' <summary>
        ''' Reports the row type to the base table, which uses it when it builds row arrays. Arrays
        ''' the table returns can then be cast to an istCenterRow array instead of holding plain
        ''' DataRows.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istCenterRow)
        End Function

        ''' <summary>
        ''' Runs after a row change has been applied. The base call raises the standard RowChanged
        ''' event first, so untyped handlers see the change before handlers of the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Wraps the same row and action in the typed event arguments. The cast cannot fail
            ' because every row here is an istCenterRow. e.Action tells handlers whether the row
            ' was added, changed, deleted or committed.
            RaiseEvent istCenterRowChanged(Me, New istCenterRowChangeEvent(CType(e.Row, istCenterRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs before a row change is applied, with the base RowChanging event raised first and
        ''' the typed event second. An exception thrown by either handler propagates out of the call
        ''' that made the change, so the change is not applied.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Handlers receive the typed row together with the pending action, so they can inspect
            ' it before the change takes effect.
            RaiseEvent istCenterRowChanging(Me, New istCenterRowChangeEvent(CType(e.Row, istCenterRow), e.Action))
        End Sub

    End Class

End Class
