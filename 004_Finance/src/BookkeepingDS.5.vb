' Gives typed, column-by-column access to rows and tables of a DataSet, and this part of the
' partial class covers three pieces. The first is null tests and null setters for the optional
' columns of a cash-receipt row. The second is an event-argument class that pairs a cash-receipt
' row with the DataRowAction that happened to it. The third is a typed table whose single flat row
' carries invoice, currency, currency-rate, insurance-company and invoice-detail columns side by
' side. Rows enter that table through NewRow plus Rows.Add, or through the value-taking overload
' that fills ItemArray by position, and are read back through the integer indexer or the
' enumerator. Clone and CreateInstance make copies produced by the base DataTable come back as
' this table type rather than a plain DataTable.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class BookkeepingDS
    Inherits DataSet

    Partial Public Class istCashReceiptRow
        Inherits DataRow

        ''' <summary>
        ''' Each Is...Null function in this row class asks DataRow.IsNull whether the named column
        ''' currently holds DBNull, so it returns True only for a database null. A stored zero,
        ''' False or empty string all return False. Converting a DBNull value to a number, date or
        ''' string throws InvalidCastException, so check this before reading the raw value.
        ''' </summary>
        Public Function Iscashrec_Price1Null() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_Price1Column)
        End Function

        ''' <summary>
        ''' Each Set...Null sub writes System.Convert.DBNull through the row's default indexer. That
        ''' is the same path as any other value write, so the column's AllowDBNull rule and the
        ''' table's row-change handling apply exactly as they would for an ordinary assignment.
        ''' </summary>
        Public Sub Setcashrec_Price1Null()
            Me(Me.tableistCashReceipt.cashrec_Price1Column) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Price1, Price2 and Price3 are three independent columns; clearing one leaves the other
        ''' two unchanged, and nothing here keeps them in any order or total.
        ''' </summary>
        Public Function Iscashrec_Price2Null() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_Price2Column)
        End Function

        Public Sub Setcashrec_Price2Null()
            Me(Me.tableistCashReceipt.cashrec_Price2Column) = System.Convert.DBNull
        End Sub

        Public Function Iscashrec_Price3Null() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_Price3Column)
        End Function

        Public Sub Setcashrec_Price3Null()
            Me(Me.tableistCashReceipt.cashrec_Price3Column) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The PriceHUF columns are separate from the cashrec_Price columns with the same digit.
        ''' Setcashrec_PriceHUF1Null clears only PriceHUF1 and leaves cashrec_Price1 holding
        ''' whatever it had, so code that wants both empty must clear both.
        ''' </summary>
        Public Function Iscashrec_PriceHUF1Null() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_PriceHUF1Column)
        End Function

        Public Sub Setcashrec_PriceHUF1Null()
            Me(Me.tableistCashReceipt.cashrec_PriceHUF1Column) = System.Convert.DBNull
        End Sub

        Public Function Iscashrec_PriceHUF2Null() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_PriceHUF2Column)
        End Function

        Public Sub Setcashrec_PriceHUF2Null()
            Me(Me.tableistCashReceipt.cashrec_PriceHUF2Column) = System.Convert.DBNull
        End Sub

        Public Function Iscashrec_PriceHUF3Null() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_PriceHUF3Column)
        End Function

        Public Sub Setcashrec_PriceHUF3Null()
            Me(Me.tableistCashReceipt.cashrec_PriceHUF3Column) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' For a column holding another record's identifier, DBNull means "no reference". If the
        ''' table puts a foreign-key constraint on this column, ADO.NET does not check a null child
        ''' value against the parent table.
        ''' </summary>
        Public Function Iscashrec_pretence_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_pretence_UniIdColumn)
        End Function

        Public Sub Setcashrec_pretence_UniIdNull()
            Me(Me.tableistCashReceipt.cashrec_pretence_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' On a flag column, null is a third state separate from False. Iscashrec_PrintedNull
        ''' returns True only for DBNull, so code that treats a missing value as "not printed" must
        ''' test this before converting the value to Boolean.
        ''' </summary>
        Public Function Iscashrec_PrintedNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_PrintedColumn)
        End Function

        Public Sub Setcashrec_PrintedNull()
            Me(Me.tableistCashReceipt.cashrec_PrintedColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The Storno flag follows the same three-state rule as Printed: DBNull, True and False are
        ''' three distinct stored values, and this test separates only the first.
        ''' </summary>
        Public Function Iscashrec_StornoNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_StornoColumn)
        End Function

        Public Sub Setcashrec_StornoNull()
            Me(Me.tableistCashReceipt.cashrec_StornoColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' TransNumber, BankAccountNumber and the Token number columns are each cleared on their
        ''' own; setting one to null has no effect on the others.
        ''' </summary>
        Public Function Iscashrec_TransNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_TransNumberColumn)
        End Function

        Public Sub Setcashrec_TransNumberNull()
            Me(Me.tableistCashReceipt.cashrec_TransNumberColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscashrec_BankAccountNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_BankAccountNumberColumn)
        End Function

        Public Sub Setcashrec_BankAccountNumberNull()
            Me(Me.tableistCashReceipt.cashrec_BankAccountNumberColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscashrec_TokenNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_TokenNumberColumn)
        End Function

        Public Sub Setcashrec_TokenNumberNull()
            Me(Me.tableistCashReceipt.cashrec_TokenNumberColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscashrec_TokenMemberNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_TokenMemberNumberColumn)
        End Function

        Public Sub Setcashrec_TokenMemberNumberNull()
            Me(Me.tableistCashReceipt.cashrec_TokenMemberNumberColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The Delivered flag and DeliveredDate are stored separately. Setcashrec_DeliveredNull
        ''' does not clear the date, and clearing the date does not clear the flag, so a row can be
        ''' left with a date but no flag, or the reverse.
        ''' </summary>
        Public Function Iscashrec_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_DeliveredColumn)
        End Function

        Public Sub Setcashrec_DeliveredNull()
            Me(Me.tableistCashReceipt.cashrec_DeliveredColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscashrec_DeliveredDateNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_DeliveredDateColumn)
        End Function

        Public Sub Setcashrec_DeliveredDateNull()
            Me(Me.tableistCashReceipt.cashrec_DeliveredDateColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' PositionNumber can be cleared on its own; a null here does not imply that any other
        ''' number column in the row is null.
        ''' </summary>
        Public Function Iscashrec_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_PositionNumberColumn)
        End Function

        Public Sub Setcashrec_PositionNumberNull()
            Me(Me.tableistCashReceipt.cashrec_PositionNumberColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscashrec_TokenCardNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_TokenCardNumberColumn)
        End Function

        Public Sub Setcashrec_TokenCardNumberNull()
            Me(Me.tableistCashReceipt.cashrec_TokenCardNumberColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscashrec_TokenLicenseNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_TokenLicenseNumberColumn)
        End Function

        Public Sub Setcashrec_TokenLicenseNumberNull()
            Me(Me.tableistCashReceipt.cashrec_TokenLicenseNumberColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' BankReceiptNumber and BankReceiptDate, like the delivered pair, are cleared
        ''' independently; clearing the number leaves a stored receipt date in place.
        ''' </summary>
        Public Function Iscashrec_BankReceiptNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_BankReceiptNumberColumn)
        End Function

        Public Sub Setcashrec_BankReceiptNumberNull()
            Me(Me.tableistCashReceipt.cashrec_BankReceiptNumberColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscashrec_BankReceiptDateNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_BankReceiptDateColumn)
        End Function

        Public Sub Setcashrec_BankReceiptDateNull()
            Me(Me.tableistCashReceipt.cashrec_BankReceiptDateColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' An empty comment is not a null comment. After assigning "" to this column,
        ''' Iscashrec_CommentNull returns False; only Setcashrec_CommentNull or an explicit DBNull
        ''' write makes it return True.
        ''' </summary>
        Public Function Iscashrec_CommentNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_CommentColumn)
        End Function

        Public Sub Setcashrec_CommentNull()
            Me(Me.tableistCashReceipt.cashrec_CommentColumn) = System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Diagnostics.DebuggerStepThrough()> _
    Public Class istCashReceiptRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Both fields are set only in the constructor and no member writes them again, so each
        ''' argument object always reports the same row and action it was created with.
        ''' </summary>
        Private eventRow As istCashReceiptRow
        Private eventAction As DataRowAction

        ''' <summary>
        ''' The constructor stores the arguments without checking them. A row passed as Nothing is
        ''' kept and later returned as Nothing by Row.
        ''' </summary>
        Public Sub New(ByVal row As istCashReceiptRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Returns the stored reference, not a copy of the row. A handler that writes to the
        ''' returned row changes the live row in its table.
        ''' </summary>
        Public ReadOnly Property Row() As istCashReceiptRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Reports which DataRowAction member (for example Add, Change or Delete) the argument was
        ''' built with; it is exactly the action value passed to the constructor.
        ''' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Diagnostics.DebuggerStepThrough()> _
    Partial Public Class isvBookkeeping_InsuranceInvoiceDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' The four events share one handler delegate type, so a single handler method with that
        ''' signature can be attached to any or all of them.
        ''' </summary>
        Public Event isvBookkeeping_InsuranceInvoiceRowChanging As isvBookkeeping_InsuranceInvoiceRowChangeEventHandler
        Public Event isvBookkeeping_InsuranceInvoiceRowChanged As isvBookkeeping_InsuranceInvoiceRowChangeEventHandler
        Public Event isvBookkeeping_InsuranceInvoiceRowDeleted As isvBookkeeping_InsuranceInvoiceRowChangeEventHandler
        Public Event isvBookkeeping_InsuranceInvoiceRowDeleting As isvBookkeeping_InsuranceInvoiceRowChangeEventHandler

        ''' <summary>
        ''' Each column field holds the DataColumn object for one column of the flat row. The groups
        ''' follow the column-name prefixes: insinv_ first, then curr_, currrate_, insco_ and
        ''' insinvdet_. The same order is used by the value array in the Add overload below.
        ''' </summary>
        Private columninsinv_UniId As DataColumn
        Private columninsinv_SysActive As DataColumn
        Private columninsinv_Name As DataColumn
        Private columninsinv_Postcode As DataColumn
        Private columninsinv_City As DataColumn
        Private columninsinv_Address As DataColumn
        Private columninsinv_country_UniId As DataColumn
        Private columninsinv_MakeOutDate As DataColumn
        Private columninsinv_FulfilmentDateFrom As DataColumn
        Private columninsinv_FulfilmentDateTo As DataColumn
        Private columninsinv_DeadlineDate As DataColumn
        Private columninsinv_PaymentDate As DataColumn
        Private columninsinv_StornoDate As DataColumn
        Private columninsinv_Printed As DataColumn
        Private columninsinv_PrintCount As DataColumn
        Private columninsinv_Storno As DataColumn
        Private columninsinv_Comment As DataColumn
        Private columninsinv_StornoNumber As DataColumn
        Private columninsinv_Number As DataColumn
        Private columninsinv_office_TechId As DataColumn
        Private columninsinv_user_TechId As DataColumn
        Private columninsinv_payment_UniId As DataColumn
        Private columninsinv_Price As DataColumn
        Private columninsinv_insco_TechId As DataColumn
        Private columninsinv_Paid As DataColumn
        Private columninsinv_curr_UniId As DataColumn
        Private columninsinv_Delivered As DataColumn
        Private columninsinv_DeliveredDate As DataColumn
        ''' <summary>
        ''' The curr_ group holds currency columns inside the same flat row as the invoice. Both
        ''' insinv_curr_UniId and curr_UniId exist as separate columns, and nothing in this table
        ''' forces them to be equal.
        ''' </summary>
        Private columncurr_UniId As DataColumn
        Private columncurr_SysActive As DataColumn
        Private columncurr_Name As DataColumn
        Private columncurr_LongName As DataColumn
        Private columncurr_Cent As DataColumn
        ''' <summary>
        ''' The currrate_ group adds rate columns to the row. currrate_curr_UniId is again its own
        ''' column, independent of curr_UniId and insinv_curr_UniId.
        ''' </summary>
        Private columncurrrate_UniId As DataColumn
        Private columncurrrate_SysActive As DataColumn
        Private columncurrrate_curr_UniId As DataColumn
        Private columncurrrate_Date As DataColumn
        Private columncurrrate_Rate As DataColumn
        Private columncurrrate_Amount As DataColumn
        ''' <summary>
        ''' The insco_ group has both insco_UniId and insco_TechId. The invoice columns hold
        ''' insinv_insco_TechId, which is a separate column that this table does not check against
        ''' insco_TechId.
        ''' </summary>
        Private columninsco_UniId As DataColumn
        Private columninsco_TechId As DataColumn
        Private columninsco_SysActive As DataColumn
        Private columninsco_Name As DataColumn
        Private columninsco_CompanyName As DataColumn
        Private columninsco_PostCode As DataColumn
        Private columninsco_city_UniId As DataColumn
        Private columninsco_Address As DataColumn
        Private columninsco_Email As DataColumn
        Private columninsco_Fax As DataColumn
        Private columninsco_Telephone As DataColumn
        Private columninsco_Active As DataColumn
        Private columninsco_InvoiceEnabled As DataColumn
        Private columninsco_InvoiceStorno As DataColumn
        Private columninsco_CenterCode As DataColumn
        Private columninsco_TAXNumber As DataColumn
        ''' <summary>
        ''' The insinvdet_ group adds one detail line per flat row. insinvdet_insinv_UniId is its
        ''' own column alongside insinv_UniId, so an invoice with several details would appear as
        ''' several rows that repeat the invoice columns.
        ''' </summary>
        Private columninsinvdet_UniId As DataColumn
        Private columninsinvdet_TechId As DataColumn
        Private columninsinvdet_SysActive As DataColumn
        Private columninsinvdet_insinv_UniId As DataColumn
        Private columninsinvdet_InsNumber As DataColumn
        Private columninsinvdet_Price As DataColumn
        Private columninsinvdet_Amount As DataColumn
        Private columninsinvdet_Name As DataColumn
        Private columninsinvdet_SumPrice As DataColumn
        Private columninsinvdet_Constant As DataColumn
        Private columninsinvdet_ins_UniId As DataColumn

        ''' <summary>
        ''' Friend, so only code in the same assembly can create the table. The base constructor
        ''' gives the table its fixed name first, and InitClass runs after that on the named table.
        ''' </summary>
        Friend Sub New()
            MyBase.New("isvBookkeeping_InsuranceInvoice")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Builds a table that takes the name and a few settings from an existing table. It copies
        ''' no columns or rows itself, and it reads table.DataSet, so passing a table that belongs
        ''' to no DataSet throws NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive is copied only when the source table overrides its DataSet's value.
            ' When the two match, the new table keeps its own default.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two CultureInfo objects for the
            ' same culture count as equal and no override is set.
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only when the source table overrides its DataSet's
            ' namespace. Otherwise the new table keeps its own value.
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied unconditionally, whether or
            ' not they differ from any default.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Browsable(False) hides Count from designer property grids. The value is just Rows.Count,
        ''' so rows already removed are not counted, while rows that are only marked deleted still
        ''' are.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The Friend column accessors return the stored DataColumn fields unchanged, so within the
        ''' assembly they are used wherever a DataColumn is needed, such as IsNull or indexer calls.
        ''' Each returns Nothing until its field has been assigned.
        ''' </summary>
        Friend ReadOnly Property insinv_UniIdColumn() As DataColumn
            Get
                Return Me.columninsinv_UniId
            End Get
        End Property

        Friend ReadOnly Property insinv_SysActiveColumn() As DataColumn
            Get
                Return Me.columninsinv_SysActive
            End Get
        End Property

        Friend ReadOnly Property insinv_NameColumn() As DataColumn
            Get
                Return Me.columninsinv_Name
            End Get
        End Property

        Friend ReadOnly Property insinv_PostcodeColumn() As DataColumn
            Get
                Return Me.columninsinv_Postcode
            End Get
        End Property

        Friend ReadOnly Property insinv_CityColumn() As DataColumn
            Get
                Return Me.columninsinv_City
            End Get
        End Property

        Friend ReadOnly Property insinv_AddressColumn() As DataColumn
            Get
                Return Me.columninsinv_Address
            End Get
        End Property

        Friend ReadOnly Property insinv_country_UniIdColumn() As DataColumn
            Get
                Return Me.columninsinv_country_UniId
            End Get
        End Property

        Friend ReadOnly Property insinv_MakeOutDateColumn() As DataColumn
            Get
                Return Me.columninsinv_MakeOutDate
            End Get
        End Property

        Friend ReadOnly Property insinv_FulfilmentDateFromColumn() As DataColumn
            Get
                Return Me.columninsinv_FulfilmentDateFrom
            End Get
        End Property

        Friend ReadOnly Property insinv_FulfilmentDateToColumn() As DataColumn
            Get
                Return Me.columninsinv_FulfilmentDateTo
            End Get
        End Property

        Friend ReadOnly Property insinv_DeadlineDateColumn() As DataColumn
            Get
                Return Me.columninsinv_DeadlineDate
            End Get
        End Property

        Friend ReadOnly Property insinv_PaymentDateColumn() As DataColumn
            Get
                Return Me.columninsinv_PaymentDate
            End Get
        End Property

        Friend ReadOnly Property insinv_StornoDateColumn() As DataColumn
            Get
                Return Me.columninsinv_StornoDate
            End Get
        End Property

        Friend ReadOnly Property insinv_PrintedColumn() As DataColumn
            Get
                Return Me.columninsinv_Printed
            End Get
        End Property

        Friend ReadOnly Property insinv_PrintCountColumn() As DataColumn
            Get
                Return Me.columninsinv_PrintCount
            End Get
        End Property

        Friend ReadOnly Property insinv_StornoColumn() As DataColumn
            Get
                Return Me.columninsinv_Storno
            End Get
        End Property

        Friend ReadOnly Property insinv_CommentColumn() As DataColumn
            Get
                Return Me.columninsinv_Comment
            End Get
        End Property

        Friend ReadOnly Property insinv_StornoNumberColumn() As DataColumn
            Get
                Return Me.columninsinv_StornoNumber
            End Get
        End Property

        Friend ReadOnly Property insinv_NumberColumn() As DataColumn
            Get
                Return Me.columninsinv_Number
            End Get
        End Property

        Friend ReadOnly Property insinv_office_TechIdColumn() As DataColumn
            Get
                Return Me.columninsinv_office_TechId
            End Get
        End Property

        Friend ReadOnly Property insinv_user_TechIdColumn() As DataColumn
            Get
                Return Me.columninsinv_user_TechId
            End Get
        End Property

        Friend ReadOnly Property insinv_payment_UniIdColumn() As DataColumn
            Get
                Return Me.columninsinv_payment_UniId
            End Get
        End Property

        Friend ReadOnly Property insinv_PriceColumn() As DataColumn
            Get
                Return Me.columninsinv_Price
            End Get
        End Property

        Friend ReadOnly Property insinv_insco_TechIdColumn() As DataColumn
            Get
                Return Me.columninsinv_insco_TechId
            End Get
        End Property

        Friend ReadOnly Property insinv_PaidColumn() As DataColumn
            Get
                Return Me.columninsinv_Paid
            End Get
        End Property

        Friend ReadOnly Property insinv_curr_UniIdColumn() As DataColumn
            Get
                Return Me.columninsinv_curr_UniId
            End Get
        End Property

        Friend ReadOnly Property insinv_DeliveredColumn() As DataColumn
            Get
                Return Me.columninsinv_Delivered
            End Get
        End Property

        Friend ReadOnly Property insinv_DeliveredDateColumn() As DataColumn
            Get
                Return Me.columninsinv_DeliveredDate
            End Get
        End Property

        ''' <summary>
        ''' Currency column accessors follow the same pattern; each returns its field as stored.
        ''' </summary>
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

        ''' <summary>
        ''' Rate column accessors follow the same pattern.
        ''' </summary>
        Friend ReadOnly Property currrate_UniIdColumn() As DataColumn
            Get
                Return Me.columncurrrate_UniId
            End Get
        End Property

        Friend ReadOnly Property currrate_SysActiveColumn() As DataColumn
            Get
                Return Me.columncurrrate_SysActive
            End Get
        End Property

        Friend ReadOnly Property currrate_curr_UniIdColumn() As DataColumn
            Get
                Return Me.columncurrrate_curr_UniId
            End Get
        End Property

        Friend ReadOnly Property currrate_DateColumn() As DataColumn
            Get
                Return Me.columncurrrate_Date
            End Get
        End Property

        Friend ReadOnly Property currrate_RateColumn() As DataColumn
            Get
                Return Me.columncurrrate_Rate
            End Get
        End Property

        Friend ReadOnly Property currrate_AmountColumn() As DataColumn
            Get
                Return Me.columncurrrate_Amount
            End Get
        End Property

        ''' <summary>
        ''' Insurance-company column accessors follow the same pattern.
        ''' </summary>
        Friend ReadOnly Property insco_UniIdColumn() As DataColumn
            Get
                Return Me.columninsco_UniId
            End Get
        End Property

        Friend ReadOnly Property insco_TechIdColumn() As DataColumn
            Get
                Return Me.columninsco_TechId
            End Get
        End Property

        Friend ReadOnly Property insco_SysActiveColumn() As DataColumn
            Get
                Return Me.columninsco_SysActive
            End Get
        End Property

        Friend ReadOnly Property insco_NameColumn() As DataColumn
            Get
                Return Me.columninsco_Name
            End Get
        End Property

        Friend ReadOnly Property insco_CompanyNameColumn() As DataColumn
            Get
                Return Me.columninsco_CompanyName
            End Get
        End Property

        Friend ReadOnly Property insco_PostCodeColumn() As DataColumn
            Get
                Return Me.columninsco_PostCode
            End Get
        End Property

        Friend ReadOnly Property insco_city_UniIdColumn() As DataColumn
            Get
                Return Me.columninsco_city_UniId
            End Get
        End Property

        Friend ReadOnly Property insco_AddressColumn() As DataColumn
            Get
                Return Me.columninsco_Address
            End Get
        End Property

        Friend ReadOnly Property insco_EmailColumn() As DataColumn
            Get
                Return Me.columninsco_Email
            End Get
        End Property

        Friend ReadOnly Property insco_FaxColumn() As DataColumn
            Get
                Return Me.columninsco_Fax
            End Get
        End Property

        Friend ReadOnly Property insco_TelephoneColumn() As DataColumn
            Get
                Return Me.columninsco_Telephone
            End Get
        End Property

        Friend ReadOnly Property insco_ActiveColumn() As DataColumn
            Get
                Return Me.columninsco_Active
            End Get
        End Property

        Friend ReadOnly Property insco_InvoiceEnabledColumn() As DataColumn
            Get
                Return Me.columninsco_InvoiceEnabled
            End Get
        End Property

        Friend ReadOnly Property insco_InvoiceStornoColumn() As DataColumn
            Get
                Return Me.columninsco_InvoiceStorno
            End Get
        End Property

        Friend ReadOnly Property insco_CenterCodeColumn() As DataColumn
            Get
                Return Me.columninsco_CenterCode
            End Get
        End Property

        Friend ReadOnly Property insco_TAXNumberColumn() As DataColumn
            Get
                Return Me.columninsco_TAXNumber
            End Get
        End Property

        ''' <summary>
        ''' Invoice-detail column accessors follow the same pattern.
        ''' </summary>
        Friend ReadOnly Property insinvdet_UniIdColumn() As DataColumn
            Get
                Return Me.columninsinvdet_UniId
            End Get
        End Property

        Friend ReadOnly Property insinvdet_TechIdColumn() As DataColumn
            Get
                Return Me.columninsinvdet_TechId
            End Get
        End Property

        Friend ReadOnly Property insinvdet_SysActiveColumn() As DataColumn
            Get
                Return Me.columninsinvdet_SysActive
            End Get
        End Property

        Friend ReadOnly Property insinvdet_insinv_UniIdColumn() As DataColumn
            Get
                Return Me.columninsinvdet_insinv_UniId
            End Get
        End Property

        Friend ReadOnly Property insinvdet_InsNumberColumn() As DataColumn
            Get
                Return Me.columninsinvdet_InsNumber
            End Get
        End Property

        Friend ReadOnly Property insinvdet_PriceColumn() As DataColumn
            Get
                Return Me.columninsinvdet_Price
            End Get
        End Property

        Friend ReadOnly Property insinvdet_AmountColumn() As DataColumn
            Get
                Return Me.columninsinvdet_Amount
            End Get
        End Property

        Friend ReadOnly Property insinvdet_NameColumn() As DataColumn
            Get
                Return Me.columninsinvdet_Name
            End Get
        End Property

        Friend ReadOnly Property insinvdet_SumPriceColumn() As DataColumn
            Get
                Return Me.columninsinvdet_SumPrice
            End Get
        End Property

        Friend ReadOnly Property insinvdet_ConstantColumn() As DataColumn
            Get
                Return Me.columninsinvdet_Constant
            End Get
        End Property

        Friend ReadOnly Property insinvdet_ins_UniIdColumn() As DataColumn
            Get
                Return Me.columninsinvdet_ins_UniId
            End Get
        End Property

        ''' <summary>
        ''' Positional access into Rows with a cast to the typed row. An index outside 0 to Count
        ''' minus 1 throws IndexOutOfRangeException from DataRowCollection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As isvBookkeeping_InsuranceInvoiceRow
            Get
                Return CType(Me.Rows(index), isvBookkeeping_InsuranceInvoiceRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a row that already exists. It should come from this table's NewRow and still be
        ''' detached, because Rows.Add throws ArgumentException for a row that already belongs to
        ''' this or another table.
        ''' </summary>
        Public Overloads Sub AddisvBookkeeping_InsuranceInvoiceRow(ByVal row As isvBookkeeping_InsuranceInvoiceRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds one flat row in a single call. Every parameter is a value type
        ''' except the strings, so only the string columns can receive Nothing from this overload.
        ''' currrate_Amount is a Byte, so callers must pass a value from 0 to 255.
        ''' </summary>
        Public Overloads Function AddisvBookkeeping_InsuranceInvoiceRow(ByVal insinv_UniId As Integer, ByVal insinv_SysActive As Boolean, ByVal insinv_Name As String, ByVal insinv_Postcode As String, ByVal insinv_City As String, ByVal insinv_Address As String, ByVal insinv_country_UniId As Integer, ByVal insinv_MakeOutDate As Date, ByVal insinv_FulfilmentDateFrom As Date, ByVal insinv_FulfilmentDateTo As Date, ByVal insinv_DeadlineDate As Date, ByVal insinv_PaymentDate As Date, ByVal insinv_StornoDate As Date, ByVal insinv_Printed As Boolean, ByVal insinv_PrintCount As Integer, ByVal insinv_Storno As Boolean, ByVal insinv_Comment As String, ByVal insinv_StornoNumber As String, ByVal insinv_Number As String, ByVal insinv_office_TechId As Integer, ByVal insinv_user_TechId As Integer, ByVal insinv_payment_UniId As Integer, ByVal insinv_Price As Decimal, ByVal insinv_insco_TechId As Integer, ByVal insinv_Paid As Boolean, ByVal insinv_curr_UniId As Integer, ByVal insinv_Delivered As Boolean, ByVal insinv_DeliveredDate As Date, ByVal curr_UniId As Integer, ByVal curr_SysActive As Boolean, ByVal curr_Name As String, ByVal curr_LongName As String, ByVal curr_Cent As String, ByVal currrate_UniId As Integer, ByVal currrate_SysActive As Boolean, ByVal currrate_curr_UniId As Integer, ByVal currrate_Date As Date, ByVal currrate_Rate As Decimal, ByVal currrate_Amount As Byte, ByVal insco_UniId As Integer, ByVal insco_TechId As Integer, ByVal insco_SysActive As Boolean, ByVal insco_Name As String, ByVal insco_CompanyName As String, ByVal insco_PostCode As String, ByVal insco_city_UniId As Integer, ByVal insco_Address As String, ByVal insco_Email As String, ByVal insco_Fax As String, ByVal insco_Telephone As String, ByVal insco_Active As Boolean, ByVal insco_InvoiceEnabled As Boolean, ByVal insco_InvoiceStorno As Boolean, ByVal insco_CenterCode As String, ByVal insco_TAXNumber As String, ByVal insinvdet_UniId As Integer, ByVal insinvdet_TechId As Integer, ByVal insinvdet_SysActive As Boolean, ByVal insinvdet_insinv_UniId As Integer, ByVal insinvdet_InsNumber As String, ByVal insinvdet_Price As Decimal, ByVal insinvdet_Amount As Integer, ByVal insinvdet_Name As String, ByVal insinvdet_SumPrice As Decimal, ByVal insinvdet_Constant As String, ByVal insinvdet_ins_UniId As Integer) As isvBookkeeping_InsuranceInvoiceRow
            ' NewRow gives a detached row with the table's defaults, so it can be filled before it
            ' joins Rows.
            Dim rowisvBookkeeping_InsuranceInvoiceRow As isvBookkeeping_InsuranceInvoiceRow = CType(Me.NewRow, isvBookkeeping_InsuranceInvoiceRow)
            ' The 66 values map to columns by position, not by name: element 0 goes into column 0,
            ' and so on. If the table's column order changes, this array must change with it, or
            ' values will land in the wrong columns or fail type conversion.
            Dim columnValuesArray() As Object = New Object() {insinv_UniId, insinv_SysActive, insinv_Name, insinv_Postcode, insinv_City, insinv_Address, insinv_country_UniId, insinv_MakeOutDate, insinv_FulfilmentDateFrom, insinv_FulfilmentDateTo, insinv_DeadlineDate, insinv_PaymentDate, insinv_StornoDate, insinv_Printed, insinv_PrintCount, insinv_Storno, insinv_Comment, insinv_StornoNumber, insinv_Number, insinv_office_TechId, insinv_user_TechId, insinv_payment_UniId, insinv_Price, insinv_insco_TechId, insinv_Paid, insinv_curr_UniId, insinv_Delivered, insinv_DeliveredDate, curr_UniId, curr_SysActive, curr_Name, curr_LongName, curr_Cent, currrate_UniId, currrate_SysActive, currrate_curr_UniId, currrate_Date, currrate_Rate, currrate_Amount, insco_UniId, insco_TechId, insco_SysActive, insco_Name, insco_CompanyName, insco_PostCode, insco_city_UniId, insco_Address, insco_Email, insco_Fax, insco_Telephone, insco_Active, insco_InvoiceEnabled, insco_InvoiceStorno, insco_CenterCode, insco_TAXNumber, insinvdet_UniId, insinvdet_TechId, insinvdet_SysActive, insinvdet_insinv_UniId, insinvdet_InsNumber, insinvdet_Price, insinvdet_Amount, insinvdet_Name, insinvdet_SumPrice, insinvdet_Constant, insinvdet_ins_UniId}
            ' ItemArray writes every value in one step. If a value cannot be converted to its
            ' column's type, or the array is longer than the column count, the call throws and the
            ' row is never added.
            rowisvBookkeeping_InsuranceInvoiceRow.ItemArray = columnValuesArray
            ' The row joins the table only here, after it is fully filled. Any constraint failure
            ' raised by Rows.Add leaves the row detached and propagates to the caller.
            Me.Rows.Add(rowisvBookkeeping_InsuranceInvoiceRow)
            Return rowisvBookkeeping_InsuranceInvoiceRow
        End Function

        ''' <summary>
        ''' Returns the non-generic enumerator of Rows, so For Each yields items typed as Object.
        ''' Callers cast each item to isvBookkeeping_InsuranceInvoiceRow to use the typed members.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' MyBase.Clone builds the copy through CreateInstance below, which is why the result can
        ''' be cast to this table type. InitVars is then called on the copy before it is returned,
        ''' and only the schema is cloned, not the rows.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As isvBookkeeping_InsuranceInvoiceDataTable = CType(MyBase.Clone, isvBookkeeping_InsuranceInvoiceDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it needs a new instance of the same type, for example
        ''' during Clone. Returning the parameterless-constructor instance makes those copies keep
        ''' the typed members instead of becoming a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New isvBookkeeping_InsuranceInvoiceDataTable
        End Function

    End Class

End Class
