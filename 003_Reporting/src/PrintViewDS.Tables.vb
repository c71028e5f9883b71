Option Strict Off
Option Explicit On

' Typed tables, rows and events of PrintViewDS that its designer fragments refer to but do not hold,
' written in the same generated style as those fragments.
Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class istCurrencyDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("istCurrency")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCurrencyRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCurrencyRow)
        End Function
        
    End Class
    
    Partial Public Class istCurrencyRow
        Inherits Global.System.Data.DataRow
        
        Private tableistCurrency As istCurrencyDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCurrency = CType(Me.Table,istCurrencyDataTable)
        End Sub
        
    End Class
    
    Partial Public Class istCurrencyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istCurrencyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istCurrencyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvCashReceiptByOfficeCurrencyDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("isvCashReceiptByOfficeCurrency")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvCashReceiptByOfficeCurrencyRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvCashReceiptByOfficeCurrencyRow)
        End Function
        
    End Class
    
    Partial Public Class isvCashReceiptByOfficeCurrencyRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvCashReceiptByOfficeCurrency As isvCashReceiptByOfficeCurrencyDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvCashReceiptByOfficeCurrency = CType(Me.Table,isvCashReceiptByOfficeCurrencyDataTable)
        End Sub
        
    End Class
    
    Partial Public Class isvCashReceiptByOfficeCurrencyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvCashReceiptByOfficeCurrencyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvCashReceiptByOfficeCurrencyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvInvoiceVATDataTable
        
        Private columninv_UniId As Global.System.Data.DataColumn
        
        Private columninv_invtype_UniId As Global.System.Data.DataColumn
        
        Private columninv_paymode_UniId As Global.System.Data.DataColumn
        
        Private columninv_curr_UniId As Global.System.Data.DataColumn
        
        Private columninv_office_UniId As Global.System.Data.DataColumn
        
        Private columninv_center_UniId As Global.System.Data.DataColumn
        
        Private columninv_user_UniId As Global.System.Data.DataColumn
        
        Private columninv_client_UniId As Global.System.Data.DataColumn
        
        Private columninv_res_TechId As Global.System.Data.DataColumn
        
        Private columninv_inv_UniId_Storno As Global.System.Data.DataColumn
        
        Private columninv_inv_UniId_Correction As Global.System.Data.DataColumn
        
        Private columninv_country_UniId As Global.System.Data.DataColumn
        
        Private columninv_Number As Global.System.Data.DataColumn
        
        Private columninv_Name As Global.System.Data.DataColumn
        
        Private columninv_PostCode As Global.System.Data.DataColumn
        
        Private columninv_City As Global.System.Data.DataColumn
        
        Private columninv_Address As Global.System.Data.DataColumn
        
        Private columninv_MakeOutDate As Global.System.Data.DataColumn
        
        Private columninv_FulFilmentDate As Global.System.Data.DataColumn
        
        Private columninv_DeadlineDate As Global.System.Data.DataColumn
        
        Private columninv_PaymentDate As Global.System.Data.DataColumn
        
        Private columninv_TripDateFrom As Global.System.Data.DataColumn
        
        Private columninv_TripDateTo As Global.System.Data.DataColumn
        
        Private columninv_Price As Global.System.Data.DataColumn
        
        Private columninv_PriceHUF As Global.System.Data.DataColumn
        
        Private columninv_CurrRateFulFill As Global.System.Data.DataColumn
        
        Private columninv_CurrRatePayment As Global.System.Data.DataColumn
        
        Private columninv_CommentHeader As Global.System.Data.DataColumn
        
        Private columninv_CommentFooter As Global.System.Data.DataColumn
        
        Private columninv_Printed As Global.System.Data.DataColumn
        
        Private columninv_PrintCount As Global.System.Data.DataColumn
        
        Private columninv_Package As Global.System.Data.DataColumn
        
        Private columninv_StornoDate As Global.System.Data.DataColumn
        
        Private columninv_Delivered As Global.System.Data.DataColumn
        
        Private columninv_DeliveredDate As Global.System.Data.DataColumn
        
        Private columninv_ContractPrice As Global.System.Data.DataColumn
        
        Private columninv_PositionNumber As Global.System.Data.DataColumn
        
        Private columninv_Generated As Global.System.Data.DataColumn
        
        Private columninv_ReportFile As Global.System.Data.DataColumn
        
        Private columninv_Premium As Global.System.Data.DataColumn
        
        Private columninv_lang_UniId As Global.System.Data.DataColumn
        
        Private columninv_client_UniId_Agent As Global.System.Data.DataColumn
        
        Private columninv_VATClosed As Global.System.Data.DataColumn
        
        Private columninv_VATDate As Global.System.Data.DataColumn
        
        Private columninv_ReservationNumber As Global.System.Data.DataColumn
        
        Private columninv_PremiumInvoiceReceived As Global.System.Data.DataColumn
        
        Private columninv_Report As Global.System.Data.DataColumn
        
        Private columninvvat_UniId As Global.System.Data.DataColumn
        
        Private columninvvat_inv_UniId As Global.System.Data.DataColumn
        
        Private columninvvat_vat_UniId As Global.System.Data.DataColumn
        
        Private columninvvat_NetPrice As Global.System.Data.DataColumn
        
        Private columninvvat_VATPrice As Global.System.Data.DataColumn
        
        Private columnvat_UniId As Global.System.Data.DataColumn
        
        Private columnvat_TechId As Global.System.Data.DataColumn
        
        Private columnvat_SysActive As Global.System.Data.DataColumn
        
        Private columnvat_Name As Global.System.Data.DataColumn
        
        Private columnvat_Multiply As Global.System.Data.DataColumn
        
        Private columncurr_UniId As Global.System.Data.DataColumn
        
        Private columncurr_SysActive As Global.System.Data.DataColumn
        
        Private columncurr_Name As Global.System.Data.DataColumn
        
        Private columncurr_LongName As Global.System.Data.DataColumn
        
        Private columncurr_Cent As Global.System.Data.DataColumn
        
        Private columnPenznem As Global.System.Data.DataColumn
        
        Private columnSzamlaAzonosito As Global.System.Data.DataColumn
        
        Private columnAFA As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("isvInvoiceVAT")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Public Event isvInvoiceVATRowChanged As isvInvoiceVATRowChangeEventHandler
        
        Public Event isvInvoiceVATRowChanging As isvInvoiceVATRowChangeEventHandler
        
        Public Event isvInvoiceVATRowDeleted As isvInvoiceVATRowChangeEventHandler
        
        Public Event isvInvoiceVATRowDeleting As isvInvoiceVATRowChangeEventHandler
        
        Friend ReadOnly Property inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_invtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_invtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_paymode_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_office_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_center_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_center_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_user_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_user_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_client_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_client_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property inv_inv_UniId_StornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Storno
            End Get
        End Property
        
        Friend ReadOnly Property inv_inv_UniId_CorrectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Correction
            End Get
        End Property
        
        Friend ReadOnly Property inv_country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_country_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Number
            End Get
        End Property
        
        Friend ReadOnly Property inv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Name
            End Get
        End Property
        
        Friend ReadOnly Property inv_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property inv_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_City
            End Get
        End Property
        
        Friend ReadOnly Property inv_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Address
            End Get
        End Property
        
        Friend ReadOnly Property inv_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_MakeOutDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_FulFilmentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_FulFilmentDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_DeadlineDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_PaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PaymentDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_TripDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_TripDateFrom
            End Get
        End Property
        
        Friend ReadOnly Property inv_TripDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_TripDateTo
            End Get
        End Property
        
        Friend ReadOnly Property inv_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Price
            End Get
        End Property
        
        Friend ReadOnly Property inv_PriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PriceHUF
            End Get
        End Property
        
        Friend ReadOnly Property inv_CurrRateFulFillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CurrRateFulFill
            End Get
        End Property
        
        Friend ReadOnly Property inv_CurrRatePaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CurrRatePayment
            End Get
        End Property
        
        Friend ReadOnly Property inv_CommentHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CommentHeader
            End Get
        End Property
        
        Friend ReadOnly Property inv_CommentFooterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CommentFooter
            End Get
        End Property
        
        Friend ReadOnly Property inv_PrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Printed
            End Get
        End Property
        
        Friend ReadOnly Property inv_PrintCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PrintCount
            End Get
        End Property
        
        Friend ReadOnly Property inv_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Package
            End Get
        End Property
        
        Friend ReadOnly Property inv_StornoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_StornoDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Delivered
            End Get
        End Property
        
        Friend ReadOnly Property inv_DeliveredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_DeliveredDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_ContractPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ContractPrice
            End Get
        End Property
        
        Friend ReadOnly Property inv_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property inv_GeneratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Generated
            End Get
        End Property
        
        Friend ReadOnly Property inv_ReportFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ReportFile
            End Get
        End Property
        
        Friend ReadOnly Property inv_PremiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Premium
            End Get
        End Property
        
        Friend ReadOnly Property inv_lang_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_lang_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_client_UniId_AgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_client_UniId_Agent
            End Get
        End Property
        
        Friend ReadOnly Property inv_VATClosedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_VATClosed
            End Get
        End Property
        
        Friend ReadOnly Property inv_VATDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_VATDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_ReservationNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ReservationNumber
            End Get
        End Property
        
        Friend ReadOnly Property inv_PremiumInvoiceReceivedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PremiumInvoiceReceived
            End Get
        End Property
        
        Friend ReadOnly Property inv_ReportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Report
            End Get
        End Property
        
        Friend ReadOnly Property invvat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvvat_UniId
            End Get
        End Property
        
        Friend ReadOnly Property invvat_inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvvat_inv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property invvat_vat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvvat_vat_UniId
            End Get
        End Property
        
        Friend ReadOnly Property invvat_NetPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvvat_NetPrice
            End Get
        End Property
        
        Friend ReadOnly Property invvat_VATPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvvat_VATPrice
            End Get
        End Property
        
        Friend ReadOnly Property vat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_UniId
            End Get
        End Property
        
        Friend ReadOnly Property vat_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_TechId
            End Get
        End Property
        
        Friend ReadOnly Property vat_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property vat_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_Name
            End Get
        End Property
        
        Friend ReadOnly Property vat_MultiplyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_Multiply
            End Get
        End Property
        
        Friend ReadOnly Property curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property curr_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property
        
        Friend ReadOnly Property curr_LongNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_LongName
            End Get
        End Property
        
        Friend ReadOnly Property curr_CentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Cent
            End Get
        End Property
        
        Friend ReadOnly Property PenznemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenznem
            End Get
        End Property
        
        Friend ReadOnly Property SzamlaAzonositoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSzamlaAzonosito
            End Get
        End Property
        
        Friend ReadOnly Property AFAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAFA
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columninv_UniId = MyBase.Columns("inv_UniId")
            Me.columninv_invtype_UniId = MyBase.Columns("inv_invtype_UniId")
            Me.columninv_paymode_UniId = MyBase.Columns("inv_paymode_UniId")
            Me.columninv_curr_UniId = MyBase.Columns("inv_curr_UniId")
            Me.columninv_office_UniId = MyBase.Columns("inv_office_UniId")
            Me.columninv_center_UniId = MyBase.Columns("inv_center_UniId")
            Me.columninv_user_UniId = MyBase.Columns("inv_user_UniId")
            Me.columninv_client_UniId = MyBase.Columns("inv_client_UniId")
            Me.columninv_res_TechId = MyBase.Columns("inv_res_TechId")
            Me.columninv_inv_UniId_Storno = MyBase.Columns("inv_inv_UniId_Storno")
            Me.columninv_inv_UniId_Correction = MyBase.Columns("inv_inv_UniId_Correction")
            Me.columninv_country_UniId = MyBase.Columns("inv_country_UniId")
            Me.columninv_Number = MyBase.Columns("inv_Number")
            Me.columninv_Name = MyBase.Columns("inv_Name")
            Me.columninv_PostCode = MyBase.Columns("inv_PostCode")
            Me.columninv_City = MyBase.Columns("inv_City")
            Me.columninv_Address = MyBase.Columns("inv_Address")
            Me.columninv_MakeOutDate = MyBase.Columns("inv_MakeOutDate")
            Me.columninv_FulFilmentDate = MyBase.Columns("inv_FulFilmentDate")
            Me.columninv_DeadlineDate = MyBase.Columns("inv_DeadlineDate")
            Me.columninv_PaymentDate = MyBase.Columns("inv_PaymentDate")
            Me.columninv_TripDateFrom = MyBase.Columns("inv_TripDateFrom")
            Me.columninv_TripDateTo = MyBase.Columns("inv_TripDateTo")
            Me.columninv_Price = MyBase.Columns("inv_Price")
            Me.columninv_PriceHUF = MyBase.Columns("inv_PriceHUF")
            Me.columninv_CurrRateFulFill = MyBase.Columns("inv_CurrRateFulFill")
            Me.columninv_CurrRatePayment = MyBase.Columns("inv_CurrRatePayment")
            Me.columninv_CommentHeader = MyBase.Columns("inv_CommentHeader")
            Me.columninv_CommentFooter = MyBase.Columns("inv_CommentFooter")
            Me.columninv_Printed = MyBase.Columns("inv_Printed")
            Me.columninv_PrintCount = MyBase.Columns("inv_PrintCount")
            Me.columninv_Package = MyBase.Columns("inv_Package")
            Me.columninv_StornoDate = MyBase.Columns("inv_StornoDate")
            Me.columninv_Delivered = MyBase.Columns("inv_Delivered")
            Me.columninv_DeliveredDate = MyBase.Columns("inv_DeliveredDate")
            Me.columninv_ContractPrice = MyBase.Columns("inv_ContractPrice")
            Me.columninv_PositionNumber = MyBase.Columns("inv_PositionNumber")
            Me.columninv_Generated = MyBase.Columns("inv_Generated")
            Me.columninv_ReportFile = MyBase.Columns("inv_ReportFile")
            Me.columninv_Premium = MyBase.Columns("inv_Premium")
            Me.columninv_lang_UniId = MyBase.Columns("inv_lang_UniId")
            Me.columninv_client_UniId_Agent = MyBase.Columns("inv_client_UniId_Agent")
            Me.columninv_VATClosed = MyBase.Columns("inv_VATClosed")
            Me.columninv_VATDate = MyBase.Columns("inv_VATDate")
            Me.columninv_ReservationNumber = MyBase.Columns("inv_ReservationNumber")
            Me.columninv_PremiumInvoiceReceived = MyBase.Columns("inv_PremiumInvoiceReceived")
            Me.columninv_Report = MyBase.Columns("inv_Report")
            Me.columninvvat_UniId = MyBase.Columns("invvat_UniId")
            Me.columninvvat_inv_UniId = MyBase.Columns("invvat_inv_UniId")
            Me.columninvvat_vat_UniId = MyBase.Columns("invvat_vat_UniId")
            Me.columninvvat_NetPrice = MyBase.Columns("invvat_NetPrice")
            Me.columninvvat_VATPrice = MyBase.Columns("invvat_VATPrice")
            Me.columnvat_UniId = MyBase.Columns("vat_UniId")
            Me.columnvat_TechId = MyBase.Columns("vat_TechId")
            Me.columnvat_SysActive = MyBase.Columns("vat_SysActive")
            Me.columnvat_Name = MyBase.Columns("vat_Name")
            Me.columnvat_Multiply = MyBase.Columns("vat_Multiply")
            Me.columncurr_UniId = MyBase.Columns("curr_UniId")
            Me.columncurr_SysActive = MyBase.Columns("curr_SysActive")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
            Me.columncurr_LongName = MyBase.Columns("curr_LongName")
            Me.columncurr_Cent = MyBase.Columns("curr_Cent")
            Me.columnPenznem = MyBase.Columns("Penznem")
            Me.columnSzamlaAzonosito = MyBase.Columns("SzamlaAzonosito")
            Me.columnAFA = MyBase.Columns("AFA")
        End Sub
        
    End Class
    
    Partial Public Class isvInvoiceVATRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvInvoiceVATRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvInvoiceVATRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvSupplierVATDataTable
        
        Private columncurr_UniId As Global.System.Data.DataColumn
        
        Private columncurr_SysActive As Global.System.Data.DataColumn
        
        Private columncurr_Name As Global.System.Data.DataColumn
        
        Private columncurr_LongName As Global.System.Data.DataColumn
        
        Private columncurr_Cent As Global.System.Data.DataColumn
        
        Private columnsupp_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_supptype_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_paymode_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_curr_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_office_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_user_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_client_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_res_TechId As Global.System.Data.DataColumn
        
        Private columnsupp_supp_UniId_Storno As Global.System.Data.DataColumn
        
        Private columnsupp_Number As Global.System.Data.DataColumn
        
        Private columnsupp_OriginalNumber As Global.System.Data.DataColumn
        
        Private columnsupp_Name As Global.System.Data.DataColumn
        
        Private columnsupp_PostCode As Global.System.Data.DataColumn
        
        Private columnsupp_City As Global.System.Data.DataColumn
        
        Private columnsupp_Address As Global.System.Data.DataColumn
        
        Private columnsupp_country_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_MakeOutDate As Global.System.Data.DataColumn
        
        Private columnsupp_OriginalMakeOutDate As Global.System.Data.DataColumn
        
        Private columnsupp_FulFilmentDate As Global.System.Data.DataColumn
        
        Private columnsupp_DeadlineDate As Global.System.Data.DataColumn
        
        Private columnsupp_PaymentDate As Global.System.Data.DataColumn
        
        Private columnsupp_TripDateFrom As Global.System.Data.DataColumn
        
        Private columnsupp_TripDateTo As Global.System.Data.DataColumn
        
        Private columnsupp_Price As Global.System.Data.DataColumn
        
        Private columnsupp_PriceHUF As Global.System.Data.DataColumn
        
        Private columnsupp_CurrRateFulFill As Global.System.Data.DataColumn
        
        Private columnsupp_CurrRatePayment As Global.System.Data.DataColumn
        
        Private columnsupp_CommentHeader As Global.System.Data.DataColumn
        
        Private columnsupp_OriginalInvoicePdfFileName As Global.System.Data.DataColumn
        
        Private columnsupp_Package As Global.System.Data.DataColumn
        
        Private columnsupp_StornoDate As Global.System.Data.DataColumn
        
        Private columnsupp_Delivered As Global.System.Data.DataColumn
        
        Private columnsupp_DeliveredDate As Global.System.Data.DataColumn
        
        Private columnsupp_PositionNumber As Global.System.Data.DataColumn
        
        Private columnsupp_Generated As Global.System.Data.DataColumn
        
        Private columnsupp_Premium As Global.System.Data.DataColumn
        
        Private columnsupp_VATClosed As Global.System.Data.DataColumn
        
        Private columnsupp_VATDate As Global.System.Data.DataColumn
        
        Private columnsupp_office_TechId_Cost As Global.System.Data.DataColumn
        
        Private columnsupp_Verified As Global.System.Data.DataColumn
        
        Private columnsupp_pretence_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_Detailed As Global.System.Data.DataColumn
        
        Private columnsupp_VAT_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_NetPrice As Global.System.Data.DataColumn
        
        Private columnsupp_VATPrice As Global.System.Data.DataColumn
        
        Private columnsupp_PremiumPrice As Global.System.Data.DataColumn
        
        Private columnsupp_confirmed_user_TechId As Global.System.Data.DataColumn
        
        Private columnsupp_ConfirmedDate As Global.System.Data.DataColumn
        
        Private columnvat_UniId As Global.System.Data.DataColumn
        
        Private columnvat_TechId As Global.System.Data.DataColumn
        
        Private columnvat_SysActive As Global.System.Data.DataColumn
        
        Private columnvat_Name As Global.System.Data.DataColumn
        
        Private columnvat_Multiply As Global.System.Data.DataColumn
        
        Private columnsuppdet_UniId As Global.System.Data.DataColumn
        
        Private columnsuppdet_supp_UniId As Global.System.Data.DataColumn
        
        Private columnsuppdet_PositionNumber As Global.System.Data.DataColumn
        
        Private columnsuppdet_VAT_UniId As Global.System.Data.DataColumn
        
        Private columnsuppdet_NetPrice As Global.System.Data.DataColumn
        
        Private columnsuppdet_VATPrice As Global.System.Data.DataColumn
        
        Private columnsuppdet_Comment As Global.System.Data.DataColumn
        
        Private columnPenznem As Global.System.Data.DataColumn
        
        Private columnSzamlaAzonosito As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("isvSupplierVAT")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Public Event isvSupplierVATRowChanged As isvSupplierVATRowChangeEventHandler
        
        Public Event isvSupplierVATRowChanging As isvSupplierVATRowChangeEventHandler
        
        Public Event isvSupplierVATRowDeleted As isvSupplierVATRowChangeEventHandler
        
        Public Event isvSupplierVATRowDeleting As isvSupplierVATRowChangeEventHandler
        
        Friend ReadOnly Property curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property curr_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property
        
        Friend ReadOnly Property curr_LongNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_LongName
            End Get
        End Property
        
        Friend ReadOnly Property curr_CentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Cent
            End Get
        End Property
        
        Friend ReadOnly Property supp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_supptype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_supptype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_paymode_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_office_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_user_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_user_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_client_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_client_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property supp_supp_UniId_StornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_supp_UniId_Storno
            End Get
        End Property
        
        Friend ReadOnly Property supp_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Number
            End Get
        End Property
        
        Friend ReadOnly Property supp_OriginalNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_OriginalNumber
            End Get
        End Property
        
        Friend ReadOnly Property supp_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Name
            End Get
        End Property
        
        Friend ReadOnly Property supp_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property supp_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_City
            End Get
        End Property
        
        Friend ReadOnly Property supp_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Address
            End Get
        End Property
        
        Friend ReadOnly Property supp_country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_country_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_MakeOutDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_OriginalMakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_OriginalMakeOutDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_FulFilmentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_FulFilmentDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_DeadlineDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_PaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PaymentDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_TripDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_TripDateFrom
            End Get
        End Property
        
        Friend ReadOnly Property supp_TripDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_TripDateTo
            End Get
        End Property
        
        Friend ReadOnly Property supp_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Price
            End Get
        End Property
        
        Friend ReadOnly Property supp_PriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PriceHUF
            End Get
        End Property
        
        Friend ReadOnly Property supp_CurrRateFulFillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CurrRateFulFill
            End Get
        End Property
        
        Friend ReadOnly Property supp_CurrRatePaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CurrRatePayment
            End Get
        End Property
        
        Friend ReadOnly Property supp_CommentHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CommentHeader
            End Get
        End Property
        
        Friend ReadOnly Property supp_OriginalInvoicePdfFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_OriginalInvoicePdfFileName
            End Get
        End Property
        
        Friend ReadOnly Property supp_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Package
            End Get
        End Property
        
        Friend ReadOnly Property supp_StornoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_StornoDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Delivered
            End Get
        End Property
        
        Friend ReadOnly Property supp_DeliveredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_DeliveredDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property supp_GeneratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Generated
            End Get
        End Property
        
        Friend ReadOnly Property supp_PremiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Premium
            End Get
        End Property
        
        Friend ReadOnly Property supp_VATClosedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATClosed
            End Get
        End Property
        
        Friend ReadOnly Property supp_VATDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_office_TechId_CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_office_TechId_Cost
            End Get
        End Property
        
        Friend ReadOnly Property supp_VerifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Verified
            End Get
        End Property
        
        Friend ReadOnly Property supp_pretence_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_pretence_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_DetailedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Detailed
            End Get
        End Property
        
        Friend ReadOnly Property supp_VAT_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VAT_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_NetPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_NetPrice
            End Get
        End Property
        
        Friend ReadOnly Property supp_VATPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATPrice
            End Get
        End Property
        
    End Class
    
    Partial Public Class isvSupplierVATRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvSupplierVATRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvSupplierVATRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class istVATDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("istVAT")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istVATRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istVATRow)
        End Function
        
    End Class
    
    Partial Public Class istVATRow
        Inherits Global.System.Data.DataRow
        
        Private tableistVAT As istVATDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistVAT = CType(Me.Table,istVATDataTable)
        End Sub
        
    End Class
    
    Partial Public Class istVATRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istVATRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istVATRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class istCurrencyRateDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("istCurrencyRate")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCurrencyRateRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCurrencyRateRow)
        End Function
        
    End Class
    
    Partial Public Class istCurrencyRateRow
        Inherits Global.System.Data.DataRow
        
        Private tableistCurrencyRate As istCurrencyRateDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCurrencyRate = CType(Me.Table,istCurrencyRateDataTable)
        End Sub
        
    End Class
    
    Partial Public Class istCurrencyRateRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istCurrencyRateRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istCurrencyRateRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class istUserDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("istUser")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istUserRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istUserRow)
        End Function
        
    End Class
    
    Partial Public Class istUserRow
        Inherits Global.System.Data.DataRow
        
        Private tableistUser As istUserDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistUser = CType(Me.Table,istUserDataTable)
        End Sub
        
    End Class
    
    Partial Public Class istUserRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istUserRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istUserRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvInvoiceFlightTicketDataTable
        
        Friend Sub New()
            MyBase.New("isvInvoiceFlightTicket")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property LegitarsasagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLegitarsasag
            End Get
        End Property
        
        Friend ReadOnly Property VevoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVevo
            End Get
        End Property
        
        Friend ReadOnly Property ValutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValuta
            End Get
        End Property
        
        Friend ReadOnly Property IrodaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIroda
            End Get
        End Property
        
        Friend ReadOnly Property RepjegySzamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepjegySzam
            End Get
        End Property
        
        Friend ReadOnly Property ft_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property ft_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Type
            End Get
        End Property
        
        Friend ReadOnly Property ft_airlines_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_airlines_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_inv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_MakeOutDate
            End Get
        End Property
        
        Friend ReadOnly Property ft_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Number
            End Get
        End Property
        
        Friend ReadOnly Property ft_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Price
            End Get
        End Property
        
        Friend ReadOnly Property ft_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Discount
            End Get
        End Property
        
        Friend ReadOnly Property ft_DiscountPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_DiscountPercent
            End Get
        End Property
        
        Friend ReadOnly Property ft_SellPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_SellPrice
            End Get
        End Property
        
        Friend ReadOnly Property ft_TAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TAX
            End Get
        End Property
        
        Friend ReadOnly Property ft_TAXExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TAXExtra
            End Get
        End Property
        
        Friend ReadOnly Property ft_PassangerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PassangerName
            End Get
        End Property
        
        Friend ReadOnly Property ft_PassangerTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PassangerType
            End Get
        End Property
        
        Friend ReadOnly Property ft_RouteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Route
            End Get
        End Property
        
        Friend ReadOnly Property ft_destcountry_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_destcountry_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_DistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Distance
            End Get
        End Property
        
        Friend ReadOnly Property ft_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Comment
            End Get
        End Property
        
        Friend ReadOnly Property ft_ExtraPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ExtraPrice
            End Get
        End Property
        
        Friend ReadOnly Property ft_cashrecdet_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_cashrecdet_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_SegmentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Segments
            End Get
        End Property
        
        Friend ReadOnly Property ft_ComissionPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ComissionPercent
            End Get
        End Property
        
        Friend ReadOnly Property ft_ImportFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ImportFile
            End Get
        End Property
        
    End Class
    
    Partial Public Class isvInvoiceFlightTicketRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvInvoiceFlightTicketRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvInvoiceFlightTicketRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvFlightTicketDataTable
        
        Private columnValuta As Global.System.Data.DataColumn
        
        Private columnFizetesiMod As Global.System.Data.DataColumn
        
        Private columnKiallitva As Global.System.Data.DataColumn
        
        Private columncurr_UniId As Global.System.Data.DataColumn
        
        Private columncurr_SysActive As Global.System.Data.DataColumn
        
        Private columncurr_Name As Global.System.Data.DataColumn
        
        Private columncurr_LongName As Global.System.Data.DataColumn
        
        Private columncurr_Cent As Global.System.Data.DataColumn
        
        Private columnairline_UniId As Global.System.Data.DataColumn
        
        Private columnairline_SysActive As Global.System.Data.DataColumn
        
        Private columnairline_Name As Global.System.Data.DataColumn
        
        Private columnairline_BSPCode As Global.System.Data.DataColumn
        
        Private columnairline_QUALARACode As Global.System.Data.DataColumn
        
        Private columnft_UniId As Global.System.Data.DataColumn
        
        Private columnft_SysActive As Global.System.Data.DataColumn
        
        Private columnft_Type As Global.System.Data.DataColumn
        
        Private columnft_airlines_UniId As Global.System.Data.DataColumn
        
        Private columnft_inv_UniId As Global.System.Data.DataColumn
        
        Private columnft_user_TechId As Global.System.Data.DataColumn
        
        Private columnft_office_TechId As Global.System.Data.DataColumn
        
        Private columnft_MakeOutDate As Global.System.Data.DataColumn
        
        Private columnft_Number As Global.System.Data.DataColumn
        
        Private columnft_Price As Global.System.Data.DataColumn
        
        Private columnft_Discount As Global.System.Data.DataColumn
        
        Private columnft_DiscountPercent As Global.System.Data.DataColumn
        
        Private columnft_SellPrice As Global.System.Data.DataColumn
        
        Private columnft_TAX As Global.System.Data.DataColumn
        
        Private columnft_TAXExtra As Global.System.Data.DataColumn
        
        Private columnft_PassangerName As Global.System.Data.DataColumn
        
        Private columnft_PassangerType As Global.System.Data.DataColumn
        
        Private columnft_Route As Global.System.Data.DataColumn
        
        Private columnft_destcountry_UniId As Global.System.Data.DataColumn
        
        Private columnft_Distance As Global.System.Data.DataColumn
        
        Private columnft_Comment As Global.System.Data.DataColumn
        
        Private columnft_ExtraPrice As Global.System.Data.DataColumn
        
        Private columnft_cashrecdet_TechId As Global.System.Data.DataColumn
        
        Private columnft_Segments As Global.System.Data.DataColumn
        
        Private columnft_ComissionPercent As Global.System.Data.DataColumn
        
        Private columnft_ImportFile As Global.System.Data.DataColumn
        
        Private columnft_ImportDate As Global.System.Data.DataColumn
        
        Private columnft_curr_UniId As Global.System.Data.DataColumn
        
        Private columnft_qualara_UniId As Global.System.Data.DataColumn
        
        Private columnft_paymode_UniId As Global.System.Data.DataColumn
        
        Private columnft_NotInvoice As Global.System.Data.DataColumn
        
        Private columnft_ExchangeType As Global.System.Data.DataColumn
        
        Private columnft_RegistrationFee As Global.System.Data.DataColumn
        
        Private columnpaymode_UniId As Global.System.Data.DataColumn
        
        Private columnpaymode_SysActive As Global.System.Data.DataColumn
        
        Private columnpaymode_NameHun As Global.System.Data.DataColumn
        
        Private columnpaymode_NameEng As Global.System.Data.DataColumn
        
        Private columnpaymode_NameGer As Global.System.Data.DataColumn
        
        Private columnpaymode_NameFr As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("isvFlightTicket")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Public Event isvFlightTicketRowChanged As isvFlightTicketRowChangeEventHandler
        
        Public Event isvFlightTicketRowChanging As isvFlightTicketRowChangeEventHandler
        
        Public Event isvFlightTicketRowDeleted As isvFlightTicketRowChangeEventHandler
        
        Public Event isvFlightTicketRowDeleting As isvFlightTicketRowChangeEventHandler
        
    End Class
    
    Partial Public Class isvFlightTicketRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvFlightTicketRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvFlightTicketRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvStockOwnDataTable
        
        Private columnstock_UniId As Global.System.Data.DataColumn
        
        Private columnstock_SysActive As Global.System.Data.DataColumn
        
        Private columnstock_realizeserv_TechId As Global.System.Data.DataColumn
        
        Private columnstock_Name As Global.System.Data.DataColumn
        
        Private columnstock_Price As Global.System.Data.DataColumn
        
        Private columnstock_Sign As Global.System.Data.DataColumn
        
        Private columnstock_MinLimit As Global.System.Data.DataColumn
        
        Private columnstock_Active As Global.System.Data.DataColumn
        
        Private columnstock_Date As Global.System.Data.DataColumn
        
        Private columnstock_Type As Global.System.Data.DataColumn
        
        Private columnstock_Shopper As Global.System.Data.DataColumn
        
        Private columnstock_SupplyPrice As Global.System.Data.DataColumn
        
        Private columnstock_client_TechId As Global.System.Data.DataColumn
        
        Private columnstockown_UniId As Global.System.Data.DataColumn
        
        Private columnstockown_SysActive As Global.System.Data.DataColumn
        
        Private columnstockown_office_TechId As Global.System.Data.DataColumn
        
        Private columnstockown_stock_UniId As Global.System.Data.DataColumn
        
        Private columnstockown_Amount As Global.System.Data.DataColumn
        
        Private columnoffice_UniId As Global.System.Data.DataColumn
        
        Private columnoffice_TechId As Global.System.Data.DataColumn
        
        Private columnoffice_SysActive As Global.System.Data.DataColumn
        
        Private columnoffice_center_TechId As Global.System.Data.DataColumn
        
        Private columnoffice_Name As Global.System.Data.DataColumn
        
        Private columnoffice_PostCode As Global.System.Data.DataColumn
        
        Private columnoffice_City As Global.System.Data.DataColumn
        
        Private columnoffice_Address As Global.System.Data.DataColumn
        
        Private columnoffice_Telephone As Global.System.Data.DataColumn
        
        Private columnoffice_Fax As Global.System.Data.DataColumn
        
        Private columnoffice_Email As Global.System.Data.DataColumn
        
        Private columnoffice_Contact As Global.System.Data.DataColumn
        
        Private columnoffice_NUCode As Global.System.Data.DataColumn
        
        Private columnoffice_IATA As Global.System.Data.DataColumn
        
        Private columnoffice_Active As Global.System.Data.DataColumn
        
        Private columnoffice_QUALARA_UniId As Global.System.Data.DataColumn
        
        Private columnoffice_trag_UniId As Global.System.Data.DataColumn
        
        Private columnIroda As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("isvStockOwn")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Public Event isvStockOwnRowChanged As isvStockOwnRowChangeEventHandler
        
        Public Event isvStockOwnRowChanging As isvStockOwnRowChangeEventHandler
        
        Public Event isvStockOwnRowDeleted As isvStockOwnRowChangeEventHandler
        
        Public Event isvStockOwnRowDeleting As isvStockOwnRowChangeEventHandler
        
        Friend ReadOnly Property stock_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_UniId
            End Get
        End Property
        
        Friend ReadOnly Property stock_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property stock_realizeserv_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_realizeserv_TechId
            End Get
        End Property
        
        Friend ReadOnly Property stock_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_Name
            End Get
        End Property
        
        Friend ReadOnly Property stock_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_Price
            End Get
        End Property
        
        Friend ReadOnly Property stock_SignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_Sign
            End Get
        End Property
        
        Friend ReadOnly Property stock_MinLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_MinLimit
            End Get
        End Property
        
        Friend ReadOnly Property stock_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_Active
            End Get
        End Property
        
        Friend ReadOnly Property stock_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_Date
            End Get
        End Property
        
        Friend ReadOnly Property stock_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_Type
            End Get
        End Property
        
        Friend ReadOnly Property stock_ShopperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_Shopper
            End Get
        End Property
        
        Friend ReadOnly Property stock_SupplyPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_SupplyPrice
            End Get
        End Property
        
        Friend ReadOnly Property stock_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_client_TechId
            End Get
        End Property
        
        Friend ReadOnly Property stockown_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockown_UniId
            End Get
        End Property
        
        Friend ReadOnly Property stockown_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockown_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property stockown_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockown_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property stockown_stock_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockown_stock_UniId
            End Get
        End Property
        
        Friend ReadOnly Property stockown_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockown_Amount
            End Get
        End Property
        
        Friend ReadOnly Property office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property office_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property office_center_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_center_TechId
            End Get
        End Property
        
        Friend ReadOnly Property office_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Name
            End Get
        End Property
        
        Friend ReadOnly Property office_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property office_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_City
            End Get
        End Property
        
        Friend ReadOnly Property office_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Address
            End Get
        End Property
        
        Friend ReadOnly Property office_TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Telephone
            End Get
        End Property
        
        Friend ReadOnly Property office_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Fax
            End Get
        End Property
        
        Friend ReadOnly Property office_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Email
            End Get
        End Property
        
        Friend ReadOnly Property office_ContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Contact
            End Get
        End Property
        
        Friend ReadOnly Property office_NUCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_NUCode
            End Get
        End Property
        
        Friend ReadOnly Property office_IATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_IATA
            End Get
        End Property
        
        Friend ReadOnly Property office_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Active
            End Get
        End Property
        
        Friend ReadOnly Property office_QUALARA_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_QUALARA_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_trag_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_trag_UniId
            End Get
        End Property
        
        Friend ReadOnly Property IrodaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIroda
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnstock_UniId = MyBase.Columns("stock_UniId")
            Me.columnstock_SysActive = MyBase.Columns("stock_SysActive")
            Me.columnstock_realizeserv_TechId = MyBase.Columns("stock_realizeserv_TechId")
            Me.columnstock_Name = MyBase.Columns("stock_Name")
            Me.columnstock_Price = MyBase.Columns("stock_Price")
            Me.columnstock_Sign = MyBase.Columns("stock_Sign")
            Me.columnstock_MinLimit = MyBase.Columns("stock_MinLimit")
            Me.columnstock_Active = MyBase.Columns("stock_Active")
            Me.columnstock_Date = MyBase.Columns("stock_Date")
            Me.columnstock_Type = MyBase.Columns("stock_Type")
            Me.columnstock_Shopper = MyBase.Columns("stock_Shopper")
            Me.columnstock_SupplyPrice = MyBase.Columns("stock_SupplyPrice")
            Me.columnstock_client_TechId = MyBase.Columns("stock_client_TechId")
            Me.columnstockown_UniId = MyBase.Columns("stockown_UniId")
            Me.columnstockown_SysActive = MyBase.Columns("stockown_SysActive")
            Me.columnstockown_office_TechId = MyBase.Columns("stockown_office_TechId")
            Me.columnstockown_stock_UniId = MyBase.Columns("stockown_stock_UniId")
            Me.columnstockown_Amount = MyBase.Columns("stockown_Amount")
            Me.columnoffice_UniId = MyBase.Columns("office_UniId")
            Me.columnoffice_TechId = MyBase.Columns("office_TechId")
            Me.columnoffice_SysActive = MyBase.Columns("office_SysActive")
            Me.columnoffice_center_TechId = MyBase.Columns("office_center_TechId")
            Me.columnoffice_Name = MyBase.Columns("office_Name")
            Me.columnoffice_PostCode = MyBase.Columns("office_PostCode")
            Me.columnoffice_City = MyBase.Columns("office_City")
            Me.columnoffice_Address = MyBase.Columns("office_Address")
            Me.columnoffice_Telephone = MyBase.Columns("office_Telephone")
            Me.columnoffice_Fax = MyBase.Columns("office_Fax")
            Me.columnoffice_Email = MyBase.Columns("office_Email")
            Me.columnoffice_Contact = MyBase.Columns("office_Contact")
            Me.columnoffice_NUCode = MyBase.Columns("office_NUCode")
            Me.columnoffice_IATA = MyBase.Columns("office_IATA")
            Me.columnoffice_Active = MyBase.Columns("office_Active")
            Me.columnoffice_QUALARA_UniId = MyBase.Columns("office_QUALARA_UniId")
            Me.columnoffice_trag_UniId = MyBase.Columns("office_trag_UniId")
            Me.columnIroda = MyBase.Columns("Iroda")
        End Sub
        
    End Class
    
    Partial Public Class isvStockOwnRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvStockOwnRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvStockOwnRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvTransportContDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("isvTransportCont")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvTransportContRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvTransportContRow)
        End Function
        
    End Class
    
    Partial Public Class isvTransportContRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvTransportCont As isvTransportContDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvTransportCont = CType(Me.Table,isvTransportContDataTable)
        End Sub
        
    End Class
    
    Partial Public Class isvTransportContRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvTransportContRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvTransportContRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvStockMoveDataTable
        
        Private columnstockmove_UniId As Global.System.Data.DataColumn
        
        Private columnstockmove_stock_UniId As Global.System.Data.DataColumn
        
        Private columnstockmove_stockmovetype_UniId As Global.System.Data.DataColumn
        
        Private columnstockmove_office_TechId As Global.System.Data.DataColumn
        
        Private columnstockmove_user_TechId As Global.System.Data.DataColumn
        
        Private columnstockmove_Date As Global.System.Data.DataColumn
        
        Private columnstockmove_Amount As Global.System.Data.DataColumn
        
        Private columnstockmove_Comment As Global.System.Data.DataColumn
        
        Private columnstock_UniId As Global.System.Data.DataColumn
        
        Private columnstock_TechId As Global.System.Data.DataColumn
        
        Private columnstock_SysActive As Global.System.Data.DataColumn
        
        Private columnstock_realizeserv_TechId As Global.System.Data.DataColumn
        
        Private columnstock_Name As Global.System.Data.DataColumn
        
        Private columnstock_Price As Global.System.Data.DataColumn
        
        Private columnstock_Sign As Global.System.Data.DataColumn
        
        Private columnstock_MinLimit As Global.System.Data.DataColumn
        
        Private columnstock_Active As Global.System.Data.DataColumn
        
        Private columnstock_Date As Global.System.Data.DataColumn
        
        Private columnstock_Type As Global.System.Data.DataColumn
        
        Private columnstock_Shopper As Global.System.Data.DataColumn
        
        Private columnstock_SupplyPrice As Global.System.Data.DataColumn
        
        Private columnstock_client_TechId As Global.System.Data.DataColumn
        
        Private columnstockmovetype_UniId As Global.System.Data.DataColumn
        
        Private columnstockmovetype_SysActive As Global.System.Data.DataColumn
        
        Private columnstockmovetype_Name As Global.System.Data.DataColumn
        
        Private columnstockmovetype_Sign As Global.System.Data.DataColumn
        
        Private columnIroda As Global.System.Data.DataColumn
        
        Private columnoffice_name As Global.System.Data.DataColumn
        
        Private columnuser_TechId As Global.System.Data.DataColumn
        
        Private columnuser_Name As Global.System.Data.DataColumn
        
        Private columnDatum As Global.System.Data.DataColumn
        
        Private columnCikk As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("isvStockMove")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property stockmove_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockmove_UniId
            End Get
        End Property
        
        Friend ReadOnly Property stockmove_stock_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockmove_stock_UniId
            End Get
        End Property
        
        Friend ReadOnly Property stockmove_stockmovetype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockmove_stockmovetype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property stockmove_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockmove_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property stockmove_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockmove_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property stockmove_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockmove_Date
            End Get
        End Property
        
        Friend ReadOnly Property stockmove_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockmove_Amount
            End Get
        End Property
        
        Friend ReadOnly Property stockmove_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockmove_Comment
            End Get
        End Property
        
        Friend ReadOnly Property stock_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_UniId
            End Get
        End Property
        
        Friend ReadOnly Property stock_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_TechId
            End Get
        End Property
        
    End Class
    
    Partial Public Class isvStockMoveRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvStockMoveRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvStockMoveRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvUserRulesDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("isvUserRules")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvUserRulesRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvUserRulesRow)
        End Function
        
    End Class
    
    Partial Public Class isvUserRulesRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvUserRules As isvUserRulesDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvUserRules = CType(Me.Table,isvUserRulesDataTable)
        End Sub
        
    End Class
    
    Partial Public Class isvUserRulesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvUserRulesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvUserRulesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvListForm_ClientDataTable
        
        Private columncountry_UniId As Global.System.Data.DataColumn
        
        Private columncountry_SysActive As Global.System.Data.DataColumn
        
        Private columncountry_NameHun As Global.System.Data.DataColumn
        
        Private columncountry_cont_UniId As Global.System.Data.DataColumn
        
        Private columncountry_EU As Global.System.Data.DataColumn
        
        Private columncountry_TelPrefix As Global.System.Data.DataColumn
        
        Private columncountry_IsHungary As Global.System.Data.DataColumn
        
        Private columncountry_Code As Global.System.Data.DataColumn
        
        Private columncountry_curr_UniId As Global.System.Data.DataColumn
        
        Private columnclient_UniId As Global.System.Data.DataColumn
        
        Private columnclient_TechId As Global.System.Data.DataColumn
        
        Private columnclient_SysActive As Global.System.Data.DataColumn
        
        Private columnclient_office_TechId As Global.System.Data.DataColumn
        
        Private columnclient_user_TechId As Global.System.Data.DataColumn
        
        Private columnclient_clienttype_UniId As Global.System.Data.DataColumn
        
        Private columnclient_country_UniId As Global.System.Data.DataColumn
        
        Private columnclient_trag_UniId As Global.System.Data.DataColumn
        
        Private columnclient_Name As Global.System.Data.DataColumn
        
        Private columnclient_CompressedName As Global.System.Data.DataColumn
        
        Private columnclient_Code As Global.System.Data.DataColumn
        
        Private columnclient_Date As Global.System.Data.DataColumn
        
        Private columnclient_KeepBookingClientCode As Global.System.Data.DataColumn
        
        Private columnclient_Active As Global.System.Data.DataColumn
        
        Private columnclient_TAXNumber As Global.System.Data.DataColumn
        
        Private columnclient_BankName As Global.System.Data.DataColumn
        
        Private columnclient_Client As Global.System.Data.DataColumn
        
        Private columnclient_Supplier As Global.System.Data.DataColumn
        
        Private columnclient_ClientBookingCode As Global.System.Data.DataColumn
        
        Private columnclient_SupplierBookingCode As Global.System.Data.DataColumn
        
        Private columnclient_Organizer As Global.System.Data.DataColumn
        
        Private columnclient_Reseller As Global.System.Data.DataColumn
        
        Private columnclient_OrganizerAgent As Global.System.Data.DataColumn
        
        Private columnclient_OrganizerConsignee As Global.System.Data.DataColumn
        
        Private columnclient_OrganizerMixed As Global.System.Data.DataColumn
        
        Private columnclient_ResellerAgent As Global.System.Data.DataColumn
        
        Private columnclient_ResellerConsignee As Global.System.Data.DataColumn
        
        Private columnclient_ResellerMixed As Global.System.Data.DataColumn
        
        Private columnclient_Representation As Global.System.Data.DataColumn
        
        Private columnclient_client_TechId As Global.System.Data.DataColumn
        
        Private columnclient_Comment As Global.System.Data.DataColumn
        
        Private columnclient_B2C As Global.System.Data.DataColumn
        
        Private columnclient_B2B As Global.System.Data.DataColumn
        
        Private columnclienttype_UniId As Global.System.Data.DataColumn
        
        Private columnclienttype_SysActive As Global.System.Data.DataColumn
        
        Private columnclienttype_Name As Global.System.Data.DataColumn
        
        Private columnavail_UniId As Global.System.Data.DataColumn
        
        Private columnavail_AvailType As Global.System.Data.DataColumn
        
        Private columnavail_ForeignTable As Global.System.Data.DataColumn
        
        Private columnavail_ForeignId As Global.System.Data.DataColumn
        
        Private columnavail_PostCode As Global.System.Data.DataColumn
        
        Private columnavail_City As Global.System.Data.DataColumn
        
        Private columnavail_Address As Global.System.Data.DataColumn
        
        Private columnavail_Country_BackUp As Global.System.Data.DataColumn
        
        Private columnavail_Country As Global.System.Data.DataColumn
        
        Private columnavail_Prefix As Global.System.Data.DataColumn
        
        Private columnavail_Number As Global.System.Data.DataColumn
        
        Private columnavail_Internet As Global.System.Data.DataColumn
        
        Private columnavail_Contact As Global.System.Data.DataColumn
        
        Private columnavail_Spam As Global.System.Data.DataColumn
        
        Private columnavail_Home As Global.System.Data.DataColumn
        
        Private columnavail_Work As Global.System.Data.DataColumn
        
        Private columnavail_Invoice As Global.System.Data.DataColumn
        
        Private columnavail_Post As Global.System.Data.DataColumn
        
        Private columnavail_Mobile As Global.System.Data.DataColumn
        
        Private columnavail_Fax As Global.System.Data.DataColumn
        
        Private columnavail_WebPage As Global.System.Data.DataColumn
        
        Private columnavail_Mail As Global.System.Data.DataColumn
        
        Private columnSzamlazasiCim As Global.System.Data.DataColumn
        
        Private columnUtazasiIroda As Global.System.Data.DataColumn
        
        Private columnNev As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("isvListForm_Client")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Public Event isvListForm_ClientRowChanged As isvListForm_ClientRowChangeEventHandler
        
        Public Event isvListForm_ClientRowChanging As isvListForm_ClientRowChangeEventHandler
        
        Public Event isvListForm_ClientRowDeleted As isvListForm_ClientRowChangeEventHandler
        
        Public Event isvListForm_ClientRowDeleting As isvListForm_ClientRowChangeEventHandler
        
        Friend ReadOnly Property country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_UniId
            End Get
        End Property
        
        Friend ReadOnly Property country_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property country_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_NameHun
            End Get
        End Property
        
        Friend ReadOnly Property country_cont_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_cont_UniId
            End Get
        End Property
        
        Friend ReadOnly Property country_EUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_EU
            End Get
        End Property
        
        Friend ReadOnly Property country_TelPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_TelPrefix
            End Get
        End Property
        
        Friend ReadOnly Property country_IsHungaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_IsHungary
            End Get
        End Property
        
        Friend ReadOnly Property country_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_Code
            End Get
        End Property
        
        Friend ReadOnly Property country_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property client_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_UniId
            End Get
        End Property
        
        Friend ReadOnly Property client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_TechId
            End Get
        End Property
        
        Friend ReadOnly Property client_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property client_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property client_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property client_clienttype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_clienttype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property client_country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_country_UniId
            End Get
        End Property
        
        Friend ReadOnly Property client_trag_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_trag_UniId
            End Get
        End Property
        
        Friend ReadOnly Property client_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Name
            End Get
        End Property
        
        Friend ReadOnly Property client_CompressedNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_CompressedName
            End Get
        End Property
        
        Friend ReadOnly Property client_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Code
            End Get
        End Property
        
        Friend ReadOnly Property client_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Date
            End Get
        End Property
        
        Friend ReadOnly Property client_KeepBookingClientCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_KeepBookingClientCode
            End Get
        End Property
        
        Friend ReadOnly Property client_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Active
            End Get
        End Property
        
        Friend ReadOnly Property client_TAXNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_TAXNumber
            End Get
        End Property
        
        Friend ReadOnly Property client_BankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_BankName
            End Get
        End Property
        
        Friend ReadOnly Property client_ClientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Client
            End Get
        End Property
        
        Friend ReadOnly Property client_SupplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Supplier
            End Get
        End Property
        
        Friend ReadOnly Property client_ClientBookingCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_ClientBookingCode
            End Get
        End Property
        
        Friend ReadOnly Property client_SupplierBookingCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_SupplierBookingCode
            End Get
        End Property
        
        Friend ReadOnly Property client_OrganizerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Organizer
            End Get
        End Property
        
        Friend ReadOnly Property client_ResellerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Reseller
            End Get
        End Property
        
        Friend ReadOnly Property client_OrganizerAgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_OrganizerAgent
            End Get
        End Property
        
        Friend ReadOnly Property client_OrganizerConsigneeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_OrganizerConsignee
            End Get
        End Property
        
        Friend ReadOnly Property client_OrganizerMixedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_OrganizerMixed
            End Get
        End Property
        
        Friend ReadOnly Property client_ResellerAgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_ResellerAgent
            End Get
        End Property
        
        Friend ReadOnly Property client_ResellerConsigneeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_ResellerConsignee
            End Get
        End Property
        
        Friend ReadOnly Property client_ResellerMixedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_ResellerMixed
            End Get
        End Property
        
        Friend ReadOnly Property client_RepresentationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Representation
            End Get
        End Property
        
        Friend ReadOnly Property client_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_client_TechId
            End Get
        End Property
        
        Friend ReadOnly Property client_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Comment
            End Get
        End Property
        
        Friend ReadOnly Property client_B2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_B2C
            End Get
        End Property
        
        Friend ReadOnly Property client_B2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_B2B
            End Get
        End Property
        
        Friend ReadOnly Property clienttype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclienttype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property clienttype_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclienttype_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property clienttype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclienttype_Name
            End Get
        End Property
        
        Friend ReadOnly Property avail_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_UniId
            End Get
        End Property
        
        Friend ReadOnly Property avail_AvailTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_AvailType
            End Get
        End Property
        
        Friend ReadOnly Property avail_ForeignTableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_ForeignTable
            End Get
        End Property
        
        Friend ReadOnly Property avail_ForeignIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_ForeignId
            End Get
        End Property
        
        Friend ReadOnly Property avail_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property avail_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_City
            End Get
        End Property
        
        Friend ReadOnly Property avail_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Address
            End Get
        End Property
        
        Friend ReadOnly Property avail_Country_BackUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Country_BackUp
            End Get
        End Property
        
        Friend ReadOnly Property avail_CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Country
            End Get
        End Property
        
        Friend ReadOnly Property avail_PrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Prefix
            End Get
        End Property
        
        Friend ReadOnly Property avail_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Number
            End Get
        End Property
        
        Friend ReadOnly Property avail_InternetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Internet
            End Get
        End Property
        
        Friend ReadOnly Property avail_ContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Contact
            End Get
        End Property
        
        Friend ReadOnly Property avail_SpamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Spam
            End Get
        End Property
        
        Friend ReadOnly Property avail_HomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Home
            End Get
        End Property
        
        Friend ReadOnly Property avail_WorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Work
            End Get
        End Property
        
        Friend ReadOnly Property avail_InvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Invoice
            End Get
        End Property
        
        Friend ReadOnly Property avail_PostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Post
            End Get
        End Property
        
        Friend ReadOnly Property avail_MobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Mobile
            End Get
        End Property
        
        Friend ReadOnly Property avail_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Fax
            End Get
        End Property
        
        Friend ReadOnly Property avail_WebPageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_WebPage
            End Get
        End Property
        
        Friend ReadOnly Property avail_MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Mail
            End Get
        End Property
        
        Friend ReadOnly Property SzamlazasiCimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSzamlazasiCim
            End Get
        End Property
        
        Friend ReadOnly Property UtazasiIrodaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtazasiIroda
            End Get
        End Property
        
        Friend ReadOnly Property NevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNev
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columncountry_UniId = MyBase.Columns("country_UniId")
            Me.columncountry_SysActive = MyBase.Columns("country_SysActive")
            Me.columncountry_NameHun = MyBase.Columns("country_NameHun")
            Me.columncountry_cont_UniId = MyBase.Columns("country_cont_UniId")
            Me.columncountry_EU = MyBase.Columns("country_EU")
            Me.columncountry_TelPrefix = MyBase.Columns("country_TelPrefix")
            Me.columncountry_IsHungary = MyBase.Columns("country_IsHungary")
            Me.columncountry_Code = MyBase.Columns("country_Code")
            Me.columncountry_curr_UniId = MyBase.Columns("country_curr_UniId")
            Me.columnclient_UniId = MyBase.Columns("client_UniId")
            Me.columnclient_TechId = MyBase.Columns("client_TechId")
            Me.columnclient_SysActive = MyBase.Columns("client_SysActive")
            Me.columnclient_office_TechId = MyBase.Columns("client_office_TechId")
            Me.columnclient_user_TechId = MyBase.Columns("client_user_TechId")
            Me.columnclient_clienttype_UniId = MyBase.Columns("client_clienttype_UniId")
            Me.columnclient_country_UniId = MyBase.Columns("client_country_UniId")
            Me.columnclient_trag_UniId = MyBase.Columns("client_trag_UniId")
            Me.columnclient_Name = MyBase.Columns("client_Name")
            Me.columnclient_CompressedName = MyBase.Columns("client_CompressedName")
            Me.columnclient_Code = MyBase.Columns("client_Code")
            Me.columnclient_Date = MyBase.Columns("client_Date")
            Me.columnclient_KeepBookingClientCode = MyBase.Columns("client_KeepBookingClientCode")
            Me.columnclient_Active = MyBase.Columns("client_Active")
            Me.columnclient_TAXNumber = MyBase.Columns("client_TAXNumber")
            Me.columnclient_BankName = MyBase.Columns("client_BankName")
            Me.columnclient_Client = MyBase.Columns("client_Client")
            Me.columnclient_Supplier = MyBase.Columns("client_Supplier")
            Me.columnclient_ClientBookingCode = MyBase.Columns("client_ClientBookingCode")
            Me.columnclient_SupplierBookingCode = MyBase.Columns("client_SupplierBookingCode")
            Me.columnclient_Organizer = MyBase.Columns("client_Organizer")
            Me.columnclient_Reseller = MyBase.Columns("client_Reseller")
            Me.columnclient_OrganizerAgent = MyBase.Columns("client_OrganizerAgent")
            Me.columnclient_OrganizerConsignee = MyBase.Columns("client_OrganizerConsignee")
            Me.columnclient_OrganizerMixed = MyBase.Columns("client_OrganizerMixed")
            Me.columnclient_ResellerAgent = MyBase.Columns("client_ResellerAgent")
            Me.columnclient_ResellerConsignee = MyBase.Columns("client_ResellerConsignee")
            Me.columnclient_ResellerMixed = MyBase.Columns("client_ResellerMixed")
            Me.columnclient_Representation = MyBase.Columns("client_Representation")
            Me.columnclient_client_TechId = MyBase.Columns("client_client_TechId")
            Me.columnclient_Comment = MyBase.Columns("client_Comment")
            Me.columnclient_B2C = MyBase.Columns("client_B2C")
            Me.columnclient_B2B = MyBase.Columns("client_B2B")
            Me.columnclienttype_UniId = MyBase.Columns("clienttype_UniId")
            Me.columnclienttype_SysActive = MyBase.Columns("clienttype_SysActive")
            Me.columnclienttype_Name = MyBase.Columns("clienttype_Name")
            Me.columnavail_UniId = MyBase.Columns("avail_UniId")
            Me.columnavail_AvailType = MyBase.Columns("avail_AvailType")
            Me.columnavail_ForeignTable = MyBase.Columns("avail_ForeignTable")
            Me.columnavail_ForeignId = MyBase.Columns("avail_ForeignId")
            Me.columnavail_PostCode = MyBase.Columns("avail_PostCode")
            Me.columnavail_City = MyBase.Columns("avail_City")
            Me.columnavail_Address = MyBase.Columns("avail_Address")
            Me.columnavail_Country_BackUp = MyBase.Columns("avail_Country_BackUp")
            Me.columnavail_Country = MyBase.Columns("avail_Country")
            Me.columnavail_Prefix = MyBase.Columns("avail_Prefix")
            Me.columnavail_Number = MyBase.Columns("avail_Number")
            Me.columnavail_Internet = MyBase.Columns("avail_Internet")
            Me.columnavail_Contact = MyBase.Columns("avail_Contact")
            Me.columnavail_Spam = MyBase.Columns("avail_Spam")
            Me.columnavail_Home = MyBase.Columns("avail_Home")
            Me.columnavail_Work = MyBase.Columns("avail_Work")
            Me.columnavail_Invoice = MyBase.Columns("avail_Invoice")
            Me.columnavail_Post = MyBase.Columns("avail_Post")
            Me.columnavail_Mobile = MyBase.Columns("avail_Mobile")
            Me.columnavail_Fax = MyBase.Columns("avail_Fax")
            Me.columnavail_WebPage = MyBase.Columns("avail_WebPage")
            Me.columnavail_Mail = MyBase.Columns("avail_Mail")
            Me.columnSzamlazasiCim = MyBase.Columns("SzamlazasiCim")
            Me.columnUtazasiIroda = MyBase.Columns("UtazasiIroda")
            Me.columnNev = MyBase.Columns("Nev")
        End Sub
        
    End Class
    
    Partial Public Class isvListForm_ClientRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvListForm_ClientRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvListForm_ClientRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvTokenDetailDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("isvTokenDetail")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvTokenDetailRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvTokenDetailRow)
        End Function
        
    End Class
    
    Partial Public Class isvTokenDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvTokenDetail As isvTokenDetailDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvTokenDetail = CType(Me.Table,isvTokenDetailDataTable)
        End Sub
        
    End Class
    
    Partial Public Class isvTokenDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvTokenDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvTokenDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvAccountVista_CustomerDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("isvAccountVista_Customer")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvAccountVista_CustomerRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvAccountVista_CustomerRow)
        End Function
        
    End Class
    
    Partial Public Class isvAccountVista_CustomerRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvAccountVista_Customer As isvAccountVista_CustomerDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvAccountVista_Customer = CType(Me.Table,isvAccountVista_CustomerDataTable)
        End Sub
        
    End Class
    
    Partial Public Class isvAccountVista_CustomerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvAccountVista_CustomerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvAccountVista_CustomerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvAccountVista_SupplierDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("isvAccountVista_Supplier")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvAccountVista_SupplierRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvAccountVista_SupplierRow)
        End Function
        
    End Class
    
    Partial Public Class isvAccountVista_SupplierRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvAccountVista_Supplier As isvAccountVista_SupplierDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvAccountVista_Supplier = CType(Me.Table,isvAccountVista_SupplierDataTable)
        End Sub
        
    End Class
    
    Partial Public Class isvAccountVista_SupplierRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvAccountVista_SupplierRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvAccountVista_SupplierRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvAccountVista_ProgramDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("isvAccountVista_Program")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvAccountVista_ProgramRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvAccountVista_ProgramRow)
        End Function
        
    End Class
    
    Partial Public Class isvAccountVista_ProgramRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvAccountVista_Program As isvAccountVista_ProgramDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvAccountVista_Program = CType(Me.Table,isvAccountVista_ProgramDataTable)
        End Sub
        
    End Class
    
    Partial Public Class isvAccountVista_ProgramRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvAccountVista_ProgramRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvAccountVista_ProgramRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvAccountVista_InvoiceDetailDataTable
        Inherits Global.System.Data.DataTable
        
        Private columninv_FulfilmentDate As Global.System.Data.DataColumn
        
        Private columnDestination As Global.System.Data.DataColumn
        
        Private columncatalog_Code As Global.System.Data.DataColumn
        
        Private columnSupplyPrice As Global.System.Data.DataColumn
        
        Private columnpretence_LedgerNumInterior As Global.System.Data.DataColumn
        
        Private columninv_Name As Global.System.Data.DataColumn
        
        Private columnclient_Code As Global.System.Data.DataColumn
        
        Private columnSzallito As Global.System.Data.DataColumn
        
        Private columnprog_Code As Global.System.Data.DataColumn
        
        Private columnres_Several As Global.System.Data.DataColumn
        
        Private columnKiallitasDatuma As Global.System.Data.DataColumn
        
        Private columninvdet_NetPrice As Global.System.Data.DataColumn
        
        Private columninvdet_GrossPrice As Global.System.Data.DataColumn
        
        Private columnVAT As Global.System.Data.DataColumn
        
        Private columncurr_Name As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("isvAccountVista_InvoiceDetail")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property inv_FulfilmentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_FulfilmentDate
            End Get
        End Property
        
        Friend ReadOnly Property DestinationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDestination
            End Get
        End Property
        
        Friend ReadOnly Property catalog_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncatalog_Code
            End Get
        End Property
        
        Friend ReadOnly Property SupplyPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupplyPrice
            End Get
        End Property
        
        Friend ReadOnly Property pretence_LedgerNumInteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumInterior
            End Get
        End Property
        
        Friend ReadOnly Property inv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Name
            End Get
        End Property
        
        Friend ReadOnly Property client_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Code
            End Get
        End Property
        
        Friend ReadOnly Property SzallitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSzallito
            End Get
        End Property
        
        Friend ReadOnly Property prog_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Code
            End Get
        End Property
        
        Friend ReadOnly Property res_SeveralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Several
            End Get
        End Property
        
        Friend ReadOnly Property KiallitasDatumaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiallitasDatuma
            End Get
        End Property
        
        Friend ReadOnly Property invdet_NetPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_NetPrice
            End Get
        End Property
        
        Friend ReadOnly Property invdet_GrossPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_GrossPrice
            End Get
        End Property
        
        Friend ReadOnly Property VATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVAT
            End Get
        End Property
        
        Friend ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columninv_FulfilmentDate = MyBase.Columns("inv_FulfilmentDate")
            Me.columnDestination = MyBase.Columns("Destination")
            Me.columncatalog_Code = MyBase.Columns("catalog_Code")
            Me.columnSupplyPrice = MyBase.Columns("SupplyPrice")
            Me.columnpretence_LedgerNumInterior = MyBase.Columns("pretence_LedgerNumInterior")
            Me.columninv_Name = MyBase.Columns("inv_Name")
            Me.columnclient_Code = MyBase.Columns("client_Code")
            Me.columnSzallito = MyBase.Columns("Szallito")
            Me.columnprog_Code = MyBase.Columns("prog_Code")
            Me.columnres_Several = MyBase.Columns("res_Several")
            Me.columnKiallitasDatuma = MyBase.Columns("KiallitasDatuma")
            Me.columninvdet_NetPrice = MyBase.Columns("invdet_NetPrice")
            Me.columninvdet_GrossPrice = MyBase.Columns("invdet_GrossPrice")
            Me.columnVAT = MyBase.Columns("VAT")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
        End Sub
        
        Private Sub InitClass()
            Me.columninv_FulfilmentDate = New Global.System.Data.DataColumn("inv_FulfilmentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_FulfilmentDate)
            Me.columnDestination = New Global.System.Data.DataColumn("Destination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestination)
            Me.columncatalog_Code = New Global.System.Data.DataColumn("catalog_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncatalog_Code)
            Me.columnSupplyPrice = New Global.System.Data.DataColumn("SupplyPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplyPrice)
            Me.columnpretence_LedgerNumInterior = New Global.System.Data.DataColumn("pretence_LedgerNumInterior", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_LedgerNumInterior)
            Me.columninv_Name = New Global.System.Data.DataColumn("inv_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Name)
            Me.columnclient_Code = New Global.System.Data.DataColumn("client_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Code)
            Me.columnSzallito = New Global.System.Data.DataColumn("Szallito", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSzallito)
            Me.columnprog_Code = New Global.System.Data.DataColumn("prog_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_Code)
            Me.columnres_Several = New Global.System.Data.DataColumn("res_Several", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Several)
            Me.columnKiallitasDatuma = New Global.System.Data.DataColumn("KiallitasDatuma", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiallitasDatuma)
            Me.columninvdet_NetPrice = New Global.System.Data.DataColumn("invdet_NetPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_NetPrice)
            Me.columninvdet_GrossPrice = New Global.System.Data.DataColumn("invdet_GrossPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_GrossPrice)
            Me.columnVAT = New Global.System.Data.DataColumn("VAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVAT)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvAccountVista_InvoiceDetailRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvAccountVista_InvoiceDetailRow)
        End Function
        
    End Class
    
    Partial Public Class isvAccountVista_InvoiceDetailRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvAccountVista_InvoiceDetail = CType(Me.Table,isvAccountVista_InvoiceDetailDataTable)
        End Sub
        
    End Class
    
    Partial Public Class isvAccountVista_SupplierDetailDataTable
        
    End Class
    
    Partial Public Class isvAccountVista_SupplierDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvAccountVista_SupplierDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvAccountVista_SupplierDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvSupplierOnReservationDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("isvSupplierOnReservation")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvSupplierOnReservationRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvSupplierOnReservationRow)
        End Function
        
    End Class
    
    Partial Public Class isvSupplierOnReservationRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvSupplierOnReservation As isvSupplierOnReservationDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvSupplierOnReservation = CType(Me.Table,isvSupplierOnReservationDataTable)
        End Sub
        
    End Class
    
    Partial Public Class isvSupplierOnReservationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvSupplierOnReservationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvSupplierOnReservationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvListForm_ReservationDataTable
        
        Private columnres_office_TechId As Global.System.Data.DataColumn
        
        Private columnres_UniId As Global.System.Data.DataColumn
        
        Private columnres_TechId As Global.System.Data.DataColumn
        
        Private columnres_client_TechId_TourOperator As Global.System.Data.DataColumn
        
        Private columnres_client_TechId_Sales As Global.System.Data.DataColumn
        
        Private columnres_ClientName As Global.System.Data.DataColumn
        
        Private columnres_curr_UniId As Global.System.Data.DataColumn
        
        Private columnres_resstat_UniId As Global.System.Data.DataColumn
        
        Private columnres_restype_UniId As Global.System.Data.DataColumn
        
        Private columnres_program_UniId As Global.System.Data.DataColumn
        
        Private columnres_catalog_UniId As Global.System.Data.DataColumn
        
        Private columnres_transtype_UniId As Global.System.Data.DataColumn
        
        Private columnres_Number As Global.System.Data.DataColumn
        
        Private columnres_NumberSales As Global.System.Data.DataColumn
        
        Private columnres_PositionNumber As Global.System.Data.DataColumn
        
        Private columnres_DateFrom As Global.System.Data.DataColumn
        
        Private columnres_DateTo As Global.System.Data.DataColumn
        
        Private columnres_BookingDate As Global.System.Data.DataColumn
        
        Private columnres_ConditionalDate As Global.System.Data.DataColumn
        
        Private columnres_DeadLineDate As Global.System.Data.DataColumn
        
        Private columnres_Adult As Global.System.Data.DataColumn
        
        Private columnres_Child As Global.System.Data.DataColumn
        
        Private columnres_Infant As Global.System.Data.DataColumn
        
        Private columnres_Price As Global.System.Data.DataColumn
        
        Private columnres_Margin As Global.System.Data.DataColumn
        
        Private columnres_Brokerage As Global.System.Data.DataColumn
        
        Private columnres_Discount As Global.System.Data.DataColumn
        
        Private columnres_SubNumber As Global.System.Data.DataColumn
        
        Private columnres_admin_TechId As Global.System.Data.DataColumn
        
        Private columnres_orgstatus_UniId As Global.System.Data.DataColumn
        
        Private columnres_Several As Global.System.Data.DataColumn
        
        Private columnres_Accomodation As Global.System.Data.DataColumn
        
        Private columnclient_Name_TourOperator As Global.System.Data.DataColumn
        
        Private columnclient_Name_Sales As Global.System.Data.DataColumn
        
        Private columncurr_Name As Global.System.Data.DataColumn
        
        Private columnresstat_Name As Global.System.Data.DataColumn
        
        Private columnrestype_Name As Global.System.Data.DataColumn
        
        Private columnprog_Name As Global.System.Data.DataColumn
        
        Private columncatalog_Name As Global.System.Data.DataColumn
        
        Private columnrespass_Name As Global.System.Data.DataColumn
        
        Private columnorgstat_Name As Global.System.Data.DataColumn
        
        Private columnuser_Name As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("isvListForm_Reservation")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property res_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechId_TourOperatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_TourOperator
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechId_SalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_Sales
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientName
            End Get
        End Property
        
        Friend ReadOnly Property res_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_resstat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_resstat_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_restype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_restype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_program_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_program_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_catalog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_catalog_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_transtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_transtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property
        
        Friend ReadOnly Property res_NumberSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_NumberSales
            End Get
        End Property
        
        Friend ReadOnly Property res_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property res_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property res_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property res_BookingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_BookingDate
            End Get
        End Property
        
        Friend ReadOnly Property res_ConditionalDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ConditionalDate
            End Get
        End Property
        
        Friend ReadOnly Property res_DeadLineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DeadLineDate
            End Get
        End Property
        
        Friend ReadOnly Property res_AdultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Adult
            End Get
        End Property
        
        Friend ReadOnly Property res_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Child
            End Get
        End Property
        
        Friend ReadOnly Property res_InfantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Infant
            End Get
        End Property
        
        Friend ReadOnly Property res_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Price
            End Get
        End Property
        
        Friend ReadOnly Property res_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Margin
            End Get
        End Property
        
        Friend ReadOnly Property res_BrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Brokerage
            End Get
        End Property
        
        Friend ReadOnly Property res_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Discount
            End Get
        End Property
        
        Friend ReadOnly Property res_SubNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_SubNumber
            End Get
        End Property
        
        Friend ReadOnly Property res_admin_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_admin_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_orgstatus_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_orgstatus_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_SeveralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Several
            End Get
        End Property
        
        Friend ReadOnly Property res_AccomodationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Accomodation
            End Get
        End Property
        
        Friend ReadOnly Property client_Name_TourOperatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Name_TourOperator
            End Get
        End Property
        
        Friend ReadOnly Property client_Name_SalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Name_Sales
            End Get
        End Property
        
        Friend ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property
        
        Friend ReadOnly Property resstat_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresstat_Name
            End Get
        End Property
        
        Friend ReadOnly Property restype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrestype_Name
            End Get
        End Property
        
        Friend ReadOnly Property prog_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Name
            End Get
        End Property
        
        Friend ReadOnly Property catalog_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncatalog_Name
            End Get
        End Property
        
        Friend ReadOnly Property respass_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_Name
            End Get
        End Property
        
        Friend ReadOnly Property orgstat_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorgstat_Name
            End Get
        End Property
        
        Friend ReadOnly Property user_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Name
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnres_office_TechId = MyBase.Columns("res_office_TechId")
            Me.columnres_UniId = MyBase.Columns("res_UniId")
            Me.columnres_TechId = MyBase.Columns("res_TechId")
            Me.columnres_client_TechId_TourOperator = MyBase.Columns("res_client_TechId_TourOperator")
            Me.columnres_client_TechId_Sales = MyBase.Columns("res_client_TechId_Sales")
            Me.columnres_ClientName = MyBase.Columns("res_ClientName")
            Me.columnres_curr_UniId = MyBase.Columns("res_curr_UniId")
            Me.columnres_resstat_UniId = MyBase.Columns("res_resstat_UniId")
            Me.columnres_restype_UniId = MyBase.Columns("res_restype_UniId")
            Me.columnres_program_UniId = MyBase.Columns("res_program_UniId")
            Me.columnres_catalog_UniId = MyBase.Columns("res_catalog_UniId")
            Me.columnres_transtype_UniId = MyBase.Columns("res_transtype_UniId")
            Me.columnres_Number = MyBase.Columns("res_Number")
            Me.columnres_NumberSales = MyBase.Columns("res_NumberSales")
            Me.columnres_PositionNumber = MyBase.Columns("res_PositionNumber")
            Me.columnres_DateFrom = MyBase.Columns("res_DateFrom")
            Me.columnres_DateTo = MyBase.Columns("res_DateTo")
            Me.columnres_BookingDate = MyBase.Columns("res_BookingDate")
            Me.columnres_ConditionalDate = MyBase.Columns("res_ConditionalDate")
            Me.columnres_DeadLineDate = MyBase.Columns("res_DeadLineDate")
            Me.columnres_Adult = MyBase.Columns("res_Adult")
            Me.columnres_Child = MyBase.Columns("res_Child")
            Me.columnres_Infant = MyBase.Columns("res_Infant")
            Me.columnres_Price = MyBase.Columns("res_Price")
            Me.columnres_Margin = MyBase.Columns("res_Margin")
            Me.columnres_Brokerage = MyBase.Columns("res_Brokerage")
            Me.columnres_Discount = MyBase.Columns("res_Discount")
            Me.columnres_SubNumber = MyBase.Columns("res_SubNumber")
            Me.columnres_admin_TechId = MyBase.Columns("res_admin_TechId")
            Me.columnres_orgstatus_UniId = MyBase.Columns("res_orgstatus_UniId")
            Me.columnres_Several = MyBase.Columns("res_Several")
            Me.columnres_Accomodation = MyBase.Columns("res_Accomodation")
            Me.columnclient_Name_TourOperator = MyBase.Columns("client_Name_TourOperator")
            Me.columnclient_Name_Sales = MyBase.Columns("client_Name_Sales")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
            Me.columnresstat_Name = MyBase.Columns("resstat_Name")
            Me.columnrestype_Name = MyBase.Columns("restype_Name")
            Me.columnprog_Name = MyBase.Columns("prog_Name")
            Me.columncatalog_Name = MyBase.Columns("catalog_Name")
            Me.columnrespass_Name = MyBase.Columns("respass_Name")
            Me.columnorgstat_Name = MyBase.Columns("orgstat_Name")
            Me.columnuser_Name = MyBase.Columns("user_Name")
        End Sub
        
        Private Sub InitClass()
            Me.columnres_office_TechId = New Global.System.Data.DataColumn("res_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_office_TechId)
            Me.columnres_UniId = New Global.System.Data.DataColumn("res_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_UniId)
            Me.columnres_TechId = New Global.System.Data.DataColumn("res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_TechId)
            Me.columnres_client_TechId_TourOperator = New Global.System.Data.DataColumn("res_client_TechId_TourOperator", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_client_TechId_TourOperator)
            Me.columnres_client_TechId_Sales = New Global.System.Data.DataColumn("res_client_TechId_Sales", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_client_TechId_Sales)
            Me.columnres_ClientName = New Global.System.Data.DataColumn("res_ClientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientName)
            Me.columnres_curr_UniId = New Global.System.Data.DataColumn("res_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_curr_UniId)
            Me.columnres_resstat_UniId = New Global.System.Data.DataColumn("res_resstat_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_resstat_UniId)
            Me.columnres_restype_UniId = New Global.System.Data.DataColumn("res_restype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_restype_UniId)
            Me.columnres_program_UniId = New Global.System.Data.DataColumn("res_program_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_program_UniId)
            Me.columnres_catalog_UniId = New Global.System.Data.DataColumn("res_catalog_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_catalog_UniId)
            Me.columnres_transtype_UniId = New Global.System.Data.DataColumn("res_transtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_transtype_UniId)
            Me.columnres_Number = New Global.System.Data.DataColumn("res_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Number)
            Me.columnres_NumberSales = New Global.System.Data.DataColumn("res_NumberSales", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_NumberSales)
            Me.columnres_PositionNumber = New Global.System.Data.DataColumn("res_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_PositionNumber)
            Me.columnres_DateFrom = New Global.System.Data.DataColumn("res_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DateFrom)
            Me.columnres_DateTo = New Global.System.Data.DataColumn("res_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DateTo)
            Me.columnres_BookingDate = New Global.System.Data.DataColumn("res_BookingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_BookingDate)
            Me.columnres_ConditionalDate = New Global.System.Data.DataColumn("res_ConditionalDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ConditionalDate)
            Me.columnres_DeadLineDate = New Global.System.Data.DataColumn("res_DeadLineDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DeadLineDate)
            Me.columnres_Adult = New Global.System.Data.DataColumn("res_Adult", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Adult)
            Me.columnres_Child = New Global.System.Data.DataColumn("res_Child", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Child)
            Me.columnres_Infant = New Global.System.Data.DataColumn("res_Infant", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Infant)
            Me.columnres_Price = New Global.System.Data.DataColumn("res_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Price)
            Me.columnres_Margin = New Global.System.Data.DataColumn("res_Margin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Margin)
            Me.columnres_Brokerage = New Global.System.Data.DataColumn("res_Brokerage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Brokerage)
            Me.columnres_Discount = New Global.System.Data.DataColumn("res_Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Discount)
            Me.columnres_SubNumber = New Global.System.Data.DataColumn("res_SubNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_SubNumber)
            Me.columnres_admin_TechId = New Global.System.Data.DataColumn("res_admin_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_admin_TechId)
            Me.columnres_orgstatus_UniId = New Global.System.Data.DataColumn("res_orgstatus_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_orgstatus_UniId)
            Me.columnres_Several = New Global.System.Data.DataColumn("res_Several", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Several)
            Me.columnres_Accomodation = New Global.System.Data.DataColumn("res_Accomodation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Accomodation)
            Me.columnclient_Name_TourOperator = New Global.System.Data.DataColumn("client_Name_TourOperator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Name_TourOperator)
            Me.columnclient_Name_Sales = New Global.System.Data.DataColumn("client_Name_Sales", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Name_Sales)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
            Me.columnresstat_Name = New Global.System.Data.DataColumn("resstat_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresstat_Name)
            Me.columnrestype_Name = New Global.System.Data.DataColumn("restype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrestype_Name)
            Me.columnprog_Name = New Global.System.Data.DataColumn("prog_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_Name)
            Me.columncatalog_Name = New Global.System.Data.DataColumn("catalog_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncatalog_Name)
            Me.columnrespass_Name = New Global.System.Data.DataColumn("respass_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_Name)
            Me.columnorgstat_Name = New Global.System.Data.DataColumn("orgstat_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorgstat_Name)
            Me.columnuser_Name = New Global.System.Data.DataColumn("user_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Name)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvListForm_ReservationRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvListForm_ReservationRow)
        End Function
        
    End Class
    
    Partial Public Class isvSupplierDataTable
        
    End Class
    
    Partial Public Class isvSupplierMediaDataTable
        
        Friend Sub New()
            MyBase.New("isvSupplierMedia")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Public Event isvSupplierMediaRowChanged As isvSupplierMediaRowChangeEventHandler
        
        Public Event isvSupplierMediaRowChanging As isvSupplierMediaRowChangeEventHandler
        
        Friend ReadOnly Property SzallitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSzallito
            End Get
        End Property
        
        Friend ReadOnly Property ValutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValuta
            End Get
        End Property
        
        Friend ReadOnly Property IrodaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIroda
            End Get
        End Property
        
        Friend ReadOnly Property office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property office_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property office_center_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_center_TechId
            End Get
        End Property
        
        Friend ReadOnly Property office_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Name
            End Get
        End Property
        
        Friend ReadOnly Property office_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property office_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_City
            End Get
        End Property
        
        Friend ReadOnly Property office_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Address
            End Get
        End Property
        
        Friend ReadOnly Property office_TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Telephone
            End Get
        End Property
        
        Friend ReadOnly Property office_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Fax
            End Get
        End Property
        
        Friend ReadOnly Property office_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Email
            End Get
        End Property
        
        Friend ReadOnly Property office_ContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Contact
            End Get
        End Property
        
        Friend ReadOnly Property office_NUCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_NUCode
            End Get
        End Property
        
        Friend ReadOnly Property office_IATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_IATA
            End Get
        End Property
        
        Friend ReadOnly Property office_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Active
            End Get
        End Property
        
        Friend ReadOnly Property office_QUALARA_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_QUALARA_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_trag_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_trag_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_PCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_PCC
            End Get
        End Property
        
        Friend ReadOnly Property office_FilterFlightTicketsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_FilterFlightTickets
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultDiscountPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultDiscountPercent
            End Get
        End Property
        
        Friend ReadOnly Property office_DiscountModifiableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DiscountModifiable
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpHostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpHost
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpPort
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpLoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpLogin
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpPassword
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpSubject
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpTo
            End Get
        End Property
        
        Friend ReadOnly Property supp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_supptype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_supptype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_paymode_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_office_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_user_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_user_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_client_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_client_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property supp_supp_UniId_StornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_supp_UniId_Storno
            End Get
        End Property
        
        Friend ReadOnly Property supp_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Number
            End Get
        End Property
        
        Friend ReadOnly Property supp_OriginalNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_OriginalNumber
            End Get
        End Property
        
        Friend ReadOnly Property supp_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Name
            End Get
        End Property
        
        Friend ReadOnly Property supp_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property supp_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_City
            End Get
        End Property
        
        Friend ReadOnly Property supp_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Address
            End Get
        End Property
        
        Friend ReadOnly Property supp_country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_country_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_MakeOutDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_OriginalMakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_OriginalMakeOutDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_FulFilmentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_FulFilmentDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_DeadlineDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_PaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PaymentDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_TripDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_TripDateFrom
            End Get
        End Property
        
        Friend ReadOnly Property supp_TripDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_TripDateTo
            End Get
        End Property
        
        Friend ReadOnly Property supp_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Price
            End Get
        End Property
        
        Friend ReadOnly Property supp_PriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PriceHUF
            End Get
        End Property
        
        Friend ReadOnly Property supp_CurrRateFulFillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CurrRateFulFill
            End Get
        End Property
        
        Friend ReadOnly Property supp_CurrRatePaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CurrRatePayment
            End Get
        End Property
        
        Friend ReadOnly Property supp_CommentHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CommentHeader
            End Get
        End Property
        
        Friend ReadOnly Property supp_OriginalInvoicePdfFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_OriginalInvoicePdfFileName
            End Get
        End Property
        
        Friend ReadOnly Property supp_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Package
            End Get
        End Property
        
        Friend ReadOnly Property supp_StornoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_StornoDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Delivered
            End Get
        End Property
        
        Friend ReadOnly Property supp_DeliveredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_DeliveredDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property supp_GeneratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Generated
            End Get
        End Property
        
        Friend ReadOnly Property supp_PremiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Premium
            End Get
        End Property
        
        Friend ReadOnly Property supp_VATClosedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATClosed
            End Get
        End Property
        
        Friend ReadOnly Property supp_VATDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_office_TechId_CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_office_TechId_Cost
            End Get
        End Property
        
        Friend ReadOnly Property supp_VerifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Verified
            End Get
        End Property
        
        Friend ReadOnly Property supp_pretence_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_pretence_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_DetailedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Detailed
            End Get
        End Property
        
        Friend ReadOnly Property supp_VAT_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VAT_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_NetPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_NetPrice
            End Get
        End Property
        
        Friend ReadOnly Property supp_VATPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATPrice
            End Get
        End Property
        
        Friend ReadOnly Property supp_PremiumPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PremiumPrice
            End Get
        End Property
        
        Friend ReadOnly Property supp_confirmed_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_confirmed_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property supp_ConfirmedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_ConfirmedDate
            End Get
        End Property
        
        Friend ReadOnly Property SzamlaszamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSzamlaszam
            End Get
        End Property
        
        Friend ReadOnly Property PartnerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartner
            End Get
        End Property
        
        Friend ReadOnly Property SzamlaKelteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSzamlaKelte
            End Get
        End Property
        
        Friend ReadOnly Property TeljesitesDatumaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeljesitesDatuma
            End Get
        End Property
        
        Friend ReadOnly Property FoglalasszamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoglalasszam
            End Get
        End Property
        
        Friend ReadOnly Property paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_UniId
            End Get
        End Property
        
        Friend ReadOnly Property paymode_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property paymode_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_NameHun
            End Get
        End Property
        
        Friend ReadOnly Property paymode_NameEngColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_NameEng
            End Get
        End Property
        
        Friend ReadOnly Property paymode_NameGerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_NameGer
            End Get
        End Property
        
        Friend ReadOnly Property paymode_NameFrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_NameFr
            End Get
        End Property
        
        Friend ReadOnly Property curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property curr_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property
        
        Friend ReadOnly Property curr_LongNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_LongName
            End Get
        End Property
        
        Friend ReadOnly Property curr_CentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Cent
            End Get
        End Property
        
        Friend ReadOnly Property res_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechId_TourOperatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_TourOperator
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechId_SalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_Sales
            End Get
        End Property
        
        Friend ReadOnly Property res_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_resstat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_resstat_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_restype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_restype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_program_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_program_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_catalog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_catalog_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_transtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_transtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_media_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_media_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property
        
        Friend ReadOnly Property res_NumberSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_NumberSales
            End Get
        End Property
        
        Friend ReadOnly Property res_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property res_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property res_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property res_BookingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_BookingDate
            End Get
        End Property
        
        Friend ReadOnly Property res_ConditionalDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ConditionalDate
            End Get
        End Property
        
        Friend ReadOnly Property res_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DeadlineDate
            End Get
        End Property
        
        Friend ReadOnly Property res_AdultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Adult
            End Get
        End Property
        
        Friend ReadOnly Property res_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Child
            End Get
        End Property
        
        Friend ReadOnly Property res_InfantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Infant
            End Get
        End Property
        
        Friend ReadOnly Property res_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Comment
            End Get
        End Property
        
        Friend ReadOnly Property res_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Price
            End Get
        End Property
        
        Friend ReadOnly Property res_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Margin
            End Get
        End Property
        
        Friend ReadOnly Property res_BrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Brokerage
            End Get
        End Property
        
        Friend ReadOnly Property res_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Discount
            End Get
        End Property
        
        Friend ReadOnly Property res_ContractPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ContractPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_VoucherPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_VoucherPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_OrderFormPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_OrderFormPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_TravCondPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TravCondPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_TravelTicketPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TravelTicketPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientName
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientPostCode
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientCity
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientAddress
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientCountry_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientCountry_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientPhone
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientMobile
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientFax
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientMail
            End Get
        End Property
        
        Friend ReadOnly Property res_ProgramColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Program
            End Get
        End Property
        
        Friend ReadOnly Property res_ConfirmationPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ConfirmationPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_SubNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_SubNumber
            End Get
        End Property
        
        Friend ReadOnly Property res_admin_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_admin_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_orgstatus_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_orgstatus_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_SeveralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Several
            End Get
        End Property
        
        Friend ReadOnly Property res_AccomodationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Accomodation
            End Get
        End Property
        
        Friend ReadOnly Property res_ResellerAgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ResellerAgent
            End Get
        End Property
        
        Friend ReadOnly Property res_ResellerConsigneeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ResellerConsignee
            End Get
        End Property
        
        Friend ReadOnly Property OsszBeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOsszBe
            End Get
        End Property
        
        Friend ReadOnly Property OsszKiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOsszKi
            End Get
        End Property
        
        Friend ReadOnly Property media_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmedia_UniId
            End Get
        End Property
        
    End Class
    
    Partial Public Class isvInvoiceDataTable
        
        Private columnVevo As Global.System.Data.DataColumn
        
        Private columnValuta As Global.System.Data.DataColumn
        
        Private columnIroda As Global.System.Data.DataColumn
        
        Private columnuser_UniId As Global.System.Data.DataColumn
        
        Private columnuser_TechId As Global.System.Data.DataColumn
        
        Private columnuser_SysActive As Global.System.Data.DataColumn
        
        Private columnuser_office_TechId As Global.System.Data.DataColumn
        
        Private columnuser_changeoffice_TechId As Global.System.Data.DataColumn
        
        Private columnuser_ChangeDateTo As Global.System.Data.DataColumn
        
        Private columnuser_ChangeDateFrom As Global.System.Data.DataColumn
        
        Private columnuser_Login As Global.System.Data.DataColumn
        
        Private columnuser_Password As Global.System.Data.DataColumn
        
        Private columnuser_Name As Global.System.Data.DataColumn
        
        Private columnuser_Nick As Global.System.Data.DataColumn
        
        Private columnuser_Active As Global.System.Data.DataColumn
        
        Private columnuser_Code As Global.System.Data.DataColumn
        
        Private columnuser_Activity As Global.System.Data.DataColumn
        
        Private columnuser_DateOfBirth As Global.System.Data.DataColumn
        
        Private columnuser_BirthPlace As Global.System.Data.DataColumn
        
        Private columnuser_MotherName As Global.System.Data.DataColumn
        
        Private columnuser_MaidenName As Global.System.Data.DataColumn
        
        Private columnuser_IDCardNumber As Global.System.Data.DataColumn
        
        Private columnuser_TAJNumber As Global.System.Data.DataColumn
        
        Private columnuser_TaxNumber As Global.System.Data.DataColumn
        
        Private columnuser_PensionOrg As Global.System.Data.DataColumn
        
        Private columnuser_PensionNumber As Global.System.Data.DataColumn
        
        Private columnuser_DateOfJoin As Global.System.Data.DataColumn
        
        Private columnuser_DateOfLeave As Global.System.Data.DataColumn
        
        Private columnuser_Holidays As Global.System.Data.DataColumn
        
        Private columnuser_Locale As Global.System.Data.DataColumn
        
        Private columnuser_Organizer As Global.System.Data.DataColumn
        
        Private columnuser_Division As Global.System.Data.DataColumn
        
        Private columnoffice_UniId As Global.System.Data.DataColumn
        
        Private columnoffice_TechId As Global.System.Data.DataColumn
        
        Private columnoffice_SysActive As Global.System.Data.DataColumn
        
        Private columnoffice_center_TechId As Global.System.Data.DataColumn
        
        Private columnoffice_Name As Global.System.Data.DataColumn
        
        Private columnoffice_PostCode As Global.System.Data.DataColumn
        
        Private columnoffice_City As Global.System.Data.DataColumn
        
        Private columnoffice_Address As Global.System.Data.DataColumn
        
        Private columnoffice_Telephone As Global.System.Data.DataColumn
        
        Private columnoffice_Fax As Global.System.Data.DataColumn
        
        Private columnoffice_Email As Global.System.Data.DataColumn
        
        Private columnoffice_Contact As Global.System.Data.DataColumn
        
        Private columnoffice_NUCode As Global.System.Data.DataColumn
        
        Private columnoffice_IATA As Global.System.Data.DataColumn
        
        Private columnoffice_Active As Global.System.Data.DataColumn
        
        Private columnoffice_QUALARA_UniId As Global.System.Data.DataColumn
        
        Private columnoffice_trag_UniId As Global.System.Data.DataColumn
        
        Private columnoffice_PCC As Global.System.Data.DataColumn
        
        Private columnoffice_FilterFlightTickets As Global.System.Data.DataColumn
        
        Private columnoffice_DefaultDiscountPercent As Global.System.Data.DataColumn
        
        Private columnoffice_DiscountModifiable As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpHost As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpPort As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpLogin As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpPassword As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpSubject As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpTo As Global.System.Data.DataColumn
        
        Private columninv_UniId As Global.System.Data.DataColumn
        
        Private columninv_invtype_UniId As Global.System.Data.DataColumn
        
        Private columninv_paymode_UniId As Global.System.Data.DataColumn
        
        Private columninv_curr_UniId As Global.System.Data.DataColumn
        
        Private columninv_office_UniId As Global.System.Data.DataColumn
        
        Private columninv_center_UniId As Global.System.Data.DataColumn
        
        Private columninv_user_UniId As Global.System.Data.DataColumn
        
        Private columninv_client_UniId As Global.System.Data.DataColumn
        
        Private columninv_res_TechId As Global.System.Data.DataColumn
        
        Private columninv_inv_UniId_Storno As Global.System.Data.DataColumn
        
        Private columninv_inv_UniId_Correction As Global.System.Data.DataColumn
        
        Private columninv_country_UniId As Global.System.Data.DataColumn
        
        Private columninv_Number As Global.System.Data.DataColumn
        
        Private columninv_Name As Global.System.Data.DataColumn
        
        Private columninv_PostCode As Global.System.Data.DataColumn
        
        Private columninv_City As Global.System.Data.DataColumn
        
        Private columninv_Address As Global.System.Data.DataColumn
        
        Private columninv_MakeOutDate As Global.System.Data.DataColumn
        
        Private columninv_FulFilmentDate As Global.System.Data.DataColumn
        
        Private columninv_DeadlineDate As Global.System.Data.DataColumn
        
        Private columninv_PaymentDate As Global.System.Data.DataColumn
        
        Private columninv_TripDateFrom As Global.System.Data.DataColumn
        
        Private columninv_TripDateTo As Global.System.Data.DataColumn
        
        Private columninv_Price As Global.System.Data.DataColumn
        
        Private columninv_PriceHUF As Global.System.Data.DataColumn
        
        Private columninv_CurrRateFulFill As Global.System.Data.DataColumn
        
        Private columninv_CurrRatePayment As Global.System.Data.DataColumn
        
        Private columninv_CommentHeader As Global.System.Data.DataColumn
        
        Private columninv_CommentFooter As Global.System.Data.DataColumn
        
        Private columninv_Printed As Global.System.Data.DataColumn
        
        Private columninv_PrintCount As Global.System.Data.DataColumn
        
        Private columninv_Package As Global.System.Data.DataColumn
        
        Private columninv_StornoDate As Global.System.Data.DataColumn
        
        Private columninv_Delivered As Global.System.Data.DataColumn
        
        Private columninv_DeliveredDate As Global.System.Data.DataColumn
        
        Private columninv_ContractPrice As Global.System.Data.DataColumn
        
        Private columninv_PositionNumber As Global.System.Data.DataColumn
        
        Private columninv_Generated As Global.System.Data.DataColumn
        
        Private columninv_ReportFile As Global.System.Data.DataColumn
        
        Private columninv_Premium As Global.System.Data.DataColumn
        
        Private columninv_lang_UniId As Global.System.Data.DataColumn
        
        Private columninv_client_UniId_Agent As Global.System.Data.DataColumn
        
        Private columninv_VATClosed As Global.System.Data.DataColumn
        
        Private columninv_VATDate As Global.System.Data.DataColumn
        
        Private columninv_ReservationNumber As Global.System.Data.DataColumn
        
        Private columninv_PremiumInvoiceReceived As Global.System.Data.DataColumn
        
        Private columninv_Report As Global.System.Data.DataColumn
        
        Private columninv_ts As Global.System.Data.DataColumn
        
        Private columnSzamlaszam As Global.System.Data.DataColumn
        
        Private columnPartner As Global.System.Data.DataColumn
        
        Private columnSzamlaKelte As Global.System.Data.DataColumn
        
        Private columnTeljesitesDatuma As Global.System.Data.DataColumn
        
        Private columnFoglalasszam As Global.System.Data.DataColumn
        
        Private columnpaymode_UniId As Global.System.Data.DataColumn
        
        Private columnpaymode_SysActive As Global.System.Data.DataColumn
        
        Private columnpaymode_NameHun As Global.System.Data.DataColumn
        
        Private columnpaymode_NameEng As Global.System.Data.DataColumn
        
        Private columnpaymode_NameGer As Global.System.Data.DataColumn
        
        Private columnpaymode_NameFr As Global.System.Data.DataColumn
        
        Private columncurr_UniId As Global.System.Data.DataColumn
        
        Private columncurr_SysActive As Global.System.Data.DataColumn
        
        Private columncurr_Name As Global.System.Data.DataColumn
        
        Private columncurr_LongName As Global.System.Data.DataColumn
        
        Private columncurr_Cent As Global.System.Data.DataColumn
        
        Private columnres_UniId As Global.System.Data.DataColumn
        
        Private columnres_TechId As Global.System.Data.DataColumn
        
        Private columnres_SysActive As Global.System.Data.DataColumn
        
        Private columnres_client_TechId_TourOperator As Global.System.Data.DataColumn
        
        Private columnres_client_TechId_Sales As Global.System.Data.DataColumn
        
        Private columnres_user_TechId As Global.System.Data.DataColumn
        
        Private columnres_office_TechId As Global.System.Data.DataColumn
        
        Private columnres_curr_UniId As Global.System.Data.DataColumn
        
        Private columnres_client_TechId As Global.System.Data.DataColumn
        
        Private columnres_resstat_UniId As Global.System.Data.DataColumn
        
        Private columnres_restype_UniId As Global.System.Data.DataColumn
        
        Private columnres_program_UniId As Global.System.Data.DataColumn
        
        Private columnres_catalog_UniId As Global.System.Data.DataColumn
        
        Private columnres_transtype_UniId As Global.System.Data.DataColumn
        
        Private columnres_media_UniId As Global.System.Data.DataColumn
        
        Private columnres_Number As Global.System.Data.DataColumn
        
        Private columnres_NumberSales As Global.System.Data.DataColumn
        
        Private columnres_PositionNumber As Global.System.Data.DataColumn
        
        Private columnres_DateFrom As Global.System.Data.DataColumn
        
        Private columnres_DateTo As Global.System.Data.DataColumn
        
        Private columnres_BookingDate As Global.System.Data.DataColumn
        
        Private columnres_ConditionalDate As Global.System.Data.DataColumn
        
        Private columnres_DeadlineDate As Global.System.Data.DataColumn
        
        Private columnres_Adult As Global.System.Data.DataColumn
        
        Private columnres_Child As Global.System.Data.DataColumn
        
        Private columnres_Infant As Global.System.Data.DataColumn
        
        Private columnres_Comment As Global.System.Data.DataColumn
        
        Private columnres_Price As Global.System.Data.DataColumn
        
        Private columnres_Margin As Global.System.Data.DataColumn
        
        Private columnres_Brokerage As Global.System.Data.DataColumn
        
        Private columnres_Discount As Global.System.Data.DataColumn
        
        Private columnres_ContractPrinted As Global.System.Data.DataColumn
        
        Private columnres_VoucherPrinted As Global.System.Data.DataColumn
        
        Private columnres_OrderFormPrinted As Global.System.Data.DataColumn
        
        Private columnres_TravCondPrinted As Global.System.Data.DataColumn
        
        Private columnres_TravelTicketPrinted As Global.System.Data.DataColumn
        
        Private columnres_ClientName As Global.System.Data.DataColumn
        
        Private columnres_ClientPostCode As Global.System.Data.DataColumn
        
        Private columnres_ClientCity As Global.System.Data.DataColumn
        
        Private columnres_ClientAddress As Global.System.Data.DataColumn
        
        Private columnres_ClientCountry_UniId As Global.System.Data.DataColumn
        
        Private columnres_ClientPhone As Global.System.Data.DataColumn
        
        Private columnres_ClientMobile As Global.System.Data.DataColumn
        
        Private columnres_ClientFax As Global.System.Data.DataColumn
        
        Private columnres_ClientMail As Global.System.Data.DataColumn
        
        Private columnres_Program As Global.System.Data.DataColumn
        
        Private columnres_ConfirmationPrinted As Global.System.Data.DataColumn
        
        Private columnres_SubNumber As Global.System.Data.DataColumn
        
        Private columnres_admin_TechId As Global.System.Data.DataColumn
        
        Private columnres_orgstatus_UniId As Global.System.Data.DataColumn
        
        Private columnres_Several As Global.System.Data.DataColumn
        
        Private columnres_Accomodation As Global.System.Data.DataColumn
        
        Private columnres_ResellerAgent As Global.System.Data.DataColumn
        
        Private columnres_ResellerConsignee As Global.System.Data.DataColumn
        
        Private columnmedia_UniId As Global.System.Data.DataColumn
        
        Private columnmedia_SysActive As Global.System.Data.DataColumn
        
        Private columnmedia_Name As Global.System.Data.DataColumn
        
        Private columnMedia As Global.System.Data.DataColumn
        
        Private columnOsszBe As Global.System.Data.DataColumn
        
        Private columnOsszKi As Global.System.Data.DataColumn
        
        Private columnFizetve As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("isvInvoice")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Public Event isvInvoiceRowChanged As isvInvoiceRowChangeEventHandler
        
        Public Event isvInvoiceRowChanging As isvInvoiceRowChangeEventHandler
        
        Public Event isvInvoiceRowDeleted As isvInvoiceRowChangeEventHandler
        
        Public Event isvInvoiceRowDeleting As isvInvoiceRowChangeEventHandler
        
        Friend ReadOnly Property VevoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVevo
            End Get
        End Property
        
        Friend ReadOnly Property ValutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValuta
            End Get
        End Property
        
        Friend ReadOnly Property IrodaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIroda
            End Get
        End Property
        
        Friend ReadOnly Property user_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_UniId
            End Get
        End Property
        
        Friend ReadOnly Property user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TechId
            End Get
        End Property
        
        Friend ReadOnly Property user_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property user_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property user_changeoffice_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_changeoffice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property user_ChangeDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_ChangeDateTo
            End Get
        End Property
        
        Friend ReadOnly Property user_ChangeDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_ChangeDateFrom
            End Get
        End Property
        
        Friend ReadOnly Property user_LoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Login
            End Get
        End Property
        
        Friend ReadOnly Property user_PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Password
            End Get
        End Property
        
        Friend ReadOnly Property user_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Name
            End Get
        End Property
        
        Friend ReadOnly Property user_NickColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Nick
            End Get
        End Property
        
        Friend ReadOnly Property user_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Active
            End Get
        End Property
        
        Friend ReadOnly Property user_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Code
            End Get
        End Property
        
        Friend ReadOnly Property user_ActivityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Activity
            End Get
        End Property
        
        Friend ReadOnly Property user_DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfBirth
            End Get
        End Property
        
        Friend ReadOnly Property user_BirthPlaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_BirthPlace
            End Get
        End Property
        
        Friend ReadOnly Property user_MotherNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_MotherName
            End Get
        End Property
        
        Friend ReadOnly Property user_MaidenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_MaidenName
            End Get
        End Property
        
        Friend ReadOnly Property user_IDCardNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_IDCardNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_TAJNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TAJNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_TaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TaxNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_PensionOrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_PensionOrg
            End Get
        End Property
        
        Friend ReadOnly Property user_PensionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_PensionNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_DateOfJoinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfJoin
            End Get
        End Property
        
        Friend ReadOnly Property user_DateOfLeaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfLeave
            End Get
        End Property
        
        Friend ReadOnly Property user_HolidaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Holidays
            End Get
        End Property
        
        Friend ReadOnly Property user_LocaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Locale
            End Get
        End Property
        
        Friend ReadOnly Property user_OrganizerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Organizer
            End Get
        End Property
        
        Friend ReadOnly Property user_DivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Division
            End Get
        End Property
        
        Friend ReadOnly Property office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property office_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property office_center_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_center_TechId
            End Get
        End Property
        
        Friend ReadOnly Property office_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Name
            End Get
        End Property
        
        Friend ReadOnly Property office_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property office_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_City
            End Get
        End Property
        
        Friend ReadOnly Property office_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Address
            End Get
        End Property
        
        Friend ReadOnly Property office_TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Telephone
            End Get
        End Property
        
        Friend ReadOnly Property office_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Fax
            End Get
        End Property
        
        Friend ReadOnly Property office_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Email
            End Get
        End Property
        
        Friend ReadOnly Property office_ContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Contact
            End Get
        End Property
        
        Friend ReadOnly Property office_NUCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_NUCode
            End Get
        End Property
        
        Friend ReadOnly Property office_IATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_IATA
            End Get
        End Property
        
        Friend ReadOnly Property office_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Active
            End Get
        End Property
        
        Friend ReadOnly Property office_QUALARA_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_QUALARA_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_trag_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_trag_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_PCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_PCC
            End Get
        End Property
        
        Friend ReadOnly Property office_FilterFlightTicketsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_FilterFlightTickets
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultDiscountPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultDiscountPercent
            End Get
        End Property
        
        Friend ReadOnly Property office_DiscountModifiableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DiscountModifiable
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpHostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpHost
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpPort
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpLoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpLogin
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpPassword
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpSubject
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpTo
            End Get
        End Property
        
        Friend ReadOnly Property inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_invtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_invtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_paymode_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_office_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_center_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_center_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_user_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_user_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_client_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_client_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property inv_inv_UniId_StornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Storno
            End Get
        End Property
        
        Friend ReadOnly Property inv_inv_UniId_CorrectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Correction
            End Get
        End Property
        
        Friend ReadOnly Property inv_country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_country_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Number
            End Get
        End Property
        
        Friend ReadOnly Property inv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Name
            End Get
        End Property
        
        Friend ReadOnly Property inv_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property inv_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_City
            End Get
        End Property
        
        Friend ReadOnly Property inv_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Address
            End Get
        End Property
        
        Friend ReadOnly Property inv_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_MakeOutDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_FulFilmentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_FulFilmentDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_DeadlineDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_PaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PaymentDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_TripDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_TripDateFrom
            End Get
        End Property
        
        Friend ReadOnly Property inv_TripDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_TripDateTo
            End Get
        End Property
        
        Friend ReadOnly Property inv_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Price
            End Get
        End Property
        
        Friend ReadOnly Property inv_PriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PriceHUF
            End Get
        End Property
        
        Friend ReadOnly Property inv_CurrRateFulFillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CurrRateFulFill
            End Get
        End Property
        
        Friend ReadOnly Property inv_CurrRatePaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CurrRatePayment
            End Get
        End Property
        
        Friend ReadOnly Property inv_CommentHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CommentHeader
            End Get
        End Property
        
        Friend ReadOnly Property inv_CommentFooterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CommentFooter
            End Get
        End Property
        
        Friend ReadOnly Property inv_PrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Printed
            End Get
        End Property
        
        Friend ReadOnly Property inv_PrintCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PrintCount
            End Get
        End Property
        
        Friend ReadOnly Property inv_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Package
            End Get
        End Property
        
        Friend ReadOnly Property inv_StornoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_StornoDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Delivered
            End Get
        End Property
        
        Friend ReadOnly Property inv_DeliveredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_DeliveredDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_ContractPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ContractPrice
            End Get
        End Property
        
        Friend ReadOnly Property inv_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property inv_GeneratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Generated
            End Get
        End Property
        
        Friend ReadOnly Property inv_ReportFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ReportFile
            End Get
        End Property
        
        Friend ReadOnly Property inv_PremiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Premium
            End Get
        End Property
        
        Friend ReadOnly Property inv_lang_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_lang_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_client_UniId_AgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_client_UniId_Agent
            End Get
        End Property
        
        Friend ReadOnly Property inv_VATClosedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_VATClosed
            End Get
        End Property
        
        Friend ReadOnly Property inv_VATDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_VATDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_ReservationNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ReservationNumber
            End Get
        End Property
        
        Friend ReadOnly Property inv_PremiumInvoiceReceivedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PremiumInvoiceReceived
            End Get
        End Property
        
        Friend ReadOnly Property inv_ReportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Report
            End Get
        End Property
        
        Friend ReadOnly Property inv_tsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ts
            End Get
        End Property
        
        Friend ReadOnly Property SzamlaszamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSzamlaszam
            End Get
        End Property
        
        Friend ReadOnly Property PartnerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartner
            End Get
        End Property
        
        Friend ReadOnly Property SzamlaKelteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSzamlaKelte
            End Get
        End Property
        
        Friend ReadOnly Property TeljesitesDatumaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeljesitesDatuma
            End Get
        End Property
        
        Friend ReadOnly Property FoglalasszamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoglalasszam
            End Get
        End Property
        
        Friend ReadOnly Property paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_UniId
            End Get
        End Property
        
        Friend ReadOnly Property paymode_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property paymode_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_NameHun
            End Get
        End Property
        
        Friend ReadOnly Property paymode_NameEngColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_NameEng
            End Get
        End Property
        
        Friend ReadOnly Property paymode_NameGerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_NameGer
            End Get
        End Property
        
        Friend ReadOnly Property paymode_NameFrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_NameFr
            End Get
        End Property
        
        Friend ReadOnly Property curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property curr_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property
        
        Friend ReadOnly Property curr_LongNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_LongName
            End Get
        End Property
        
        Friend ReadOnly Property curr_CentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Cent
            End Get
        End Property
        
        Friend ReadOnly Property res_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechId_TourOperatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_TourOperator
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechId_SalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_Sales
            End Get
        End Property
        
        Friend ReadOnly Property res_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_resstat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_resstat_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_restype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_restype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_program_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_program_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_catalog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_catalog_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_transtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_transtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_media_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_media_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property
        
        Friend ReadOnly Property res_NumberSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_NumberSales
            End Get
        End Property
        
        Friend ReadOnly Property res_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property res_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property res_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property res_BookingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_BookingDate
            End Get
        End Property
        
    End Class
    
    Partial Public Class isvPassengerEmailsDataTable
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property TorzsszamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTorzsszam
            End Get
        End Property
        
        Friend ReadOnly Property pass_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_UniId
            End Get
        End Property
        
        Friend ReadOnly Property pass_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_TechId
            End Get
        End Property
        
        Friend ReadOnly Property pass_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property pass_Office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property pass_User_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_User_TechId
            End Get
        End Property
        
        Friend ReadOnly Property pass_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Code
            End Get
        End Property
        
        Friend ReadOnly Property pass_FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_FirstName
            End Get
        End Property
        
        Friend ReadOnly Property pass_LastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_LastName
            End Get
        End Property
        
        Friend ReadOnly Property pass_MotherNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_MotherName
            End Get
        End Property
        
        Friend ReadOnly Property pass_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Name
            End Get
        End Property
        
        Friend ReadOnly Property pass_CompressedNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_CompressedName
            End Get
        End Property
        
        Friend ReadOnly Property pass_CertNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_CertNumber
            End Get
        End Property
        
        Friend ReadOnly Property pass_CertFillOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_CertFillOutDate
            End Get
        End Property
        
        Friend ReadOnly Property pass_CertExpDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_CertExpDate
            End Get
        End Property
        
        Friend ReadOnly Property pass_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Comment
            End Get
        End Property
        
        Friend ReadOnly Property pass_DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_DateOfBirth
            End Get
        End Property
        
        Friend ReadOnly Property pass_EtiquetteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Etiquette
            End Get
        End Property
        
        Friend ReadOnly Property pass_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Date
            End Get
        End Property
        
        Friend ReadOnly Property pass_SexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Sex
            End Get
        End Property
        
        Friend ReadOnly Property pass_Mister_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Mister_UniId
            End Get
        End Property
        
        Friend ReadOnly Property pass_MembershipCardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_MembershipCard
            End Get
        End Property
        
        Friend ReadOnly Property pass_Media_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Media_UniId
            End Get
        End Property
        
        Friend ReadOnly Property pass_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Child
            End Get
        End Property
        
        Friend ReadOnly Property pass_BannedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Banned
            End Get
        End Property
        
        Friend ReadOnly Property pass_FirstTripDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_FirstTripDate
            End Get
        End Property
        
        Friend ReadOnly Property pass_LastTripDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_LastTripDate
            End Get
        End Property
        
        Friend ReadOnly Property pass_TripCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_TripCount
            End Get
        End Property
        
        Friend ReadOnly Property pass_Client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Client_TechId
            End Get
        End Property
        
        Friend ReadOnly Property pass_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Price
            End Get
        End Property
        
        Friend ReadOnly Property pass_prefix_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_prefix_UniId
            End Get
        End Property
        
        Friend ReadOnly Property UtasnevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtasnev
            End Get
        End Property
        
        Friend ReadOnly Property avail_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_UniId
            End Get
        End Property
        
        Friend ReadOnly Property avail_AvailTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_AvailType
            End Get
        End Property
        
        Friend ReadOnly Property avail_ForeignTableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_ForeignTable
            End Get
        End Property
        
        Friend ReadOnly Property avail_ForeignIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_ForeignId
            End Get
        End Property
        
        Friend ReadOnly Property avail_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property avail_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_City
            End Get
        End Property
        
        Friend ReadOnly Property avail_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Address
            End Get
        End Property
        
        Friend ReadOnly Property avail_Country_BackUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Country_BackUp
            End Get
        End Property
        
        Friend ReadOnly Property avail_CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Country
            End Get
        End Property
        
        Friend ReadOnly Property avail_PrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Prefix
            End Get
        End Property
        
        Friend ReadOnly Property avail_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Number
            End Get
        End Property
        
        Friend ReadOnly Property avail_InternetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Internet
            End Get
        End Property
        
        Friend ReadOnly Property avail_ContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Contact
            End Get
        End Property
        
        Friend ReadOnly Property avail_SpamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Spam
            End Get
        End Property
        
        Friend ReadOnly Property avail_HomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Home
            End Get
        End Property
        
        Friend ReadOnly Property avail_WorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Work
            End Get
        End Property
        
        Friend ReadOnly Property avail_InvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Invoice
            End Get
        End Property
        
        Friend ReadOnly Property avail_PostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Post
            End Get
        End Property
        
        Friend ReadOnly Property avail_MobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Mobile
            End Get
        End Property
        
        Friend ReadOnly Property avail_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Fax
            End Get
        End Property
        
        Friend ReadOnly Property avail_WebPageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_WebPage
            End Get
        End Property
        
        Friend ReadOnly Property avail_MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavail_Mail
            End Get
        End Property
        
        Friend ReadOnly Property media_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmedia_UniId
            End Get
        End Property
        
        Friend ReadOnly Property media_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmedia_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property media_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmedia_Name
            End Get
        End Property
        
        Friend ReadOnly Property res_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechId_TourOperatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_TourOperator
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechId_SalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_Sales
            End Get
        End Property
        
        Friend ReadOnly Property res_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_resstat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_resstat_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_restype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_restype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_program_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_program_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_catalog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_catalog_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_transtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_transtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_media_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_media_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property
        
        Friend ReadOnly Property res_NumberSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_NumberSales
            End Get
        End Property
        
        Friend ReadOnly Property res_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property res_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property res_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property res_BookingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_BookingDate
            End Get
        End Property
        
        Friend ReadOnly Property res_ConditionalDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ConditionalDate
            End Get
        End Property
        
        Friend ReadOnly Property res_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DeadlineDate
            End Get
        End Property
        
        Friend ReadOnly Property res_AdultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Adult
            End Get
        End Property
        
        Friend ReadOnly Property res_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Child
            End Get
        End Property
        
        Friend ReadOnly Property res_InfantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Infant
            End Get
        End Property
        
        Friend ReadOnly Property res_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Comment
            End Get
        End Property
        
        Friend ReadOnly Property res_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Price
            End Get
        End Property
        
        Friend ReadOnly Property res_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Margin
            End Get
        End Property
        
        Friend ReadOnly Property res_BrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Brokerage
            End Get
        End Property
        
        Friend ReadOnly Property res_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Discount
            End Get
        End Property
        
        Friend ReadOnly Property res_ContractPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ContractPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_VoucherPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_VoucherPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_OrderFormPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_OrderFormPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_TravCondPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TravCondPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_TravelTicketPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TravelTicketPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientName
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientPostCode
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientCity
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientAddress
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientCountry_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientCountry_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientPhone
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientMobile
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientFax
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientMail
            End Get
        End Property
        
        Friend ReadOnly Property res_ProgramColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Program
            End Get
        End Property
        
        Friend ReadOnly Property res_ConfirmationPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ConfirmationPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_SubNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_SubNumber
            End Get
        End Property
        
        Friend ReadOnly Property res_admin_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_admin_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_orgstatus_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_orgstatus_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_SeveralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Several
            End Get
        End Property
        
        Friend ReadOnly Property res_AccomodationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Accomodation
            End Get
        End Property
        
        Friend ReadOnly Property res_ResellerAgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ResellerAgent
            End Get
        End Property
        
        Friend ReadOnly Property res_ResellerConsigneeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ResellerConsignee
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnTorzsszam = MyBase.Columns("Torzsszam")
            Me.columnpass_UniId = MyBase.Columns("pass_UniId")
            Me.columnpass_TechId = MyBase.Columns("pass_TechId")
            Me.columnpass_SysActive = MyBase.Columns("pass_SysActive")
            Me.columnpass_Office_TechId = MyBase.Columns("pass_Office_TechId")
            Me.columnpass_User_TechId = MyBase.Columns("pass_User_TechId")
            Me.columnpass_Code = MyBase.Columns("pass_Code")
            Me.columnpass_FirstName = MyBase.Columns("pass_FirstName")
            Me.columnpass_LastName = MyBase.Columns("pass_LastName")
            Me.columnpass_MotherName = MyBase.Columns("pass_MotherName")
            Me.columnpass_Name = MyBase.Columns("pass_Name")
            Me.columnpass_CompressedName = MyBase.Columns("pass_CompressedName")
            Me.columnpass_CertNumber = MyBase.Columns("pass_CertNumber")
            Me.columnpass_CertFillOutDate = MyBase.Columns("pass_CertFillOutDate")
            Me.columnpass_CertExpDate = MyBase.Columns("pass_CertExpDate")
            Me.columnpass_Comment = MyBase.Columns("pass_Comment")
            Me.columnpass_DateOfBirth = MyBase.Columns("pass_DateOfBirth")
            Me.columnpass_Etiquette = MyBase.Columns("pass_Etiquette")
            Me.columnpass_Date = MyBase.Columns("pass_Date")
            Me.columnpass_Sex = MyBase.Columns("pass_Sex")
            Me.columnpass_Mister_UniId = MyBase.Columns("pass_Mister_UniId")
            Me.columnpass_MembershipCard = MyBase.Columns("pass_MembershipCard")
            Me.columnpass_Media_UniId = MyBase.Columns("pass_Media_UniId")
            Me.columnpass_Child = MyBase.Columns("pass_Child")
            Me.columnpass_Banned = MyBase.Columns("pass_Banned")
            Me.columnpass_FirstTripDate = MyBase.Columns("pass_FirstTripDate")
            Me.columnpass_LastTripDate = MyBase.Columns("pass_LastTripDate")
            Me.columnpass_TripCount = MyBase.Columns("pass_TripCount")
            Me.columnpass_Client_TechId = MyBase.Columns("pass_Client_TechId")
            Me.columnpass_Price = MyBase.Columns("pass_Price")
            Me.columnpass_prefix_UniId = MyBase.Columns("pass_prefix_UniId")
            Me.columnUtasnev = MyBase.Columns("Utasnev")
            Me.columnavail_UniId = MyBase.Columns("avail_UniId")
            Me.columnavail_AvailType = MyBase.Columns("avail_AvailType")
            Me.columnavail_ForeignTable = MyBase.Columns("avail_ForeignTable")
            Me.columnavail_ForeignId = MyBase.Columns("avail_ForeignId")
            Me.columnavail_PostCode = MyBase.Columns("avail_PostCode")
            Me.columnavail_City = MyBase.Columns("avail_City")
            Me.columnavail_Address = MyBase.Columns("avail_Address")
            Me.columnavail_Country_BackUp = MyBase.Columns("avail_Country_BackUp")
            Me.columnavail_Country = MyBase.Columns("avail_Country")
            Me.columnavail_Prefix = MyBase.Columns("avail_Prefix")
            Me.columnavail_Number = MyBase.Columns("avail_Number")
            Me.columnavail_Internet = MyBase.Columns("avail_Internet")
            Me.columnavail_Contact = MyBase.Columns("avail_Contact")
            Me.columnavail_Spam = MyBase.Columns("avail_Spam")
            Me.columnavail_Home = MyBase.Columns("avail_Home")
            Me.columnavail_Work = MyBase.Columns("avail_Work")
            Me.columnavail_Invoice = MyBase.Columns("avail_Invoice")
            Me.columnavail_Post = MyBase.Columns("avail_Post")
            Me.columnavail_Mobile = MyBase.Columns("avail_Mobile")
            Me.columnavail_Fax = MyBase.Columns("avail_Fax")
            Me.columnavail_WebPage = MyBase.Columns("avail_WebPage")
            Me.columnavail_Mail = MyBase.Columns("avail_Mail")
            Me.columnmedia_UniId = MyBase.Columns("media_UniId")
            Me.columnmedia_SysActive = MyBase.Columns("media_SysActive")
            Me.columnmedia_Name = MyBase.Columns("media_Name")
            Me.columnres_UniId = MyBase.Columns("res_UniId")
            Me.columnres_TechId = MyBase.Columns("res_TechId")
            Me.columnres_SysActive = MyBase.Columns("res_SysActive")
            Me.columnres_client_TechId_TourOperator = MyBase.Columns("res_client_TechId_TourOperator")
            Me.columnres_client_TechId_Sales = MyBase.Columns("res_client_TechId_Sales")
            Me.columnres_user_TechId = MyBase.Columns("res_user_TechId")
            Me.columnres_office_TechId = MyBase.Columns("res_office_TechId")
            Me.columnres_curr_UniId = MyBase.Columns("res_curr_UniId")
            Me.columnres_client_TechId = MyBase.Columns("res_client_TechId")
            Me.columnres_resstat_UniId = MyBase.Columns("res_resstat_UniId")
            Me.columnres_restype_UniId = MyBase.Columns("res_restype_UniId")
            Me.columnres_program_UniId = MyBase.Columns("res_program_UniId")
            Me.columnres_catalog_UniId = MyBase.Columns("res_catalog_UniId")
            Me.columnres_transtype_UniId = MyBase.Columns("res_transtype_UniId")
            Me.columnres_media_UniId = MyBase.Columns("res_media_UniId")
            Me.columnres_Number = MyBase.Columns("res_Number")
            Me.columnres_NumberSales = MyBase.Columns("res_NumberSales")
            Me.columnres_PositionNumber = MyBase.Columns("res_PositionNumber")
            Me.columnres_DateFrom = MyBase.Columns("res_DateFrom")
            Me.columnres_DateTo = MyBase.Columns("res_DateTo")
            Me.columnres_BookingDate = MyBase.Columns("res_BookingDate")
            Me.columnres_ConditionalDate = MyBase.Columns("res_ConditionalDate")
            Me.columnres_DeadlineDate = MyBase.Columns("res_DeadlineDate")
            Me.columnres_Adult = MyBase.Columns("res_Adult")
            Me.columnres_Child = MyBase.Columns("res_Child")
            Me.columnres_Infant = MyBase.Columns("res_Infant")
            Me.columnres_Comment = MyBase.Columns("res_Comment")
            Me.columnres_Price = MyBase.Columns("res_Price")
            Me.columnres_Margin = MyBase.Columns("res_Margin")
            Me.columnres_Brokerage = MyBase.Columns("res_Brokerage")
            Me.columnres_Discount = MyBase.Columns("res_Discount")
            Me.columnres_ContractPrinted = MyBase.Columns("res_ContractPrinted")
            Me.columnres_VoucherPrinted = MyBase.Columns("res_VoucherPrinted")
            Me.columnres_OrderFormPrinted = MyBase.Columns("res_OrderFormPrinted")
            Me.columnres_TravCondPrinted = MyBase.Columns("res_TravCondPrinted")
            Me.columnres_TravelTicketPrinted = MyBase.Columns("res_TravelTicketPrinted")
            Me.columnres_ClientName = MyBase.Columns("res_ClientName")
            Me.columnres_ClientPostCode = MyBase.Columns("res_ClientPostCode")
            Me.columnres_ClientCity = MyBase.Columns("res_ClientCity")
            Me.columnres_ClientAddress = MyBase.Columns("res_ClientAddress")
            Me.columnres_ClientCountry_UniId = MyBase.Columns("res_ClientCountry_UniId")
            Me.columnres_ClientPhone = MyBase.Columns("res_ClientPhone")
            Me.columnres_ClientMobile = MyBase.Columns("res_ClientMobile")
            Me.columnres_ClientFax = MyBase.Columns("res_ClientFax")
            Me.columnres_ClientMail = MyBase.Columns("res_ClientMail")
            Me.columnres_Program = MyBase.Columns("res_Program")
            Me.columnres_ConfirmationPrinted = MyBase.Columns("res_ConfirmationPrinted")
            Me.columnres_SubNumber = MyBase.Columns("res_SubNumber")
            Me.columnres_admin_TechId = MyBase.Columns("res_admin_TechId")
            Me.columnres_orgstatus_UniId = MyBase.Columns("res_orgstatus_UniId")
            Me.columnres_Several = MyBase.Columns("res_Several")
            Me.columnres_Accomodation = MyBase.Columns("res_Accomodation")
            Me.columnres_ResellerAgent = MyBase.Columns("res_ResellerAgent")
            Me.columnres_ResellerConsignee = MyBase.Columns("res_ResellerConsignee")
        End Sub
        
    End Class
    
    Partial Public Class isvPassengerEmailsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvPassengerEmailsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvPassengerEmailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class PassengerList_PassengerDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("PassengerList_Passenger")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PassengerList_PassengerRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PassengerList_PassengerRow)
        End Function
        
    End Class
    
    Partial Public Class PassengerList_PassengerRow
        Inherits Global.System.Data.DataRow
        
        Private tablePassengerList_Passenger As PassengerList_PassengerDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePassengerList_Passenger = CType(Me.Table,PassengerList_PassengerDataTable)
        End Sub
        
    End Class
    
    Partial Public Class PassengerList_PassengerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PassengerList_PassengerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As PassengerList_PassengerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class PassengerList_RoomTypeDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("PassengerList_RoomType")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PassengerList_RoomTypeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PassengerList_RoomTypeRow)
        End Function
        
    End Class
    
    Partial Public Class PassengerList_RoomTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tablePassengerList_RoomType As PassengerList_RoomTypeDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePassengerList_RoomType = CType(Me.Table,PassengerList_RoomTypeDataTable)
        End Sub
        
    End Class
    
    Partial Public Class PassengerList_RoomTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PassengerList_RoomTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As PassengerList_RoomTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class PassengerList_ReservationDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("PassengerList_Reservation")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PassengerList_ReservationRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PassengerList_ReservationRow)
        End Function
        
    End Class
    
    Partial Public Class PassengerList_ReservationRow
        Inherits Global.System.Data.DataRow
        
        Private tablePassengerList_Reservation As PassengerList_ReservationDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePassengerList_Reservation = CType(Me.Table,PassengerList_ReservationDataTable)
        End Sub
        
    End Class
    
    Partial Public Class PassengerList_ReservationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PassengerList_ReservationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As PassengerList_ReservationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class istOfficeDataTable
        
        Private columnoffice_UniId As Global.System.Data.DataColumn
        
        Private columnoffice_TechId As Global.System.Data.DataColumn
        
        Private columnoffice_SysActive As Global.System.Data.DataColumn
        
        Private columnoffice_center_TechId As Global.System.Data.DataColumn
        
        Private columnoffice_Name As Global.System.Data.DataColumn
        
        Private columnoffice_PostCode As Global.System.Data.DataColumn
        
        Private columnoffice_City As Global.System.Data.DataColumn
        
        Private columnoffice_Address As Global.System.Data.DataColumn
        
        Private columnoffice_Telephone As Global.System.Data.DataColumn
        
        Private columnoffice_Fax As Global.System.Data.DataColumn
        
        Private columnoffice_Email As Global.System.Data.DataColumn
        
        Private columnoffice_Contact As Global.System.Data.DataColumn
        
        Private columnoffice_NUCode As Global.System.Data.DataColumn
        
        Private columnoffice_IATA As Global.System.Data.DataColumn
        
        Private columnoffice_Active As Global.System.Data.DataColumn
        
        Private columnoffice_QUALARA_UniId As Global.System.Data.DataColumn
        
        Private columnoffice_trag_UniId As Global.System.Data.DataColumn
        
        Private columnoffice_PCC As Global.System.Data.DataColumn
        
        Private columnoffice_FilterFlightTickets As Global.System.Data.DataColumn
        
        Private columnoffice_DefaultDiscountPercent As Global.System.Data.DataColumn
        
        Private columnoffice_DiscountModifiable As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpHost As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpPort As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpLogin As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpPassword As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpSubject As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpTo As Global.System.Data.DataColumn
        
        Private columnoffice_DefaultPrinterName As Global.System.Data.DataColumn
        
        Private columnoffice_DefaultPrinterTray As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istOffice")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Public Event istOfficeRowChanged As istOfficeRowChangeEventHandler
        
        Public Event istOfficeRowChanging As istOfficeRowChangeEventHandler
        
        Public Event istOfficeRowDeleted As istOfficeRowChangeEventHandler
        
        Public Event istOfficeRowDeleting As istOfficeRowChangeEventHandler
        
        Friend ReadOnly Property office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property office_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property office_center_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_center_TechId
            End Get
        End Property
        
        Friend ReadOnly Property office_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Name
            End Get
        End Property
        
        Friend ReadOnly Property office_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property office_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_City
            End Get
        End Property
        
        Friend ReadOnly Property office_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Address
            End Get
        End Property
        
        Friend ReadOnly Property office_TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Telephone
            End Get
        End Property
        
        Friend ReadOnly Property office_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Fax
            End Get
        End Property
        
        Friend ReadOnly Property office_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Email
            End Get
        End Property
        
        Friend ReadOnly Property office_ContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Contact
            End Get
        End Property
        
        Friend ReadOnly Property office_NUCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_NUCode
            End Get
        End Property
        
        Friend ReadOnly Property office_IATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_IATA
            End Get
        End Property
        
        Friend ReadOnly Property office_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Active
            End Get
        End Property
        
        Friend ReadOnly Property office_QUALARA_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_QUALARA_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_trag_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_trag_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_PCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_PCC
            End Get
        End Property
        
        Friend ReadOnly Property office_FilterFlightTicketsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_FilterFlightTickets
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultDiscountPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultDiscountPercent
            End Get
        End Property
        
        Friend ReadOnly Property office_DiscountModifiableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DiscountModifiable
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpHostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpHost
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpPort
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpLoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpLogin
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpPassword
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpSubject
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpTo
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultPrinterNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultPrinterName
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultPrinterTrayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultPrinterTray
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnoffice_UniId = MyBase.Columns("office_UniId")
            Me.columnoffice_TechId = MyBase.Columns("office_TechId")
            Me.columnoffice_SysActive = MyBase.Columns("office_SysActive")
            Me.columnoffice_center_TechId = MyBase.Columns("office_center_TechId")
            Me.columnoffice_Name = MyBase.Columns("office_Name")
            Me.columnoffice_PostCode = MyBase.Columns("office_PostCode")
            Me.columnoffice_City = MyBase.Columns("office_City")
            Me.columnoffice_Address = MyBase.Columns("office_Address")
            Me.columnoffice_Telephone = MyBase.Columns("office_Telephone")
            Me.columnoffice_Fax = MyBase.Columns("office_Fax")
            Me.columnoffice_Email = MyBase.Columns("office_Email")
            Me.columnoffice_Contact = MyBase.Columns("office_Contact")
            Me.columnoffice_NUCode = MyBase.Columns("office_NUCode")
            Me.columnoffice_IATA = MyBase.Columns("office_IATA")
            Me.columnoffice_Active = MyBase.Columns("office_Active")
            Me.columnoffice_QUALARA_UniId = MyBase.Columns("office_QUALARA_UniId")
            Me.columnoffice_trag_UniId = MyBase.Columns("office_trag_UniId")
            Me.columnoffice_PCC = MyBase.Columns("office_PCC")
            Me.columnoffice_FilterFlightTickets = MyBase.Columns("office_FilterFlightTickets")
            Me.columnoffice_DefaultDiscountPercent = MyBase.Columns("office_DefaultDiscountPercent")
            Me.columnoffice_DiscountModifiable = MyBase.Columns("office_DiscountModifiable")
            Me.columnoffice_SmtpHost = MyBase.Columns("office_SmtpHost")
            Me.columnoffice_SmtpPort = MyBase.Columns("office_SmtpPort")
            Me.columnoffice_SmtpLogin = MyBase.Columns("office_SmtpLogin")
            Me.columnoffice_SmtpPassword = MyBase.Columns("office_SmtpPassword")
            Me.columnoffice_SmtpSubject = MyBase.Columns("office_SmtpSubject")
            Me.columnoffice_SmtpTo = MyBase.Columns("office_SmtpTo")
            Me.columnoffice_DefaultPrinterName = MyBase.Columns("office_DefaultPrinterName")
            Me.columnoffice_DefaultPrinterTray = MyBase.Columns("office_DefaultPrinterTray")
        End Sub
        
    End Class
    
    Partial Public Class istOfficeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istOfficeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istOfficeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class istBookKeepingConfigDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("istBookKeepingConfig")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istBookKeepingConfigRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istBookKeepingConfigRow)
        End Function
        
    End Class
    
    Partial Public Class istBookKeepingConfigRow
        Inherits Global.System.Data.DataRow
        
        Private tableistBookKeepingConfig As istBookKeepingConfigDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistBookKeepingConfig = CType(Me.Table,istBookKeepingConfigDataTable)
        End Sub
        
    End Class
    
    Partial Public Class istBookKeepingConfigRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istBookKeepingConfigRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istBookKeepingConfigRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvInvoiceItemsDataTable
        
        Private columnrealserv_UniId As Global.System.Data.DataColumn
        
        Private columnrealserv_TechId As Global.System.Data.DataColumn
        
        Private columnrealserv_SysActive As Global.System.Data.DataColumn
        
        Private columnrealserv_pretence_TechId As Global.System.Data.DataColumn
        
        Private columnrealserv_vat_TechId As Global.System.Data.DataColumn
        
        Private columnrealserv_Name As Global.System.Data.DataColumn
        
        Private columnrealserv_Code As Global.System.Data.DataColumn
        
        Private columnrealserv_Sign As Global.System.Data.DataColumn
        
        Private columnrealserv_Active As Global.System.Data.DataColumn
        
        Private columnrealserv_CenterView As Global.System.Data.DataColumn
        
        Private columnrealserv_Margin As Global.System.Data.DataColumn
        
        Private columnrealserv_Protected As Global.System.Data.DataColumn
        
        Private columnrealserv_Service As Global.System.Data.DataColumn
        
        Private columnrealserv_Interior As Global.System.Data.DataColumn
        
        Private columnrealserv_EU As Global.System.Data.DataColumn
        
        Private columnrealserv_NonEU As Global.System.Data.DataColumn
        
        Private columnrealserv_FlightTicket As Global.System.Data.DataColumn
        
        Private columnrealserv_Tax As Global.System.Data.DataColumn
        
        Private columnrealserv_InvoiceString As Global.System.Data.DataColumn
        
        Private columnpretence_UniId As Global.System.Data.DataColumn
        
        Private columnpretence_TechId As Global.System.Data.DataColumn
        
        Private columnpretence_SysActive As Global.System.Data.DataColumn
        
        Private columnpretence_pretencetype_UniId As Global.System.Data.DataColumn
        
        Private columnpretence_Name As Global.System.Data.DataColumn
        
        Private columnpretence_LedgerNumInterior As Global.System.Data.DataColumn
        
        Private columnpretence_LedgerNumEU As Global.System.Data.DataColumn
        
        Private columnpretence_LedgerNumNonEU As Global.System.Data.DataColumn
        
        Private columnpretence_LedgerNumVAT As Global.System.Data.DataColumn
        
        Private columnpretence_CenterView As Global.System.Data.DataColumn
        
        Private columnpretence_PlantCode As Global.System.Data.DataColumn
        
        Private columnpretence_Package As Global.System.Data.DataColumn
        
        Private columnMegnevezes As Global.System.Data.DataColumn
        
        Private columnvat_Name As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("isvInvoiceItems")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Public Event isvInvoiceItemsRowChanged As isvInvoiceItemsRowChangeEventHandler
        
        Public Event isvInvoiceItemsRowChanging As isvInvoiceItemsRowChangeEventHandler
        
        Public Event isvInvoiceItemsRowDeleted As isvInvoiceItemsRowChangeEventHandler
        
        Public Event isvInvoiceItemsRowDeleting As isvInvoiceItemsRowChangeEventHandler
        
        Friend ReadOnly Property realserv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property realserv_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_TechId
            End Get
        End Property
        
        Friend ReadOnly Property realserv_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property realserv_pretence_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_pretence_TechId
            End Get
        End Property
        
        Friend ReadOnly Property realserv_vat_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_vat_TechId
            End Get
        End Property
        
        Friend ReadOnly Property realserv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Name
            End Get
        End Property
        
        Friend ReadOnly Property realserv_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Code
            End Get
        End Property
        
        Friend ReadOnly Property realserv_SignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Sign
            End Get
        End Property
        
        Friend ReadOnly Property realserv_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Active
            End Get
        End Property
        
        Friend ReadOnly Property realserv_CenterViewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_CenterView
            End Get
        End Property
        
        Friend ReadOnly Property realserv_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Margin
            End Get
        End Property
        
        Friend ReadOnly Property realserv_ProtectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Protected
            End Get
        End Property
        
        Friend ReadOnly Property realserv_ServiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Service
            End Get
        End Property
        
        Friend ReadOnly Property realserv_InteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Interior
            End Get
        End Property
        
        Friend ReadOnly Property realserv_EUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_EU
            End Get
        End Property
        
        Friend ReadOnly Property realserv_NonEUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_NonEU
            End Get
        End Property
        
        Friend ReadOnly Property realserv_FlightTicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_FlightTicket
            End Get
        End Property
        
        Friend ReadOnly Property realserv_TaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Tax
            End Get
        End Property
        
        Friend ReadOnly Property realserv_InvoiceStringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_InvoiceString
            End Get
        End Property
        
        Friend ReadOnly Property pretence_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_UniId
            End Get
        End Property
        
        Friend ReadOnly Property pretence_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_TechId
            End Get
        End Property
        
        Friend ReadOnly Property pretence_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property pretence_pretencetype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_pretencetype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property pretence_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_Name
            End Get
        End Property
        
        Friend ReadOnly Property pretence_LedgerNumInteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumInterior
            End Get
        End Property
        
    End Class
    
    Partial Public Class isvInvoiceItemsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvInvoiceItemsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvInvoiceItemsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvPretenceDataTable
        
        Friend Sub New()
            MyBase.New("isvPretence")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property MegnevezesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMegnevezes
            End Get
        End Property
        
        Friend ReadOnly Property TipusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipus
            End Get
        End Property
        
        Friend ReadOnly Property pretence_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_UniId
            End Get
        End Property
        
        Friend ReadOnly Property pretence_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_TechId
            End Get
        End Property
        
        Friend ReadOnly Property pretence_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property pretence_pretencetype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_pretencetype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property pretence_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_Name
            End Get
        End Property
        
        Friend ReadOnly Property pretence_LedgerNumInteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumInterior
            End Get
        End Property
        
        Friend ReadOnly Property pretence_LedgerNumEUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumEU
            End Get
        End Property
        
        Friend ReadOnly Property pretence_LedgerNumNonEUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumNonEU
            End Get
        End Property
        
        Friend ReadOnly Property pretence_LedgerNumVATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumVAT
            End Get
        End Property
        
        Friend ReadOnly Property pretence_CenterViewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_CenterView
            End Get
        End Property
        
        Friend ReadOnly Property pretence_PlantCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_PlantCode
            End Get
        End Property
        
        Friend ReadOnly Property pretence_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_Package
            End Get
        End Property
        
        Friend ReadOnly Property pretype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property pretype_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretype_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property pretype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretype_Name
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnMegnevezes = MyBase.Columns("Megnevezes")
            Me.columnTipus = MyBase.Columns("Tipus")
            Me.columnpretence_UniId = MyBase.Columns("pretence_UniId")
            Me.columnpretence_TechId = MyBase.Columns("pretence_TechId")
            Me.columnpretence_SysActive = MyBase.Columns("pretence_SysActive")
            Me.columnpretence_pretencetype_UniId = MyBase.Columns("pretence_pretencetype_UniId")
            Me.columnpretence_Name = MyBase.Columns("pretence_Name")
            Me.columnpretence_LedgerNumInterior = MyBase.Columns("pretence_LedgerNumInterior")
            Me.columnpretence_LedgerNumEU = MyBase.Columns("pretence_LedgerNumEU")
            Me.columnpretence_LedgerNumNonEU = MyBase.Columns("pretence_LedgerNumNonEU")
            Me.columnpretence_LedgerNumVAT = MyBase.Columns("pretence_LedgerNumVAT")
            Me.columnpretence_CenterView = MyBase.Columns("pretence_CenterView")
            Me.columnpretence_PlantCode = MyBase.Columns("pretence_PlantCode")
            Me.columnpretence_Package = MyBase.Columns("pretence_Package")
            Me.columnpretype_UniId = MyBase.Columns("pretype_UniId")
            Me.columnpretype_SysActive = MyBase.Columns("pretype_SysActive")
            Me.columnpretype_Name = MyBase.Columns("pretype_Name")
        End Sub
        
    End Class
    
    Partial Public Class istCenterDataTable
        
        Friend Sub New()
            MyBase.New("istCenter")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property center_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_UniId
            End Get
        End Property
        
        Friend ReadOnly Property center_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_TechId
            End Get
        End Property
        
        Friend ReadOnly Property center_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property center_MiteNia_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_MiteNia_UniId
            End Get
        End Property
        
        Friend ReadOnly Property center_trag_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_trag_UniId
            End Get
        End Property
        
        Friend ReadOnly Property center_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Name
            End Get
        End Property
        
        Friend ReadOnly Property center_ShortNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ShortName
            End Get
        End Property
        
        Friend ReadOnly Property center_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property center_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_City
            End Get
        End Property
        
        Friend ReadOnly Property center_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Address
            End Get
        End Property
        
        Friend ReadOnly Property center_CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Country
            End Get
        End Property
        
        Friend ReadOnly Property center_BillPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_BillPostCode
            End Get
        End Property
        
        Friend ReadOnly Property center_BillCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_BillCity
            End Get
        End Property
        
        Friend ReadOnly Property center_BillAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_BillAddress
            End Get
        End Property
        
        Friend ReadOnly Property center_TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Telephone
            End Get
        End Property
        
        Friend ReadOnly Property center_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Fax
            End Get
        End Property
        
        Friend ReadOnly Property center_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Email
            End Get
        End Property
        
        Friend ReadOnly Property center_WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Web
            End Get
        End Property
        
        Friend ReadOnly Property center_TaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_TaxNumber
            End Get
        End Property
        
        Friend ReadOnly Property center_EUTaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_EUTaxNumber
            End Get
        End Property
        
        Friend ReadOnly Property center_LicenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Licence
            End Get
        End Property
        
        Friend ReadOnly Property center_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Date
            End Get
        End Property
        
        Friend ReadOnly Property center_InvoiceCopyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceCopy
            End Get
        End Property
        
        Friend ReadOnly Property center_InvoiceDeadLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceDeadLine
            End Get
        End Property
        
        Friend ReadOnly Property center_GeneralProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_GeneralProfit
            End Get
        End Property
        
        Friend ReadOnly Property center_ModifyFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ModifyFee
            End Get
        End Property
        
        Friend ReadOnly Property center_CancelFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_CancelFee
            End Get
        End Property
        
        Friend ReadOnly Property center_StornoFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoFee
            End Get
        End Property
        
        Friend ReadOnly Property center_StornoNoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoNone
            End Get
        End Property
        
        Friend ReadOnly Property center_StornoIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoInc
            End Get
        End Property
        
        Friend ReadOnly Property center_StornoAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoAdd
            End Get
        End Property
        
        Friend ReadOnly Property center_StornoDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoDateFrom
            End Get
        End Property
        
        Friend ReadOnly Property center_CurrencyEnabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_CurrencyEnabled
            End Get
        End Property
        
        Friend ReadOnly Property center_ReceiptRequiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ReceiptRequired
            End Get
        End Property
        
        Friend ReadOnly Property center_DetailedInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_DetailedInvoice
            End Get
        End Property
        
        Friend ReadOnly Property center_ShowPaymentInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ShowPaymentInvoice
            End Get
        End Property
        
        Friend ReadOnly Property center_ShowMiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ShowMite
            End Get
        End Property
        
        Friend ReadOnly Property center_defaultcurrency_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_defaultcurrency_UniId
            End Get
        End Property
        
        Friend ReadOnly Property center_bookkeeper_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_bookkeeper_UniId
            End Get
        End Property
        
        Friend ReadOnly Property center_QUALARAFilePathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_QUALARAFilePath
            End Get
        End Property
        
        Friend ReadOnly Property center_NUraIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_NUraIP
            End Get
        End Property
        
        Friend ReadOnly Property center_NALoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_NALogin
            End Get
        End Property
        
        Friend ReadOnly Property center_NAPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_NAPassword
            End Get
        End Property
        
        Friend ReadOnly Property center_FinancialCloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FinancialClose
            End Get
        End Property
        
        Friend ReadOnly Property center_CompanyLogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_CompanyLogo
            End Get
        End Property
        
        Friend ReadOnly Property center_LockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Lock
            End Get
        End Property
        
        Friend ReadOnly Property center_VersionMajorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_VersionMajor
            End Get
        End Property
        
        Friend ReadOnly Property center_VersionMinorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_VersionMinor
            End Get
        End Property
        
        Friend ReadOnly Property center_VersionBuildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_VersionBuild
            End Get
        End Property
        
        Friend ReadOnly Property center_PdfFilesPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PdfFilesPath
            End Get
        End Property
        
        Friend ReadOnly Property center_BookKeepingMarkDeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_BookKeepingMarkDelivered
            End Get
        End Property
        
        Friend ReadOnly Property center_UsePartnerBookingCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_UsePartnerBookingCode
            End Get
        End Property
        
        Friend ReadOnly Property center_InvoiceAdvanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceAdvance
            End Get
        End Property
        
        Friend ReadOnly Property center_InvoicePaymentrequestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoicePaymentrequest
            End Get
        End Property
        
        Friend ReadOnly Property center_InvoiceOppressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceOppress
            End Get
        End Property
        
        Friend ReadOnly Property center_InvoiceNumberYearlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceNumberYearly
            End Get
        End Property
        
        Friend ReadOnly Property center_CashReceiptNumberYearlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_CashReceiptNumberYearly
            End Get
        End Property
        
        Friend ReadOnly Property center_FinancialCloseDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FinancialCloseDate
            End Get
        End Property
        
        Friend ReadOnly Property center_InvoiceMarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceMargin
            End Get
        End Property
        
        Friend ReadOnly Property center_ClientCodeIsNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ClientCodeIsNumber
            End Get
        End Property
        
        Friend ReadOnly Property center_DefaultSupplierCurrency_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_DefaultSupplierCurrency_UniId
            End Get
        End Property
        
        Friend ReadOnly Property center_ReservationDeadlineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ReservationDeadline
            End Get
        End Property
        
        Friend ReadOnly Property center_ReservationConditionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ReservationConditional
            End Get
        End Property
        
        Friend ReadOnly Property center_ReservationMaxLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ReservationMaxLength
            End Get
        End Property
        
        Friend ReadOnly Property center_InvoiceCheckFulFilmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceCheckFulFilment
            End Get
        End Property
        
        Friend ReadOnly Property center_GenerateInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_GenerateInvoice
            End Get
        End Property
        
        Friend ReadOnly Property center_GenerateDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_GenerateDays
            End Get
        End Property
        
        Friend ReadOnly Property center_TicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Ticket
            End Get
        End Property
        
        Friend ReadOnly Property center_VoucherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Voucher
            End Get
        End Property
        
        Friend ReadOnly Property center_InvoiceWithoutInsuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceWithoutInsurance
            End Get
        End Property
        
        Friend ReadOnly Property center_DetailedAdvanceInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_DetailedAdvanceInvoice
            End Get
        End Property
        
        Friend ReadOnly Property center_InvoiceRequiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceRequired
            End Get
        End Property
        
        Friend ReadOnly Property center_UniqueOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_UniqueOrder
            End Get
        End Property
        
        Friend ReadOnly Property center_UniqueOrderFormColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_UniqueOrderForm
            End Get
        End Property
        
        Friend ReadOnly Property center_UniqueVoucherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_UniqueVoucher
            End Get
        End Property
        
        Friend ReadOnly Property center_UniqueConfirmationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_UniqueConfirmation
            End Get
        End Property
        
        Friend ReadOnly Property center_UniqueRequestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_UniqueRequest
            End Get
        End Property
        
        Friend ReadOnly Property center_CashReceiptandInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_CashReceiptandInvoice
            End Get
        End Property
        
        Friend ReadOnly Property center_InvoiceandCashReceiptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceandCashReceipt
            End Get
        End Property
        
        Friend ReadOnly Property center_ManualCashRegisterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ManualCashRegister
            End Get
        End Property
        
        Friend ReadOnly Property center_CheckonInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_CheckonInvoice
            End Get
        End Property
        
        Friend ReadOnly Property center_PackageWithGeneralProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PackageWithGeneralProfit
            End Get
        End Property
        
        Friend ReadOnly Property center_NonPackageWithGeneralProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_NonPackageWithGeneralProfit
            End Get
        End Property
        
        Friend ReadOnly Property center_PackageDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PackageDiscount
            End Get
        End Property
        
        Friend ReadOnly Property center_PaySupplierAfterConfirmedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PaySupplierAfterConfirmed
            End Get
        End Property
        
        Friend ReadOnly Property center_CurrencyRateImportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_CurrencyRateImport
            End Get
        End Property
        
        Friend ReadOnly Property center_ReservationStornoInvoiceAdvanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ReservationStornoInvoiceAdvance
            End Get
        End Property
        
        Friend ReadOnly Property center_ReservationStornoInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ReservationStornoInvoice
            End Get
        End Property
        
        Friend ReadOnly Property center_GenerateAdvanceInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_GenerateAdvanceInvoice
            End Get
        End Property
        
        Friend ReadOnly Property center_ModulesCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ModulesCode
            End Get
        End Property
        
        Friend ReadOnly Property center_EventLogMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_EventLogMonth
            End Get
        End Property
        
        Friend ReadOnly Property center_tokeninvtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_tokeninvtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property center_StornoAddReqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoAddReq
            End Get
        End Property
        
        Friend ReadOnly Property center_DutyNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_DutyNumber
            End Get
        End Property
        
        Friend ReadOnly Property center_CollateralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Collateral
            End Get
        End Property
        
        Friend ReadOnly Property center_ProxyHostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ProxyHost
            End Get
        End Property
        
        Friend ReadOnly Property center_ProxyPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ProxyPort
            End Get
        End Property
        
        Friend ReadOnly Property center_ProxyLoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ProxyLogin
            End Get
        End Property
        
        Friend ReadOnly Property center_ProxyPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ProxyPassword
            End Get
        End Property
        
        Friend ReadOnly Property center_FlightTicketImportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FlightTicketImport
            End Get
        End Property
        
        Friend ReadOnly Property center_UpdateDirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_UpdateDir
            End Get
        End Property
        
        Friend ReadOnly Property center_TokenCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_TokenCode
            End Get
        End Property
        
        Friend ReadOnly Property center_IndividualCatalogCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_IndividualCatalogCode
            End Get
        End Property
        
        Friend ReadOnly Property center_ReservationRetroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ReservationRetro
            End Get
        End Property
        
        Friend ReadOnly Property center_InvoiceClientTransferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceClientTransfer
            End Get
        End Property
        
        Friend ReadOnly Property center_StornoInvoiceOnResModColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoInvoiceOnResMod
            End Get
        End Property
        
        Friend ReadOnly Property center_PaymentDeadlineTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PaymentDeadlineText
            End Get
        End Property
        
        Friend ReadOnly Property center_InsuranceInvoiceCopyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InsuranceInvoiceCopy
            End Get
        End Property
        
        Friend ReadOnly Property center_MediaOnReportsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_MediaOnReports
            End Get
        End Property
        
        Friend ReadOnly Property center_FlightTicketInvoicingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FlightTicketInvoicing
            End Get
        End Property
        
        Friend ReadOnly Property center_StornoDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoDays
            End Get
        End Property
        
        Friend ReadOnly Property center_PaqReqUseContractPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PaqReqUseContractPrice
            End Get
        End Property
        
        Friend ReadOnly Property center_StornoMustPrintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoMustPrint
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
    End Class
    
    Partial Public Class isvInvoicePositionDataTable
        
    End Class
    
    Partial Public Class isvInvoicePositionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvInvoicePositionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvInvoicePositionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvContractMonetaryTransactionsDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("isvContractMonetaryTransactions")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvContractMonetaryTransactionsRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvContractMonetaryTransactionsRow)
        End Function
        
    End Class
    
    Partial Public Class isvContractMonetaryTransactionsRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvContractMonetaryTransactions As isvContractMonetaryTransactionsDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvContractMonetaryTransactions = CType(Me.Table,isvContractMonetaryTransactionsDataTable)
        End Sub
        
    End Class
    
    Partial Public Class isvContractMonetaryTransactionsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvContractMonetaryTransactionsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvContractMonetaryTransactionsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvReservationWithoutPremiumNotMadeOutDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("isvReservationWithoutPremiumNotMadeOut")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvReservationWithoutPremiumNotMadeOutRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvReservationWithoutPremiumNotMadeOutRow)
        End Function
        
    End Class
    
    Partial Public Class isvReservationWithoutPremiumNotMadeOutRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvReservationWithoutPremiumNotMadeOut As isvReservationWithoutPremiumNotMadeOutDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvReservationWithoutPremiumNotMadeOut = CType(Me.Table,isvReservationWithoutPremiumNotMadeOutDataTable)
        End Sub
        
    End Class
    
    Partial Public Class isvReservationWithoutPremiumNotMadeOutRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvReservationWithoutPremiumNotMadeOutRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvReservationWithoutPremiumNotMadeOutRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvReservationWithoutPremiumDataTable
        Inherits Global.System.Data.DataTable
        
        Private columninv_Price As Global.System.Data.DataColumn
        
        Private columncurr_Name As Global.System.Data.DataColumn
        
        Private columnprog_Name As Global.System.Data.DataColumn
        
        Private columnProgram As Global.System.Data.DataColumn
        
        Private columnIndulasIdeje As Global.System.Data.DataColumn
        
        Private columnValuta As Global.System.Data.DataColumn
        
        Private columnres_media_UniId As Global.System.Data.DataColumn
        
        Private columnres_office_TechId As Global.System.Data.DataColumn
        
        Private columnres_client_TechId As Global.System.Data.DataColumn
        
        Private columnNev As Global.System.Data.DataColumn
        
        Private columnres_Number As Global.System.Data.DataColumn
        
        Private columnres_SubNumber As Global.System.Data.DataColumn
        
        Private columnres_BookingDate As Global.System.Data.DataColumn
        
        Private columnres_DateFrom As Global.System.Data.DataColumn
        
        Private columnres_DateTo As Global.System.Data.DataColumn
        
        Private columnrespass_Name As Global.System.Data.DataColumn
        
        Private columnres_Brokerage As Global.System.Data.DataColumn
        
        Private columnres_Price As Global.System.Data.DataColumn
        
        Private columnres_PositionNumber As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("isvReservationWithoutPremium")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property inv_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Price
            End Get
        End Property
        
        Friend ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property
        
        Friend ReadOnly Property prog_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Name
            End Get
        End Property
        
        Friend ReadOnly Property ProgramColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgram
            End Get
        End Property
        
        Friend ReadOnly Property IndulasIdejeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndulasIdeje
            End Get
        End Property
        
        Friend ReadOnly Property ValutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValuta
            End Get
        End Property
        
        Friend ReadOnly Property res_media_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_media_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId
            End Get
        End Property
        
        Friend ReadOnly Property NevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNev
            End Get
        End Property
        
        Friend ReadOnly Property res_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property
        
        Friend ReadOnly Property res_SubNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_SubNumber
            End Get
        End Property
        
        Friend ReadOnly Property res_BookingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_BookingDate
            End Get
        End Property
        
        Friend ReadOnly Property res_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property res_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property respass_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_Name
            End Get
        End Property
        
        Friend ReadOnly Property res_BrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Brokerage
            End Get
        End Property
        
        Friend ReadOnly Property res_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Price
            End Get
        End Property
        
        Friend ReadOnly Property res_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_PositionNumber
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columninv_Price = MyBase.Columns("inv_Price")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
            Me.columnprog_Name = MyBase.Columns("prog_Name")
            Me.columnProgram = MyBase.Columns("Program")
            Me.columnIndulasIdeje = MyBase.Columns("IndulasIdeje")
            Me.columnValuta = MyBase.Columns("Valuta")
            Me.columnres_media_UniId = MyBase.Columns("res_media_UniId")
            Me.columnres_office_TechId = MyBase.Columns("res_office_TechId")
            Me.columnres_client_TechId = MyBase.Columns("res_client_TechId")
            Me.columnNev = MyBase.Columns("Nev")
            Me.columnres_Number = MyBase.Columns("res_Number")
            Me.columnres_SubNumber = MyBase.Columns("res_SubNumber")
            Me.columnres_BookingDate = MyBase.Columns("res_BookingDate")
            Me.columnres_DateFrom = MyBase.Columns("res_DateFrom")
            Me.columnres_DateTo = MyBase.Columns("res_DateTo")
            Me.columnrespass_Name = MyBase.Columns("respass_Name")
            Me.columnres_Brokerage = MyBase.Columns("res_Brokerage")
            Me.columnres_Price = MyBase.Columns("res_Price")
            Me.columnres_PositionNumber = MyBase.Columns("res_PositionNumber")
        End Sub
        
        Private Sub InitClass()
            Me.columninv_Price = New Global.System.Data.DataColumn("inv_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Price)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
            Me.columnprog_Name = New Global.System.Data.DataColumn("prog_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_Name)
            Me.columnProgram = New Global.System.Data.DataColumn("Program", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgram)
            Me.columnIndulasIdeje = New Global.System.Data.DataColumn("IndulasIdeje", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndulasIdeje)
            Me.columnValuta = New Global.System.Data.DataColumn("Valuta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuta)
            Me.columnres_media_UniId = New Global.System.Data.DataColumn("res_media_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_media_UniId)
            Me.columnres_office_TechId = New Global.System.Data.DataColumn("res_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_office_TechId)
            Me.columnres_client_TechId = New Global.System.Data.DataColumn("res_client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_client_TechId)
            Me.columnNev = New Global.System.Data.DataColumn("Nev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNev)
            Me.columnres_Number = New Global.System.Data.DataColumn("res_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Number)
            Me.columnres_SubNumber = New Global.System.Data.DataColumn("res_SubNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_SubNumber)
            Me.columnres_BookingDate = New Global.System.Data.DataColumn("res_BookingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_BookingDate)
            Me.columnres_DateFrom = New Global.System.Data.DataColumn("res_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DateFrom)
            Me.columnres_DateTo = New Global.System.Data.DataColumn("res_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DateTo)
            Me.columnrespass_Name = New Global.System.Data.DataColumn("respass_Name", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_Name)
            Me.columnres_Brokerage = New Global.System.Data.DataColumn("res_Brokerage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Brokerage)
            Me.columnres_Price = New Global.System.Data.DataColumn("res_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Price)
            Me.columnres_PositionNumber = New Global.System.Data.DataColumn("res_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_PositionNumber)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvReservationWithoutPremiumRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvReservationWithoutPremiumRow)
        End Function
        
    End Class
    
    Partial Public Class isvReservationWithoutPremiumRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvReservationWithoutPremium = CType(Me.Table,isvReservationWithoutPremiumDataTable)
        End Sub
        
    End Class
    
    Partial Public Class isvInsuranceInvoiceDataTable
        
    End Class
    
    Partial Public Class isvInsuranceInvoiceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvInsuranceInvoiceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvInsuranceInvoiceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvCashRegisterDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("isvCashRegister")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvCashRegisterRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvCashRegisterRow)
        End Function
        
    End Class
    
    Partial Public Class isvCashRegisterRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvCashRegister As isvCashRegisterDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvCashRegister = CType(Me.Table,isvCashRegisterDataTable)
        End Sub
        
    End Class
    
    Partial Public Class isvCashRegisterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvCashRegisterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvCashRegisterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvFlightTicketStatDataTable
        
        Private columnLegitarsasag As Global.System.Data.DataColumn
        
        Private columnValuta As Global.System.Data.DataColumn
        
        Private columnRepjegySzam As Global.System.Data.DataColumn
        
        Private columnft_UniId As Global.System.Data.DataColumn
        
        Private columnft_SysActive As Global.System.Data.DataColumn
        
        Private columnft_Type As Global.System.Data.DataColumn
        
        Private columnft_paymode_UniId As Global.System.Data.DataColumn
        
        Private columnft_airlines_UniId As Global.System.Data.DataColumn
        
        Private columnft_inv_UniId As Global.System.Data.DataColumn
        
        Private columnft_user_TechId As Global.System.Data.DataColumn
        
        Private columnft_office_TechId As Global.System.Data.DataColumn
        
        Private columnft_bookinguser_TechId As Global.System.Data.DataColumn
        
        Private columnft_bookingoffice_TechId As Global.System.Data.DataColumn
        
        Private columnft_class_UniId As Global.System.Data.DataColumn
        
        Private columnft_curr_UniId As Global.System.Data.DataColumn
        
        Private columnft_qualara_UniId As Global.System.Data.DataColumn
        
        Private columnft_cashrecdet_TechId As Global.System.Data.DataColumn
        
        Private columnft_destcountry_UniId As Global.System.Data.DataColumn
        
        Private columnft_MakeOutDate As Global.System.Data.DataColumn
        
        Private columnft_Number As Global.System.Data.DataColumn
        
        Private columnft_Price As Global.System.Data.DataColumn
        
        Private columnft_Discount As Global.System.Data.DataColumn
        
        Private columnft_DiscountPercent As Global.System.Data.DataColumn
        
        Private columnft_TAX As Global.System.Data.DataColumn
        
        Private columnft_TAXExtra As Global.System.Data.DataColumn
        
        Private columnft_PassangerName As Global.System.Data.DataColumn
        
        Private columnft_PassangerType As Global.System.Data.DataColumn
        
        Private columnft_Route As Global.System.Data.DataColumn
        
        Private columnft_Distance As Global.System.Data.DataColumn
        
        Private columnft_Comment As Global.System.Data.DataColumn
        
        Private columnft_Segments As Global.System.Data.DataColumn
        
        Private columnft_ImportFile As Global.System.Data.DataColumn
        
        Private columnft_ImportDate As Global.System.Data.DataColumn
        
        Private columnft_NotInvoice As Global.System.Data.DataColumn
        
        Private columnft_ExchangeType As Global.System.Data.DataColumn
        
        Private columnft_RegistrationFee As Global.System.Data.DataColumn
        
        Private columnft_DepartureDate As Global.System.Data.DataColumn
        
        Private columnft_RecordLocator As Global.System.Data.DataColumn
        
        Private columnft_TransactionNumber As Global.System.Data.DataColumn
        
        Private columnft_TourCode As Global.System.Data.DataColumn
        
        Private columnft_ElectronicTicket As Global.System.Data.DataColumn
        
        Private columnft_ConnectingNumber As Global.System.Data.DataColumn
        
        Private columnft_Discount2 As Global.System.Data.DataColumn
        
        Private columnft_ManualPricing As Global.System.Data.DataColumn
        
        Private columnft_GlobalFares As Global.System.Data.DataColumn
        
        Private columnft_STP As Global.System.Data.DataColumn
        
        Private columnft_ExchangeNumber As Global.System.Data.DataColumn
        
        Private columnft_PriceExtra As Global.System.Data.DataColumn
        
        Private columnft_HandlingFee As Global.System.Data.DataColumn
        
        Private columnft_FreeText As Global.System.Data.DataColumn
        
        Private columnft_GroupName As Global.System.Data.DataColumn
        
        Private columninv_office_UniId As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("isvFlightTicketStat")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Public Event isvFlightTicketStatRowChanged As isvFlightTicketStatRowChangeEventHandler
        
        Public Event isvFlightTicketStatRowChanging As isvFlightTicketStatRowChangeEventHandler
        
        Public Event isvFlightTicketStatRowDeleted As isvFlightTicketStatRowChangeEventHandler
        
        Public Event isvFlightTicketStatRowDeleting As isvFlightTicketStatRowChangeEventHandler
        
        Friend ReadOnly Property LegitarsasagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLegitarsasag
            End Get
        End Property
        
        Friend ReadOnly Property ValutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValuta
            End Get
        End Property
        
        Friend ReadOnly Property RepjegySzamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepjegySzam
            End Get
        End Property
        
        Friend ReadOnly Property ft_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property ft_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Type
            End Get
        End Property
        
        Friend ReadOnly Property ft_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_paymode_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_airlines_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_airlines_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_inv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_bookinguser_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_bookinguser_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_bookingoffice_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_bookingoffice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_class_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_class_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_qualara_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_qualara_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_cashrecdet_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_cashrecdet_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_destcountry_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_destcountry_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_MakeOutDate
            End Get
        End Property
        
        Friend ReadOnly Property ft_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Number
            End Get
        End Property
        
        Friend ReadOnly Property ft_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Price
            End Get
        End Property
        
        Friend ReadOnly Property ft_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Discount
            End Get
        End Property
        
        Friend ReadOnly Property ft_DiscountPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_DiscountPercent
            End Get
        End Property
        
        Friend ReadOnly Property ft_TAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TAX
            End Get
        End Property
        
        Friend ReadOnly Property ft_TAXExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TAXExtra
            End Get
        End Property
        
        Friend ReadOnly Property ft_PassangerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PassangerName
            End Get
        End Property
        
        Friend ReadOnly Property ft_PassangerTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PassangerType
            End Get
        End Property
        
        Friend ReadOnly Property ft_RouteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Route
            End Get
        End Property
        
        Friend ReadOnly Property ft_DistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Distance
            End Get
        End Property
        
        Friend ReadOnly Property ft_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Comment
            End Get
        End Property
        
        Friend ReadOnly Property ft_SegmentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Segments
            End Get
        End Property
        
        Friend ReadOnly Property ft_ImportFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ImportFile
            End Get
        End Property
        
        Friend ReadOnly Property ft_ImportDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ImportDate
            End Get
        End Property
        
        Friend ReadOnly Property ft_NotInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_NotInvoice
            End Get
        End Property
        
        Friend ReadOnly Property ft_ExchangeTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ExchangeType
            End Get
        End Property
        
        Friend ReadOnly Property ft_RegistrationFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_RegistrationFee
            End Get
        End Property
        
        Friend ReadOnly Property ft_DepartureDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_DepartureDate
            End Get
        End Property
        
        Friend ReadOnly Property ft_RecordLocatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_RecordLocator
            End Get
        End Property
        
        Friend ReadOnly Property ft_TransactionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TransactionNumber
            End Get
        End Property
        
        Friend ReadOnly Property ft_TourCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TourCode
            End Get
        End Property
        
        Friend ReadOnly Property ft_ElectronicTicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ElectronicTicket
            End Get
        End Property
        
        Friend ReadOnly Property ft_ConnectingNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ConnectingNumber
            End Get
        End Property
        
        Friend ReadOnly Property ft_Discount2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Discount2
            End Get
        End Property
        
        Friend ReadOnly Property ft_ManualPricingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ManualPricing
            End Get
        End Property
        
        Friend ReadOnly Property ft_GlobalFaresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_GlobalFares
            End Get
        End Property
        
        Friend ReadOnly Property ft_STPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_STP
            End Get
        End Property
        
        Friend ReadOnly Property ft_ExchangeNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ExchangeNumber
            End Get
        End Property
        
        Friend ReadOnly Property ft_PriceExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PriceExtra
            End Get
        End Property
        
        Friend ReadOnly Property ft_HandlingFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_HandlingFee
            End Get
        End Property
        
        Friend ReadOnly Property ft_FreeTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_FreeText
            End Get
        End Property
        
        Friend ReadOnly Property ft_GroupNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_GroupName
            End Get
        End Property
        
        Friend ReadOnly Property inv_office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_office_UniId
            End Get
        End Property
        
    End Class
    
    Partial Public Class isvFlightTicketStatRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvFlightTicketStatRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvFlightTicketStatRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvReservationWithoutInvoiceDataTable
        
        Private columnoffice_UniId As Global.System.Data.DataColumn
        
        Private columnoffice_TechId As Global.System.Data.DataColumn
        
        Private columnoffice_SysActive As Global.System.Data.DataColumn
        
        Private columnoffice_center_TechId As Global.System.Data.DataColumn
        
        Private columnoffice_Name As Global.System.Data.DataColumn
        
        Private columnoffice_PostCode As Global.System.Data.DataColumn
        
        Private columnoffice_City As Global.System.Data.DataColumn
        
        Private columnoffice_Address As Global.System.Data.DataColumn
        
        Private columnoffice_Telephone As Global.System.Data.DataColumn
        
        Private columnoffice_Fax As Global.System.Data.DataColumn
        
        Private columnoffice_Email As Global.System.Data.DataColumn
        
        Private columnoffice_Contact As Global.System.Data.DataColumn
        
        Private columnoffice_NUCode As Global.System.Data.DataColumn
        
        Private columnoffice_IATA As Global.System.Data.DataColumn
        
        Private columnoffice_Active As Global.System.Data.DataColumn
        
        Private columnoffice_QUALARA_UniId As Global.System.Data.DataColumn
        
        Private columnoffice_trag_UniId As Global.System.Data.DataColumn
        
        Private columnoffice_PCC As Global.System.Data.DataColumn
        
        Private columnoffice_FilterFlightTickets As Global.System.Data.DataColumn
        
        Private columnoffice_DefaultDiscountPercent As Global.System.Data.DataColumn
        
        Private columnoffice_DiscountModifiable As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpHost As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpPort As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpLogin As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpPassword As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpSubject As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpTo As Global.System.Data.DataColumn
        
        Private columnoffice_DefaultPrinterName As Global.System.Data.DataColumn
        
        Private columnoffice_DefaultPrinterTray As Global.System.Data.DataColumn
        
        Private columnuser_UniId As Global.System.Data.DataColumn
        
        Private columnuser_TechId As Global.System.Data.DataColumn
        
        Private columnuser_SysActive As Global.System.Data.DataColumn
        
        Private columnuser_office_TechId As Global.System.Data.DataColumn
        
        Private columnuser_changeoffice_TechId As Global.System.Data.DataColumn
        
        Private columnuser_ChangeDateTo As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("isvReservationWithoutInvoice")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property office_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property office_center_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_center_TechId
            End Get
        End Property
        
        Friend ReadOnly Property office_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Name
            End Get
        End Property
        
        Friend ReadOnly Property office_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property office_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_City
            End Get
        End Property
        
        Friend ReadOnly Property office_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Address
            End Get
        End Property
        
        Friend ReadOnly Property office_TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Telephone
            End Get
        End Property
        
        Friend ReadOnly Property office_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Fax
            End Get
        End Property
        
        Friend ReadOnly Property office_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Email
            End Get
        End Property
        
        Friend ReadOnly Property office_ContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Contact
            End Get
        End Property
        
        Friend ReadOnly Property office_NUCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_NUCode
            End Get
        End Property
        
        Friend ReadOnly Property office_IATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_IATA
            End Get
        End Property
        
        Friend ReadOnly Property office_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Active
            End Get
        End Property
        
        Friend ReadOnly Property office_QUALARA_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_QUALARA_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_trag_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_trag_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_PCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_PCC
            End Get
        End Property
        
        Friend ReadOnly Property office_FilterFlightTicketsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_FilterFlightTickets
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultDiscountPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultDiscountPercent
            End Get
        End Property
        
        Friend ReadOnly Property office_DiscountModifiableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DiscountModifiable
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpHostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpHost
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpPort
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpLoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpLogin
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpPassword
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpSubject
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpTo
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultPrinterNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultPrinterName
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultPrinterTrayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultPrinterTray
            End Get
        End Property
        
        Friend ReadOnly Property user_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_UniId
            End Get
        End Property
        
        Friend ReadOnly Property user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TechId
            End Get
        End Property
        
        Friend ReadOnly Property user_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property user_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property user_changeoffice_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_changeoffice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property user_ChangeDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_ChangeDateTo
            End Get
        End Property
        
    End Class
    
    Partial Public Class isvSettlementDataTable
        
        Friend Sub New()
            MyBase.New("isvSettlement")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property supp_MainPassangerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_MainPassanger
            End Get
        End Property
        
        Friend ReadOnly Property res_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property
        
        Friend ReadOnly Property prog_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Name
            End Get
        End Property
        
        Friend ReadOnly Property res_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property res_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property supp_ContractPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_ContractPrice
            End Get
        End Property
        
        Friend ReadOnly Property supp_PremiumPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PremiumPrice
            End Get
        End Property
        
        Friend ReadOnly Property SzallitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSzallito
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnsupp_MainPassanger = MyBase.Columns("supp_MainPassanger")
            Me.columnres_Number = MyBase.Columns("res_Number")
            Me.columnprog_Name = MyBase.Columns("prog_Name")
            Me.columnres_DateFrom = MyBase.Columns("res_DateFrom")
            Me.columnres_DateTo = MyBase.Columns("res_DateTo")
            Me.columnsupp_ContractPrice = MyBase.Columns("supp_ContractPrice")
            Me.columnsupp_PremiumPrice = MyBase.Columns("supp_PremiumPrice")
            Me.columnSzallito = MyBase.Columns("Szallito")
        End Sub
        
        Private Sub InitClass()
            Me.columnsupp_MainPassanger = New Global.System.Data.DataColumn("supp_MainPassanger", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_MainPassanger)
            Me.columnres_Number = New Global.System.Data.DataColumn("res_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Number)
            Me.columnprog_Name = New Global.System.Data.DataColumn("prog_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_Name)
            Me.columnres_DateFrom = New Global.System.Data.DataColumn("res_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DateFrom)
            Me.columnres_DateTo = New Global.System.Data.DataColumn("res_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DateTo)
            Me.columnsupp_ContractPrice = New Global.System.Data.DataColumn("supp_ContractPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_ContractPrice)
            Me.columnsupp_PremiumPrice = New Global.System.Data.DataColumn("supp_PremiumPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_PremiumPrice)
            Me.columnSzallito = New Global.System.Data.DataColumn("Szallito", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSzallito)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvSettlementRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvSettlementRow)
        End Function
        
    End Class
    
    Partial Public Class isvSettlementRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvSettlement As isvSettlementDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvSettlement = CType(Me.Table,isvSettlementDataTable)
        End Sub
        
    End Class
    
    Partial Public Class isvSettlementRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvSettlementRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvSettlementRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvActualReceiptsAtLargeDataTable
        
        Friend Sub New()
            MyBase.New("isvActualReceiptsAtLarge")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Public Event isvActualReceiptsAtLargeRowChanged As isvActualReceiptsAtLargeRowChangeEventHandler
        
        Public Event isvActualReceiptsAtLargeRowChanging As isvActualReceiptsAtLargeRowChangeEventHandler
        
        Public Event isvActualReceiptsAtLargeRowDeleted As isvActualReceiptsAtLargeRowChangeEventHandler
        
        Public Event isvActualReceiptsAtLargeRowDeleting As isvActualReceiptsAtLargeRowChangeEventHandler
        
        Friend ReadOnly Property inv_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Number
            End Get
        End Property
        
        Friend ReadOnly Property inv_FulFilmentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_FulFilmentDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_MakeOutDate
            End Get
        End Property
        
        Friend ReadOnly Property SzolgaltatasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSzolgaltatas
            End Get
        End Property
        
        Friend ReadOnly Property realserv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Name
            End Get
        End Property
        
        Friend ReadOnly Property FokonyviszamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFokonyviszam
            End Get
        End Property
        
        Friend ReadOnly Property FokonyvcsoportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFokonyvcsoport
            End Get
        End Property
        
        Friend ReadOnly Property FokonyvinevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFokonyvinev
            End Get
        End Property
        
        Friend ReadOnly Property BruttoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrutto
            End Get
        End Property
        
        Friend ReadOnly Property TeleszFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeleszF
            End Get
        End Property
        
        Friend ReadOnly Property invdet_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_Amount
            End Get
        End Property
        
        Friend ReadOnly Property FoutasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoutas
            End Get
        End Property
        
        Friend ReadOnly Property inv_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property res_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property
        
        Friend ReadOnly Property invdet_NetPriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_NetPriceHUF
            End Get
        End Property
        
        Friend ReadOnly Property AfaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfa
            End Get
        End Property
        
        Friend ReadOnly Property TeljesitesDatumaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeljesitesDatuma
            End Get
        End Property
        
        Friend ReadOnly Property inv_office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_office_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Name
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columninv_Number = MyBase.Columns("inv_Number")
            Me.columninv_FulFilmentDate = MyBase.Columns("inv_FulFilmentDate")
            Me.columninv_MakeOutDate = MyBase.Columns("inv_MakeOutDate")
            Me.columnSzolgaltatas = MyBase.Columns("Szolgaltatas")
            Me.columnrealserv_Name = MyBase.Columns("realserv_Name")
            Me.columnFokonyviszam = MyBase.Columns("Fokonyviszam")
            Me.columnFokonyvcsoport = MyBase.Columns("Fokonyvcsoport")
            Me.columnFokonyvinev = MyBase.Columns("Fokonyvinev")
            Me.columnBrutto = MyBase.Columns("Brutto")
            Me.columnTeleszF = MyBase.Columns("TeleszF")
            Me.columninvdet_Amount = MyBase.Columns("invdet_Amount")
            Me.columnFoutas = MyBase.Columns("Foutas")
            Me.columninv_PositionNumber = MyBase.Columns("inv_PositionNumber")
            Me.columnres_Number = MyBase.Columns("res_Number")
            Me.columninvdet_NetPriceHUF = MyBase.Columns("invdet_NetPriceHUF")
            Me.columnAfa = MyBase.Columns("Afa")
            Me.columnTeljesitesDatuma = MyBase.Columns("TeljesitesDatuma")
            Me.columninv_office_UniId = MyBase.Columns("inv_office_UniId")
            Me.columninv_Name = MyBase.Columns("inv_Name")
        End Sub
        
    End Class
    
    Partial Public Class isvAirlineSalesDataTable
        
        Friend Sub New()
            MyBase.New("isvAirlineSales")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property ft_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Type
            End Get
        End Property
        
        Friend ReadOnly Property ft_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_paymode_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_MakeOutDate
            End Get
        End Property
        
        Friend ReadOnly Property ft_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Number
            End Get
        End Property
        
        Friend ReadOnly Property ft_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Price
            End Get
        End Property
        
        Friend ReadOnly Property ft_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Discount
            End Get
        End Property
        
        Friend ReadOnly Property ft_DiscountPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_DiscountPercent
            End Get
        End Property
        
        Friend ReadOnly Property ft_TAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TAX
            End Get
        End Property
        
        Friend ReadOnly Property ft_TAXExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TAXExtra
            End Get
        End Property
        
        Friend ReadOnly Property ft_RouteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Route
            End Get
        End Property
        
        Friend ReadOnly Property ft_ImportFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ImportFile
            End Get
        End Property
        
        Friend ReadOnly Property ft_DepartureDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_DepartureDate
            End Get
        End Property
        
        Friend ReadOnly Property ft_ElectronicTicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ElectronicTicket
            End Get
        End Property
        
        Friend ReadOnly Property ft_PriceExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PriceExtra
            End Get
        End Property
        
        Friend ReadOnly Property ft_ConnectingNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ConnectingNumber
            End Get
        End Property
        
        Friend ReadOnly Property airline_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_Name
            End Get
        End Property
        
        Friend ReadOnly Property airline_BSPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_BSPCode
            End Get
        End Property
        
        Friend ReadOnly Property airline_QUALARACodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_QUALARACode
            End Get
        End Property
        
        Friend ReadOnly Property paymode_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_NameHun
            End Get
        End Property
        
        Friend ReadOnly Property ValutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValuta
            End Get
        End Property
        
        Friend ReadOnly Property curr_LongNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_LongName
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnft_UniId = MyBase.Columns("ft_UniId")
            Me.columnft_curr_UniId = MyBase.Columns("ft_curr_UniId")
            Me.columnft_Type = MyBase.Columns("ft_Type")
            Me.columnft_paymode_UniId = MyBase.Columns("ft_paymode_UniId")
            Me.columnLégitársaság = MyBase.Columns("Légitársaság")
            Me.columnft_MakeOutDate = MyBase.Columns("ft_MakeOutDate")
            Me.columnft_Number = MyBase.Columns("ft_Number")
            Me.columnft_Price = MyBase.Columns("ft_Price")
            Me.columnft_Discount = MyBase.Columns("ft_Discount")
            Me.columnft_DiscountPercent = MyBase.Columns("ft_DiscountPercent")
            Me.columnft_TAX = MyBase.Columns("ft_TAX")
            Me.columnft_TAXExtra = MyBase.Columns("ft_TAXExtra")
            Me.columnft_Route = MyBase.Columns("ft_Route")
            Me.columnft_ImportFile = MyBase.Columns("ft_ImportFile")
            Me.columnft_DepartureDate = MyBase.Columns("ft_DepartureDate")
            Me.columnft_ElectronicTicket = MyBase.Columns("ft_ElectronicTicket")
            Me.columnft_PriceExtra = MyBase.Columns("ft_PriceExtra")
            Me.columnft_ConnectingNumber = MyBase.Columns("ft_ConnectingNumber")
            Me.columnairline_Name = MyBase.Columns("airline_Name")
            Me.columnairline_BSPCode = MyBase.Columns("airline_BSPCode")
            Me.columnairline_QUALARACode = MyBase.Columns("airline_QUALARACode")
            Me.columnpaymode_NameHun = MyBase.Columns("paymode_NameHun")
            Me.columnRepjegy_típus = MyBase.Columns("Repjegy_típus")
            Me.columnValuta = MyBase.Columns("Valuta")
            Me.columncurr_LongName = MyBase.Columns("curr_LongName")
        End Sub
        
        Private Sub InitClass()
            Me.columnft_UniId = New Global.System.Data.DataColumn("ft_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_UniId)
            Me.columnft_curr_UniId = New Global.System.Data.DataColumn("ft_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_curr_UniId)
            Me.columnft_Type = New Global.System.Data.DataColumn("ft_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Type)
            Me.columnft_paymode_UniId = New Global.System.Data.DataColumn("ft_paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_paymode_UniId)
            Me.columnLégitársaság = New Global.System.Data.DataColumn("Légitársaság", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLégitársaság)
            Me.columnft_MakeOutDate = New Global.System.Data.DataColumn("ft_MakeOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_MakeOutDate)
            Me.columnft_Number = New Global.System.Data.DataColumn("ft_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Number)
            Me.columnft_Price = New Global.System.Data.DataColumn("ft_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Price)
            Me.columnft_Discount = New Global.System.Data.DataColumn("ft_Discount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Discount)
            Me.columnft_DiscountPercent = New Global.System.Data.DataColumn("ft_DiscountPercent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_DiscountPercent)
            Me.columnft_TAX = New Global.System.Data.DataColumn("ft_TAX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_TAX)
            Me.columnft_TAXExtra = New Global.System.Data.DataColumn("ft_TAXExtra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_TAXExtra)
            Me.columnft_Route = New Global.System.Data.DataColumn("ft_Route", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Route)
            Me.columnft_ImportFile = New Global.System.Data.DataColumn("ft_ImportFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ImportFile)
            Me.columnft_DepartureDate = New Global.System.Data.DataColumn("ft_DepartureDate", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_DepartureDate)
            Me.columnft_ElectronicTicket = New Global.System.Data.DataColumn("ft_ElectronicTicket", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ElectronicTicket)
            Me.columnft_PriceExtra = New Global.System.Data.DataColumn("ft_PriceExtra", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_PriceExtra)
            Me.columnft_ConnectingNumber = New Global.System.Data.DataColumn("ft_ConnectingNumber", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_ConnectingNumber)
            Me.columnairline_Name = New Global.System.Data.DataColumn("airline_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_Name)
            Me.columnairline_BSPCode = New Global.System.Data.DataColumn("airline_BSPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_BSPCode)
            Me.columnairline_QUALARACode = New Global.System.Data.DataColumn("airline_QUALARACode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_QUALARACode)
            Me.columnpaymode_NameHun = New Global.System.Data.DataColumn("paymode_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameHun)
            Me.columnRepjegy_típus = New Global.System.Data.DataColumn("Repjegy_típus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepjegy_típus)
            Me.columnValuta = New Global.System.Data.DataColumn("Valuta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuta)
            Me.columncurr_LongName = New Global.System.Data.DataColumn("curr_LongName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_LongName)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvAirlineSalesRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvAirlineSalesRow)
        End Function
        
    End Class
    
    Partial Public Class isvAirlineSalesRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvAirlineSales As isvAirlineSalesDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvAirlineSales = CType(Me.Table,isvAirlineSalesDataTable)
        End Sub
        
    End Class
    
    Partial Public Class isvAirlineSalesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvAirlineSalesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvAirlineSalesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class istReservationPassengerDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnrespass_seat_UniId_There As Global.System.Data.DataColumn
        
        Private columnrespass_seat_UniId_Back As Global.System.Data.DataColumn
        
        Private columnrespass_busstation_UniIdThere As Global.System.Data.DataColumn
        
        Private columnrespass_busstation_UniIdBack As Global.System.Data.DataColumn
        
        Private columnrespass_mister_UniId As Global.System.Data.DataColumn
        
        Private columnrespass_accom_UniId As Global.System.Data.DataColumn
        
        Private columnrespass_insdet_UniId As Global.System.Data.DataColumn
        
        Private columnrespass_SysActive As Global.System.Data.DataColumn
        
        Private columnrespass_pass_TechId As Global.System.Data.DataColumn
        
        Private columnrespass_res_TechId As Global.System.Data.DataColumn
        
        Private columnrespass_Name As Global.System.Data.DataColumn
        
        Private columnrespass_DateOfBirth As Global.System.Data.DataColumn
        
        Private columnrespass_Child As Global.System.Data.DataColumn
        
        Private columnrespass_Main As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istReservationPassenger")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property respass_seat_UniId_ThereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_seat_UniId_There
            End Get
        End Property
        
        Friend ReadOnly Property respass_seat_UniId_BackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_seat_UniId_Back
            End Get
        End Property
        
        Friend ReadOnly Property respass_busstation_UniIdThereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_busstation_UniIdThere
            End Get
        End Property
        
        Friend ReadOnly Property respass_busstation_UniIdBackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_busstation_UniIdBack
            End Get
        End Property
        
        Friend ReadOnly Property respass_mister_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_mister_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respass_accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_accom_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respass_insdet_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_insdet_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respass_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property respass_pass_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_pass_TechId
            End Get
        End Property
        
        Friend ReadOnly Property respass_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property respass_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_Name
            End Get
        End Property
        
        Friend ReadOnly Property respass_DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_DateOfBirth
            End Get
        End Property
        
        Friend ReadOnly Property respass_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_Child
            End Get
        End Property
        
        Friend ReadOnly Property respass_MainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_Main
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnrespass_seat_UniId_There = MyBase.Columns("respass_seat_UniId_There")
            Me.columnrespass_seat_UniId_Back = MyBase.Columns("respass_seat_UniId_Back")
            Me.columnrespass_busstation_UniIdThere = MyBase.Columns("respass_busstation_UniIdThere")
            Me.columnrespass_busstation_UniIdBack = MyBase.Columns("respass_busstation_UniIdBack")
            Me.columnrespass_mister_UniId = MyBase.Columns("respass_mister_UniId")
            Me.columnrespass_accom_UniId = MyBase.Columns("respass_accom_UniId")
            Me.columnrespass_insdet_UniId = MyBase.Columns("respass_insdet_UniId")
            Me.columnrespass_SysActive = MyBase.Columns("respass_SysActive")
            Me.columnrespass_pass_TechId = MyBase.Columns("respass_pass_TechId")
            Me.columnrespass_res_TechId = MyBase.Columns("respass_res_TechId")
            Me.columnrespass_Name = MyBase.Columns("respass_Name")
            Me.columnrespass_DateOfBirth = MyBase.Columns("respass_DateOfBirth")
            Me.columnrespass_Child = MyBase.Columns("respass_Child")
            Me.columnrespass_Main = MyBase.Columns("respass_Main")
        End Sub
        
        Private Sub InitClass()
            Me.columnrespass_seat_UniId_There = New Global.System.Data.DataColumn("respass_seat_UniId_There", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_seat_UniId_There)
            Me.columnrespass_seat_UniId_Back = New Global.System.Data.DataColumn("respass_seat_UniId_Back", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_seat_UniId_Back)
            Me.columnrespass_busstation_UniIdThere = New Global.System.Data.DataColumn("respass_busstation_UniIdThere", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_busstation_UniIdThere)
            Me.columnrespass_busstation_UniIdBack = New Global.System.Data.DataColumn("respass_busstation_UniIdBack", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_busstation_UniIdBack)
            Me.columnrespass_mister_UniId = New Global.System.Data.DataColumn("respass_mister_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_mister_UniId)
            Me.columnrespass_accom_UniId = New Global.System.Data.DataColumn("respass_accom_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_accom_UniId)
            Me.columnrespass_insdet_UniId = New Global.System.Data.DataColumn("respass_insdet_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_insdet_UniId)
            Me.columnrespass_SysActive = New Global.System.Data.DataColumn("respass_SysActive", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_SysActive)
            Me.columnrespass_pass_TechId = New Global.System.Data.DataColumn("respass_pass_TechId", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_pass_TechId)
            Me.columnrespass_res_TechId = New Global.System.Data.DataColumn("respass_res_TechId", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_res_TechId)
            Me.columnrespass_Name = New Global.System.Data.DataColumn("respass_Name", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_Name)
            Me.columnrespass_DateOfBirth = New Global.System.Data.DataColumn("respass_DateOfBirth", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_DateOfBirth)
            Me.columnrespass_Child = New Global.System.Data.DataColumn("respass_Child", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_Child)
            Me.columnrespass_Main = New Global.System.Data.DataColumn("respass_Main", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_Main)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istReservationPassengerRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istReservationPassengerRow)
        End Function
        
    End Class
    
    Partial Public Class istReservationPassengerRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistReservationPassenger = CType(Me.Table,istReservationPassengerDataTable)
        End Sub
        
    End Class
    
    Partial Public Class isvAccomodationContDataTable
        
    End Class
    
    Partial Public Class isvAccomodationContRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvAccomodationContRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvAccomodationContRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvTimeTableDataTable
        
        Friend Sub New()
            MyBase.New("isvTimeTable")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Public Event isvTimeTableRowChanged As isvTimeTableRowChangeEventHandler
        
        Public Event isvTimeTableRowChanging As isvTimeTableRowChangeEventHandler
        
        Public Event isvTimeTableRowDeleted As isvTimeTableRowChangeEventHandler
        
        Public Event isvTimeTableRowDeleting As isvTimeTableRowChangeEventHandler
        
        Friend ReadOnly Property timetab_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_UniId
            End Get
        End Property
        
        Friend ReadOnly Property timetab_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property timetab_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property timetab_WeekOfYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_WeekOfYear
            End Get
        End Property
        
        Friend ReadOnly Property timetab_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_Date
            End Get
        End Property
        
        Friend ReadOnly Property timetab_StartTime1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_StartTime1
            End Get
        End Property
        
        Friend ReadOnly Property timetab_StartTime2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_StartTime2
            End Get
        End Property
        
        Friend ReadOnly Property timetab_StartTime3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_StartTime3
            End Get
        End Property
        
        Friend ReadOnly Property timetab_StartTime4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_StartTime4
            End Get
        End Property
        
        Friend ReadOnly Property timetab_StartTime5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_StartTime5
            End Get
        End Property
        
        Friend ReadOnly Property timetab_StartTime6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_StartTime6
            End Get
        End Property
        
        Friend ReadOnly Property timetab_StartTime7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_StartTime7
            End Get
        End Property
        
        Friend ReadOnly Property timetab_EndTime1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_EndTime1
            End Get
        End Property
        
        Friend ReadOnly Property timetab_EndTime2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_EndTime2
            End Get
        End Property
        
        Friend ReadOnly Property timetab_EndTime3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_EndTime3
            End Get
        End Property
        
        Friend ReadOnly Property timetab_EndTime4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_EndTime4
            End Get
        End Property
        
        Friend ReadOnly Property timetab_EndTime5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_EndTime5
            End Get
        End Property
        
        Friend ReadOnly Property timetab_EndTime6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_EndTime6
            End Get
        End Property
        
        Friend ReadOnly Property timetab_EndTime7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_EndTime7
            End Get
        End Property
        
        Friend ReadOnly Property timetab_workstatus_UniId1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_workstatus_UniId1
            End Get
        End Property
        
        Friend ReadOnly Property timetab_workstatus_UniId2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_workstatus_UniId2
            End Get
        End Property
        
        Friend ReadOnly Property timetab_workstatus_UniId3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_workstatus_UniId3
            End Get
        End Property
        
        Friend ReadOnly Property timetab_workstatus_UniId4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_workstatus_UniId4
            End Get
        End Property
        
        Friend ReadOnly Property timetab_workstatus_UniId5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_workstatus_UniId5
            End Get
        End Property
        
        Friend ReadOnly Property timetab_workstatus_UniId6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_workstatus_UniId6
            End Get
        End Property
        
        Friend ReadOnly Property timetab_workstatus_UniId7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_workstatus_UniId7
            End Get
        End Property
        
        Friend ReadOnly Property timetab_PrePostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_PrePost
            End Get
        End Property
        
        Friend ReadOnly Property timetab_RegDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimetab_RegDate
            End Get
        End Property
        
        Friend ReadOnly Property user_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_UniId
            End Get
        End Property
        
        Friend ReadOnly Property user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TechId
            End Get
        End Property
        
        Friend ReadOnly Property user_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property user_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property user_changeoffice_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_changeoffice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property user_ChangeDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_ChangeDateTo
            End Get
        End Property
        
        Friend ReadOnly Property user_ChangeDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_ChangeDateFrom
            End Get
        End Property
        
        Friend ReadOnly Property user_LoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Login
            End Get
        End Property
        
        Friend ReadOnly Property user_PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Password
            End Get
        End Property
        
        Friend ReadOnly Property user_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Name
            End Get
        End Property
        
        Friend ReadOnly Property user_NickColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Nick
            End Get
        End Property
        
        Friend ReadOnly Property user_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Active
            End Get
        End Property
        
        Friend ReadOnly Property user_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Code
            End Get
        End Property
        
        Friend ReadOnly Property user_ActivityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Activity
            End Get
        End Property
        
        Friend ReadOnly Property user_DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfBirth
            End Get
        End Property
        
        Friend ReadOnly Property user_BirthPlaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_BirthPlace
            End Get
        End Property
        
        Friend ReadOnly Property user_MotherNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_MotherName
            End Get
        End Property
        
        Friend ReadOnly Property user_MaidenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_MaidenName
            End Get
        End Property
        
        Friend ReadOnly Property user_IDCardNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_IDCardNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_TAJNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TAJNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_TaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TaxNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_PensionOrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_PensionOrg
            End Get
        End Property
        
        Friend ReadOnly Property user_PensionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_PensionNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_DateOfJoinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfJoin
            End Get
        End Property
        
        Friend ReadOnly Property user_DateOfLeaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfLeave
            End Get
        End Property
        
        Friend ReadOnly Property user_HolidaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Holidays
            End Get
        End Property
        
        Friend ReadOnly Property user_LocaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Locale
            End Get
        End Property
        
        Friend ReadOnly Property user_OrganizerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Organizer
            End Get
        End Property
        
        Friend ReadOnly Property user_DivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Division
            End Get
        End Property
        
        Friend ReadOnly Property user_RelnotesTimestampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_RelnotesTimestamp
            End Get
        End Property
        
        Friend ReadOnly Property user_AllOfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_AllOffice
            End Get
        End Property
        
        Friend ReadOnly Property user_WorkTimeOnlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_WorkTimeOnly
            End Get
        End Property
        
        Friend ReadOnly Property office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property office_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property office_center_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_center_TechId
            End Get
        End Property
        
        Friend ReadOnly Property office_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Name
            End Get
        End Property
        
        Friend ReadOnly Property office_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property office_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_City
            End Get
        End Property
        
        Friend ReadOnly Property office_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Address
            End Get
        End Property
        
    End Class
    
    Partial Public Class isvBSPWithSupplierDataTable
        
        Private columnbsp_UniId As Global.System.Data.DataColumn
        
        Private columnbsp_bsptranstype_UniId As Global.System.Data.DataColumn
        
        Private columnbsp_FlightTicketNumber As Global.System.Data.DataColumn
        
        Private columnbsp_AirlineCode As Global.System.Data.DataColumn
        
        Private columnbsp_IATACode As Global.System.Data.DataColumn
        
        Private columnbsp_PriceNet As Global.System.Data.DataColumn
        
        Private columnbsp_PriceGross As Global.System.Data.DataColumn
        
        Private columnbsp_QUALARAPriceGross As Global.System.Data.DataColumn
        
        Private columnbsp_Tax As Global.System.Data.DataColumn
        
        Private columnbsp_Commission As Global.System.Data.DataColumn
        
        Private columnbsp_CommissionRate As Global.System.Data.DataColumn
        
        Private columnbsp_MakeoutDate As Global.System.Data.DataColumn
        
        Private columnbsp_QUALARA As Global.System.Data.DataColumn
        
        Private columnbsp_Month As Global.System.Data.DataColumn
        
        Private columnbsp_Line As Global.System.Data.DataColumn
        
        Private columnbsp_CancelationPenalty As Global.System.Data.DataColumn
        
        Private columnbsp_supp_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_supptype_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_paymode_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_curr_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_office_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_user_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_client_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_res_TechId As Global.System.Data.DataColumn
        
        Private columnsupp_supp_UniId_Storno As Global.System.Data.DataColumn
        
        Private columnsupp_Number As Global.System.Data.DataColumn
        
        Private columnsupp_OriginalNumber As Global.System.Data.DataColumn
        
        Private columnsupp_Name As Global.System.Data.DataColumn
        
        Private columnsupp_PostCode As Global.System.Data.DataColumn
        
        Private columnsupp_City As Global.System.Data.DataColumn
        
        Private columnsupp_Address As Global.System.Data.DataColumn
        
        Private columnsupp_country_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_MakeOutDate As Global.System.Data.DataColumn
        
        Private columnsupp_OriginalMakeOutDate As Global.System.Data.DataColumn
        
        Private columnsupp_FulFilmentDate As Global.System.Data.DataColumn
        
        Private columnsupp_DeadlineDate As Global.System.Data.DataColumn
        
        Private columnsupp_PaymentDate As Global.System.Data.DataColumn
        
        Private columnsupp_TripDateFrom As Global.System.Data.DataColumn
        
        Private columnsupp_TripDateTo As Global.System.Data.DataColumn
        
        Private columnsupp_Price As Global.System.Data.DataColumn
        
        Private columnsupp_PriceHUF As Global.System.Data.DataColumn
        
        Private columnsupp_CurrRateFulFill As Global.System.Data.DataColumn
        
        Private columnsupp_CurrRatePayment As Global.System.Data.DataColumn
        
        Private columnsupp_CommentHeader As Global.System.Data.DataColumn
        
        Private columnsupp_OriginalInvoicePdfFileName As Global.System.Data.DataColumn
        
        Private columnsupp_Package As Global.System.Data.DataColumn
        
        Private columnsupp_StornoDate As Global.System.Data.DataColumn
        
        Private columnsupp_Delivered As Global.System.Data.DataColumn
        
        Private columnsupp_DeliveredDate As Global.System.Data.DataColumn
        
        Private columnsupp_PositionNumber As Global.System.Data.DataColumn
        
        Private columnsupp_Generated As Global.System.Data.DataColumn
        
        Private columnsupp_Premium As Global.System.Data.DataColumn
        
        Private columnsupp_VATClosed As Global.System.Data.DataColumn
        
        Private columnsupp_VATDate As Global.System.Data.DataColumn
        
        Private columnsupp_office_TechId_Cost As Global.System.Data.DataColumn
        
        Private columnsupp_Verified As Global.System.Data.DataColumn
        
        Private columnsupp_pretence_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_Detailed As Global.System.Data.DataColumn
        
        Private columnsupp_VAT_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_NetPrice As Global.System.Data.DataColumn
        
        Private columnsupp_VATPrice As Global.System.Data.DataColumn
        
        Private columnsupp_PremiumPrice As Global.System.Data.DataColumn
        
        Private columnsupp_confirmed_user_TechId As Global.System.Data.DataColumn
        
        Private columnsupp_ConfirmedDate As Global.System.Data.DataColumn
        
        Private columnsupp_MainPassanger As Global.System.Data.DataColumn
        
        Private columnsupp_ContractPrice As Global.System.Data.DataColumn
        
        Private columnsupp_CustomerName As Global.System.Data.DataColumn
        
        Private columnsupp_CustomerPostCode As Global.System.Data.DataColumn
        
        Private columnsupp_CustomerCity As Global.System.Data.DataColumn
        
        Private columnsupp_CustomerAddress As Global.System.Data.DataColumn
        
        Private columnsupp_CustomerCountry_UniId As Global.System.Data.DataColumn
        
        Private columnSorszam As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("isvBSPWithSupplier")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Public Event isvBSPWithSupplierRowChanged As isvBSPWithSupplierRowChangeEventHandler
        
        Public Event isvBSPWithSupplierRowChanging As isvBSPWithSupplierRowChangeEventHandler
        
        Public Event isvBSPWithSupplierRowDeleted As isvBSPWithSupplierRowChangeEventHandler
        
        Public Event isvBSPWithSupplierRowDeleting As isvBSPWithSupplierRowChangeEventHandler
        
        Friend ReadOnly Property bsp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_UniId
            End Get
        End Property
        
        Friend ReadOnly Property bsp_bsptranstype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_bsptranstype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property bsp_FlightTicketNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_FlightTicketNumber
            End Get
        End Property
        
        Friend ReadOnly Property bsp_AirlineCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_AirlineCode
            End Get
        End Property
        
        Friend ReadOnly Property bsp_IATACodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_IATACode
            End Get
        End Property
        
        Friend ReadOnly Property bsp_PriceNetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_PriceNet
            End Get
        End Property
        
        Friend ReadOnly Property bsp_PriceGrossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_PriceGross
            End Get
        End Property
        
        Friend ReadOnly Property bsp_QUALARAPriceGrossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_QUALARAPriceGross
            End Get
        End Property
        
        Friend ReadOnly Property bsp_TaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_Tax
            End Get
        End Property
        
        Friend ReadOnly Property bsp_CommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_Commission
            End Get
        End Property
        
        Friend ReadOnly Property bsp_CommissionRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_CommissionRate
            End Get
        End Property
        
        Friend ReadOnly Property bsp_MakeoutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_MakeoutDate
            End Get
        End Property
        
        Friend ReadOnly Property bsp_QUALARAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_QUALARA
            End Get
        End Property
        
        Friend ReadOnly Property bsp_MonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_Month
            End Get
        End Property
        
        Friend ReadOnly Property bsp_LineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_Line
            End Get
        End Property
        
        Friend ReadOnly Property bsp_CancelationPenaltyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_CancelationPenalty
            End Get
        End Property
        
        Friend ReadOnly Property bsp_supp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_supp_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_supptype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_supptype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_paymode_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_office_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_user_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_user_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_client_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_client_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property supp_supp_UniId_StornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_supp_UniId_Storno
            End Get
        End Property
        
        Friend ReadOnly Property supp_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Number
            End Get
        End Property
        
        Friend ReadOnly Property supp_OriginalNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_OriginalNumber
            End Get
        End Property
        
        Friend ReadOnly Property supp_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Name
            End Get
        End Property
        
        Friend ReadOnly Property supp_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property supp_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_City
            End Get
        End Property
        
        Friend ReadOnly Property supp_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Address
            End Get
        End Property
        
        Friend ReadOnly Property supp_country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_country_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_MakeOutDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_OriginalMakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_OriginalMakeOutDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_FulFilmentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_FulFilmentDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_DeadlineDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_PaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PaymentDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_TripDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_TripDateFrom
            End Get
        End Property
        
        Friend ReadOnly Property supp_TripDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_TripDateTo
            End Get
        End Property
        
        Friend ReadOnly Property supp_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Price
            End Get
        End Property
        
        Friend ReadOnly Property supp_PriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PriceHUF
            End Get
        End Property
        
        Friend ReadOnly Property supp_CurrRateFulFillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CurrRateFulFill
            End Get
        End Property
        
        Friend ReadOnly Property supp_CurrRatePaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CurrRatePayment
            End Get
        End Property
        
        Friend ReadOnly Property supp_CommentHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CommentHeader
            End Get
        End Property
        
        Friend ReadOnly Property supp_OriginalInvoicePdfFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_OriginalInvoicePdfFileName
            End Get
        End Property
        
        Friend ReadOnly Property supp_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Package
            End Get
        End Property
        
        Friend ReadOnly Property supp_StornoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_StornoDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Delivered
            End Get
        End Property
        
        Friend ReadOnly Property supp_DeliveredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_DeliveredDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property supp_GeneratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Generated
            End Get
        End Property
        
        Friend ReadOnly Property supp_PremiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Premium
            End Get
        End Property
        
        Friend ReadOnly Property supp_VATClosedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATClosed
            End Get
        End Property
        
        Friend ReadOnly Property supp_VATDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_office_TechId_CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_office_TechId_Cost
            End Get
        End Property
        
        Friend ReadOnly Property supp_VerifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Verified
            End Get
        End Property
        
        Friend ReadOnly Property supp_pretence_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_pretence_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_DetailedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Detailed
            End Get
        End Property
        
        Friend ReadOnly Property supp_VAT_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VAT_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_NetPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_NetPrice
            End Get
        End Property
        
        Friend ReadOnly Property supp_VATPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATPrice
            End Get
        End Property
        
        Friend ReadOnly Property supp_PremiumPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PremiumPrice
            End Get
        End Property
        
        Friend ReadOnly Property supp_confirmed_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_confirmed_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property supp_ConfirmedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_ConfirmedDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_MainPassangerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_MainPassanger
            End Get
        End Property
        
        Friend ReadOnly Property supp_ContractPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_ContractPrice
            End Get
        End Property
        
        Friend ReadOnly Property supp_CustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CustomerName
            End Get
        End Property
        
        Friend ReadOnly Property supp_CustomerPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CustomerPostCode
            End Get
        End Property
        
        Friend ReadOnly Property supp_CustomerCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CustomerCity
            End Get
        End Property
        
        Friend ReadOnly Property supp_CustomerAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CustomerAddress
            End Get
        End Property
        
        Friend ReadOnly Property supp_CustomerCountry_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CustomerCountry_UniId
            End Get
        End Property
        
        Friend ReadOnly Property SorszamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSorszam
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnbsp_UniId = MyBase.Columns("bsp_UniId")
            Me.columnbsp_bsptranstype_UniId = MyBase.Columns("bsp_bsptranstype_UniId")
            Me.columnbsp_FlightTicketNumber = MyBase.Columns("bsp_FlightTicketNumber")
            Me.columnbsp_AirlineCode = MyBase.Columns("bsp_AirlineCode")
            Me.columnbsp_IATACode = MyBase.Columns("bsp_IATACode")
            Me.columnbsp_PriceNet = MyBase.Columns("bsp_PriceNet")
            Me.columnbsp_PriceGross = MyBase.Columns("bsp_PriceGross")
            Me.columnbsp_QUALARAPriceGross = MyBase.Columns("bsp_QUALARAPriceGross")
            Me.columnbsp_Tax = MyBase.Columns("bsp_Tax")
            Me.columnbsp_Commission = MyBase.Columns("bsp_Commission")
            Me.columnbsp_CommissionRate = MyBase.Columns("bsp_CommissionRate")
            Me.columnbsp_MakeoutDate = MyBase.Columns("bsp_MakeoutDate")
            Me.columnbsp_QUALARA = MyBase.Columns("bsp_QUALARA")
            Me.columnbsp_Month = MyBase.Columns("bsp_Month")
            Me.columnbsp_Line = MyBase.Columns("bsp_Line")
            Me.columnbsp_CancelationPenalty = MyBase.Columns("bsp_CancelationPenalty")
            Me.columnbsp_supp_UniId = MyBase.Columns("bsp_supp_UniId")
            Me.columnsupp_UniId = MyBase.Columns("supp_UniId")
            Me.columnsupp_supptype_UniId = MyBase.Columns("supp_supptype_UniId")
            Me.columnsupp_paymode_UniId = MyBase.Columns("supp_paymode_UniId")
            Me.columnsupp_curr_UniId = MyBase.Columns("supp_curr_UniId")
            Me.columnsupp_office_UniId = MyBase.Columns("supp_office_UniId")
            Me.columnsupp_user_UniId = MyBase.Columns("supp_user_UniId")
            Me.columnsupp_client_UniId = MyBase.Columns("supp_client_UniId")
            Me.columnsupp_res_TechId = MyBase.Columns("supp_res_TechId")
            Me.columnsupp_supp_UniId_Storno = MyBase.Columns("supp_supp_UniId_Storno")
            Me.columnsupp_Number = MyBase.Columns("supp_Number")
            Me.columnsupp_OriginalNumber = MyBase.Columns("supp_OriginalNumber")
            Me.columnsupp_Name = MyBase.Columns("supp_Name")
            Me.columnsupp_PostCode = MyBase.Columns("supp_PostCode")
            Me.columnsupp_City = MyBase.Columns("supp_City")
            Me.columnsupp_Address = MyBase.Columns("supp_Address")
            Me.columnsupp_country_UniId = MyBase.Columns("supp_country_UniId")
            Me.columnsupp_MakeOutDate = MyBase.Columns("supp_MakeOutDate")
            Me.columnsupp_OriginalMakeOutDate = MyBase.Columns("supp_OriginalMakeOutDate")
            Me.columnsupp_FulFilmentDate = MyBase.Columns("supp_FulFilmentDate")
            Me.columnsupp_DeadlineDate = MyBase.Columns("supp_DeadlineDate")
            Me.columnsupp_PaymentDate = MyBase.Columns("supp_PaymentDate")
            Me.columnsupp_TripDateFrom = MyBase.Columns("supp_TripDateFrom")
            Me.columnsupp_TripDateTo = MyBase.Columns("supp_TripDateTo")
            Me.columnsupp_Price = MyBase.Columns("supp_Price")
            Me.columnsupp_PriceHUF = MyBase.Columns("supp_PriceHUF")
            Me.columnsupp_CurrRateFulFill = MyBase.Columns("supp_CurrRateFulFill")
            Me.columnsupp_CurrRatePayment = MyBase.Columns("supp_CurrRatePayment")
            Me.columnsupp_CommentHeader = MyBase.Columns("supp_CommentHeader")
            Me.columnsupp_OriginalInvoicePdfFileName = MyBase.Columns("supp_OriginalInvoicePdfFileName")
            Me.columnsupp_Package = MyBase.Columns("supp_Package")
            Me.columnsupp_StornoDate = MyBase.Columns("supp_StornoDate")
            Me.columnsupp_Delivered = MyBase.Columns("supp_Delivered")
            Me.columnsupp_DeliveredDate = MyBase.Columns("supp_DeliveredDate")
            Me.columnsupp_PositionNumber = MyBase.Columns("supp_PositionNumber")
            Me.columnsupp_Generated = MyBase.Columns("supp_Generated")
            Me.columnsupp_Premium = MyBase.Columns("supp_Premium")
            Me.columnsupp_VATClosed = MyBase.Columns("supp_VATClosed")
            Me.columnsupp_VATDate = MyBase.Columns("supp_VATDate")
            Me.columnsupp_office_TechId_Cost = MyBase.Columns("supp_office_TechId_Cost")
            Me.columnsupp_Verified = MyBase.Columns("supp_Verified")
            Me.columnsupp_pretence_UniId = MyBase.Columns("supp_pretence_UniId")
            Me.columnsupp_Detailed = MyBase.Columns("supp_Detailed")
            Me.columnsupp_VAT_UniId = MyBase.Columns("supp_VAT_UniId")
            Me.columnsupp_NetPrice = MyBase.Columns("supp_NetPrice")
            Me.columnsupp_VATPrice = MyBase.Columns("supp_VATPrice")
            Me.columnsupp_PremiumPrice = MyBase.Columns("supp_PremiumPrice")
            Me.columnsupp_confirmed_user_TechId = MyBase.Columns("supp_confirmed_user_TechId")
            Me.columnsupp_ConfirmedDate = MyBase.Columns("supp_ConfirmedDate")
            Me.columnsupp_MainPassanger = MyBase.Columns("supp_MainPassanger")
            Me.columnsupp_ContractPrice = MyBase.Columns("supp_ContractPrice")
            Me.columnsupp_CustomerName = MyBase.Columns("supp_CustomerName")
            Me.columnsupp_CustomerPostCode = MyBase.Columns("supp_CustomerPostCode")
            Me.columnsupp_CustomerCity = MyBase.Columns("supp_CustomerCity")
            Me.columnsupp_CustomerAddress = MyBase.Columns("supp_CustomerAddress")
            Me.columnsupp_CustomerCountry_UniId = MyBase.Columns("supp_CustomerCountry_UniId")
            Me.columnSorszam = MyBase.Columns("Sorszam")
        End Sub
        
    End Class
    
    Partial Public Class isvBSPWithSupplierRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvBSPWithSupplierRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvBSPWithSupplierRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvReservationDetailDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnresdet_accom_UniId As Global.System.Data.DataColumn
        
        Private columnresdet_transgroup_UniId As Global.System.Data.DataColumn
        
        Private columnresdet_client_TechId As Global.System.Data.DataColumn
        
        Private columnresdet_unittype_UniId As Global.System.Data.DataColumn
        
        Private columnresdet_realizeservice_TechId As Global.System.Data.DataColumn
        
        Private columnresdet_Name As Global.System.Data.DataColumn
        
        Private columnresdet_PriceGross As Global.System.Data.DataColumn
        
        Private columnresdet_Margin As Global.System.Data.DataColumn
        
        Private columnresdet_PriceVAT As Global.System.Data.DataColumn
        
        Private columnresdet_Brokerage As Global.System.Data.DataColumn
        
        Private columnresdet_Discount As Global.System.Data.DataColumn
        
        Private columnresdet_Person As Global.System.Data.DataColumn
        
        Private columnresdet_Amount As Global.System.Data.DataColumn
        
        Private columnresdet_PriceSum As Global.System.Data.DataColumn
        
        Private columnresdet_DateFrom As Global.System.Data.DataColumn
        
        Private columnresdet_DateTo As Global.System.Data.DataColumn
        
        Private columnresdet_supply_UniId As Global.System.Data.DataColumn
        
        Private columnresdet_DiscountPercent As Global.System.Data.DataColumn
        
        Private columnresdet_DiscountPercentBit As Global.System.Data.DataColumn
        
        Private columnresdet_BrokeragePercent As Global.System.Data.DataColumn
        
        Private columnresdet_BrokeragePercentBit As Global.System.Data.DataColumn
        
        Private columnresdet_SupplyPrice As Global.System.Data.DataColumn
        
        Private columnresdet_servprice_UniId As Global.System.Data.DataColumn
        
        Private columnresdet_Invoiceable As Global.System.Data.DataColumn
        
        Private columnresdet_Insured As Global.System.Data.DataColumn
        
        Private columnresdet_Generated As Global.System.Data.DataColumn
        
        Private columnresdet_resturn_UniId As Global.System.Data.DataColumn
        
        Private columnresdet_accomroomtype_UniId As Global.System.Data.DataColumn
        
        Private columnresdet_supplycurr_UniId As Global.System.Data.DataColumn
        
        Private columnresdet_ForeignName As Global.System.Data.DataColumn
        
        Private columnAmount As Global.System.Data.DataColumn
        
        Private columnroomtype_Name As Global.System.Data.DataColumn
        
        Private columnsupply_NameHun As Global.System.Data.DataColumn
        
        Private columnKiallitasIdeje As Global.System.Data.DataColumn
        
        Private columnresdet_SysActive As Global.System.Data.DataColumn
        
        Private columnresdet_res_TechId As Global.System.Data.DataColumn
        
        Private columnresdet_progserv_UniId As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("isvReservationDetail")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property resdet_accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_accom_UniId
            End Get
        End Property
        
        Friend ReadOnly Property resdet_transgroup_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_transgroup_UniId
            End Get
        End Property
        
        Friend ReadOnly Property resdet_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_client_TechId
            End Get
        End Property
        
        Friend ReadOnly Property resdet_unittype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_unittype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property resdet_realizeservice_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_realizeservice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property resdet_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Name
            End Get
        End Property
        
        Friend ReadOnly Property resdet_PriceGrossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_PriceGross
            End Get
        End Property
        
        Friend ReadOnly Property resdet_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Margin
            End Get
        End Property
        
        Friend ReadOnly Property resdet_PriceVATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_PriceVAT
            End Get
        End Property
        
        Friend ReadOnly Property resdet_BrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Brokerage
            End Get
        End Property
        
        Friend ReadOnly Property resdet_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Discount
            End Get
        End Property
        
        Friend ReadOnly Property resdet_PersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Person
            End Get
        End Property
        
        Friend ReadOnly Property resdet_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Amount
            End Get
        End Property
        
        Friend ReadOnly Property resdet_PriceSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_PriceSum
            End Get
        End Property
        
        Friend ReadOnly Property resdet_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property resdet_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property resdet_supply_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_supply_UniId
            End Get
        End Property
        
        Friend ReadOnly Property resdet_DiscountPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_DiscountPercent
            End Get
        End Property
        
        Friend ReadOnly Property resdet_DiscountPercentBitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_DiscountPercentBit
            End Get
        End Property
        
        Friend ReadOnly Property resdet_BrokeragePercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_BrokeragePercent
            End Get
        End Property
        
        Friend ReadOnly Property resdet_BrokeragePercentBitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_BrokeragePercentBit
            End Get
        End Property
        
        Friend ReadOnly Property resdet_SupplyPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_SupplyPrice
            End Get
        End Property
        
        Friend ReadOnly Property resdet_servprice_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_servprice_UniId
            End Get
        End Property
        
        Friend ReadOnly Property resdet_InvoiceableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Invoiceable
            End Get
        End Property
        
        Friend ReadOnly Property resdet_InsuredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Insured
            End Get
        End Property
        
        Friend ReadOnly Property resdet_GeneratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Generated
            End Get
        End Property
        
        Friend ReadOnly Property resdet_resturn_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_resturn_UniId
            End Get
        End Property
        
        Friend ReadOnly Property resdet_accomroomtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_accomroomtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property resdet_supplycurr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_supplycurr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property resdet_ForeignNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_ForeignName
            End Get
        End Property
        
        Friend ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        
        Friend ReadOnly Property roomtype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroomtype_Name
            End Get
        End Property
        
        Friend ReadOnly Property supply_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupply_NameHun
            End Get
        End Property
        
        Friend ReadOnly Property KiallitasIdejeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiallitasIdeje
            End Get
        End Property
        
        Friend ReadOnly Property resdet_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property resdet_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property resdet_progserv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_progserv_UniId
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnresdet_accom_UniId = MyBase.Columns("resdet_accom_UniId")
            Me.columnresdet_transgroup_UniId = MyBase.Columns("resdet_transgroup_UniId")
            Me.columnresdet_client_TechId = MyBase.Columns("resdet_client_TechId")
            Me.columnresdet_unittype_UniId = MyBase.Columns("resdet_unittype_UniId")
            Me.columnresdet_realizeservice_TechId = MyBase.Columns("resdet_realizeservice_TechId")
            Me.columnresdet_Name = MyBase.Columns("resdet_Name")
            Me.columnresdet_PriceGross = MyBase.Columns("resdet_PriceGross")
            Me.columnresdet_Margin = MyBase.Columns("resdet_Margin")
            Me.columnresdet_PriceVAT = MyBase.Columns("resdet_PriceVAT")
            Me.columnresdet_Brokerage = MyBase.Columns("resdet_Brokerage")
            Me.columnresdet_Discount = MyBase.Columns("resdet_Discount")
            Me.columnresdet_Person = MyBase.Columns("resdet_Person")
            Me.columnresdet_Amount = MyBase.Columns("resdet_Amount")
            Me.columnresdet_PriceSum = MyBase.Columns("resdet_PriceSum")
            Me.columnresdet_DateFrom = MyBase.Columns("resdet_DateFrom")
            Me.columnresdet_DateTo = MyBase.Columns("resdet_DateTo")
            Me.columnresdet_supply_UniId = MyBase.Columns("resdet_supply_UniId")
            Me.columnresdet_DiscountPercent = MyBase.Columns("resdet_DiscountPercent")
            Me.columnresdet_DiscountPercentBit = MyBase.Columns("resdet_DiscountPercentBit")
            Me.columnresdet_BrokeragePercent = MyBase.Columns("resdet_BrokeragePercent")
            Me.columnresdet_BrokeragePercentBit = MyBase.Columns("resdet_BrokeragePercentBit")
            Me.columnresdet_SupplyPrice = MyBase.Columns("resdet_SupplyPrice")
            Me.columnresdet_servprice_UniId = MyBase.Columns("resdet_servprice_UniId")
            Me.columnresdet_Invoiceable = MyBase.Columns("resdet_Invoiceable")
            Me.columnresdet_Insured = MyBase.Columns("resdet_Insured")
            Me.columnresdet_Generated = MyBase.Columns("resdet_Generated")
            Me.columnresdet_resturn_UniId = MyBase.Columns("resdet_resturn_UniId")
            Me.columnresdet_accomroomtype_UniId = MyBase.Columns("resdet_accomroomtype_UniId")
            Me.columnresdet_supplycurr_UniId = MyBase.Columns("resdet_supplycurr_UniId")
            Me.columnresdet_ForeignName = MyBase.Columns("resdet_ForeignName")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnroomtype_Name = MyBase.Columns("roomtype_Name")
            Me.columnsupply_NameHun = MyBase.Columns("supply_NameHun")
            Me.columnKiallitasIdeje = MyBase.Columns("KiallitasIdeje")
            Me.columnresdet_SysActive = MyBase.Columns("resdet_SysActive")
            Me.columnresdet_res_TechId = MyBase.Columns("resdet_res_TechId")
            Me.columnresdet_progserv_UniId = MyBase.Columns("resdet_progserv_UniId")
        End Sub
        
        Private Sub InitClass()
            Me.columnresdet_accom_UniId = New Global.System.Data.DataColumn("resdet_accom_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_accom_UniId)
            Me.columnresdet_transgroup_UniId = New Global.System.Data.DataColumn("resdet_transgroup_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_transgroup_UniId)
            Me.columnresdet_client_TechId = New Global.System.Data.DataColumn("resdet_client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_client_TechId)
            Me.columnresdet_unittype_UniId = New Global.System.Data.DataColumn("resdet_unittype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_unittype_UniId)
            Me.columnresdet_realizeservice_TechId = New Global.System.Data.DataColumn("resdet_realizeservice_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_realizeservice_TechId)
            Me.columnresdet_Name = New Global.System.Data.DataColumn("resdet_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Name)
            Me.columnresdet_PriceGross = New Global.System.Data.DataColumn("resdet_PriceGross", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_PriceGross)
            Me.columnresdet_Margin = New Global.System.Data.DataColumn("resdet_Margin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Margin)
            Me.columnresdet_PriceVAT = New Global.System.Data.DataColumn("resdet_PriceVAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_PriceVAT)
            Me.columnresdet_Brokerage = New Global.System.Data.DataColumn("resdet_Brokerage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Brokerage)
            Me.columnresdet_Discount = New Global.System.Data.DataColumn("resdet_Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Discount)
            Me.columnresdet_Person = New Global.System.Data.DataColumn("resdet_Person", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Person)
            Me.columnresdet_Amount = New Global.System.Data.DataColumn("resdet_Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Amount)
            Me.columnresdet_PriceSum = New Global.System.Data.DataColumn("resdet_PriceSum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_PriceSum)
            Me.columnresdet_DateFrom = New Global.System.Data.DataColumn("resdet_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_DateFrom)
            Me.columnresdet_DateTo = New Global.System.Data.DataColumn("resdet_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_DateTo)
            Me.columnresdet_supply_UniId = New Global.System.Data.DataColumn("resdet_supply_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_supply_UniId)
            Me.columnresdet_DiscountPercent = New Global.System.Data.DataColumn("resdet_DiscountPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_DiscountPercent)
            Me.columnresdet_DiscountPercentBit = New Global.System.Data.DataColumn("resdet_DiscountPercentBit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_DiscountPercentBit)
            Me.columnresdet_BrokeragePercent = New Global.System.Data.DataColumn("resdet_BrokeragePercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_BrokeragePercent)
            Me.columnresdet_BrokeragePercentBit = New Global.System.Data.DataColumn("resdet_BrokeragePercentBit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_BrokeragePercentBit)
            Me.columnresdet_SupplyPrice = New Global.System.Data.DataColumn("resdet_SupplyPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_SupplyPrice)
            Me.columnresdet_servprice_UniId = New Global.System.Data.DataColumn("resdet_servprice_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_servprice_UniId)
            Me.columnresdet_Invoiceable = New Global.System.Data.DataColumn("resdet_Invoiceable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Invoiceable)
            Me.columnresdet_Insured = New Global.System.Data.DataColumn("resdet_Insured", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Insured)
            Me.columnresdet_Generated = New Global.System.Data.DataColumn("resdet_Generated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Generated)
            Me.columnresdet_resturn_UniId = New Global.System.Data.DataColumn("resdet_resturn_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_resturn_UniId)
            Me.columnresdet_accomroomtype_UniId = New Global.System.Data.DataColumn("resdet_accomroomtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_accomroomtype_UniId)
            Me.columnresdet_supplycurr_UniId = New Global.System.Data.DataColumn("resdet_supplycurr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_supplycurr_UniId)
            Me.columnresdet_ForeignName = New Global.System.Data.DataColumn("resdet_ForeignName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_ForeignName)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnroomtype_Name = New Global.System.Data.DataColumn("roomtype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroomtype_Name)
            Me.columnsupply_NameHun = New Global.System.Data.DataColumn("supply_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupply_NameHun)
            Me.columnKiallitasIdeje = New Global.System.Data.DataColumn("KiallitasIdeje", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiallitasIdeje)
            Me.columnresdet_SysActive = New Global.System.Data.DataColumn("resdet_SysActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_SysActive)
            Me.columnresdet_res_TechId = New Global.System.Data.DataColumn("resdet_res_TechId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_res_TechId)
            Me.columnresdet_progserv_UniId = New Global.System.Data.DataColumn("resdet_progserv_UniId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_progserv_UniId)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvReservationDetailRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvReservationDetailRow)
        End Function
        
    End Class
    
    Partial Public Class isvReservationDetailRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvReservationDetail = CType(Me.Table,isvReservationDetailDataTable)
        End Sub
        
    End Class
    
    Partial Public Class isvReservationDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvReservationDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvReservationDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvStornoInsuranceDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("isvStornoInsurance")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvStornoInsuranceRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvStornoInsuranceRow)
        End Function
        
    End Class
    
    Partial Public Class isvStornoInsuranceRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvStornoInsurance As isvStornoInsuranceDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvStornoInsurance = CType(Me.Table,isvStornoInsuranceDataTable)
        End Sub
        
    End Class
    
    Partial Public Class isvStornoInsuranceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvStornoInsuranceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvStornoInsuranceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvReservationInsuranceDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("isvReservationInsurance")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvReservationInsuranceRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvReservationInsuranceRow)
        End Function
        
    End Class
    
    Partial Public Class isvReservationInsuranceRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvReservationInsurance As isvReservationInsuranceDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvReservationInsurance = CType(Me.Table,isvReservationInsuranceDataTable)
        End Sub
        
    End Class
    
    Partial Public Class isvReservationInsuranceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvReservationInsuranceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvReservationInsuranceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvCostTypeDataTable
        
        Friend Sub New()
            MyBase.New("isvCostType")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property pretence_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_Name
            End Get
        End Property
        
        Friend ReadOnly Property supp_FulFilmentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_FulFilmentDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Price
            End Get
        End Property
        
        Friend ReadOnly Property supp_NetPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_NetPrice
            End Get
        End Property
        
        Friend ReadOnly Property supp_VATPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATPrice
            End Get
        End Property
        
        Friend ReadOnly Property supp_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Name
            End Get
        End Property
        
        Friend ReadOnly Property supp_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property supp_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Number
            End Get
        End Property
        
        Friend ReadOnly Property JogcimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJogcim
            End Get
        End Property
        
        Friend ReadOnly Property kulfoldiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkulfoldi
            End Get
        End Property
        
        Friend ReadOnly Property supp_country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_country_UniId
            End Get
        End Property
        
        Friend ReadOnly Property pretence_LedgerNumInteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumInterior
            End Get
        End Property
        
        Friend ReadOnly Property pretence_LedgerNumEUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumEU
            End Get
        End Property
        
        Friend ReadOnly Property pretence_LedgerNumNonEUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumNonEU
            End Get
        End Property
        
        Friend ReadOnly Property FizetveHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFizetveHUF
            End Get
        End Property
        
        Friend ReadOnly Property FokonyviszamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFokonyviszam
            End Get
        End Property
        
        Friend ReadOnly Property supp_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Delivered
            End Get
        End Property
        
        Friend ReadOnly Property supp_PriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PriceHUF
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
    End Class
    
    Partial Public Class isvPassengerListSupplierDataTable
        
        Private columnrespass_UniId As Global.System.Data.DataColumn
        
        Private columnrespass_SysActive As Global.System.Data.DataColumn
        
        Private columnrespass_pass_TechId As Global.System.Data.DataColumn
        
        Private columnrespass_res_TechId As Global.System.Data.DataColumn
        
        Private columnrespass_Name As Global.System.Data.DataColumn
        
        Private columnrespass_DateOfBirth As Global.System.Data.DataColumn
        
        Private columnrespass_Child As Global.System.Data.DataColumn
        
        Private columnrespass_Main As Global.System.Data.DataColumn
        
        Private columnrespass_seat_UniId_There As Global.System.Data.DataColumn
        
        Private columnrespass_seat_UniId_Back As Global.System.Data.DataColumn
        
        Private columnrespass_busstation_UniIdThere As Global.System.Data.DataColumn
        
        Private columnrespass_busstation_UniIdBack As Global.System.Data.DataColumn
        
        Private columnrespass_mister_UniId As Global.System.Data.DataColumn
        
        Private columnrespass_accom_UniId As Global.System.Data.DataColumn
        
        Private columnrespass_insdet_UniId As Global.System.Data.DataColumn
        
        Private columnoffice_UniId As Global.System.Data.DataColumn
        
        Private columnoffice_TechId As Global.System.Data.DataColumn
        
        Private columnoffice_SysActive As Global.System.Data.DataColumn
        
        Private columnoffice_center_TechId As Global.System.Data.DataColumn
        
        Private columnoffice_Name As Global.System.Data.DataColumn
        
        Private columnoffice_PostCode As Global.System.Data.DataColumn
        
        Private columnoffice_City As Global.System.Data.DataColumn
        
        Private columnoffice_Address As Global.System.Data.DataColumn
        
        Private columnoffice_Telephone As Global.System.Data.DataColumn
        
        Private columnoffice_Fax As Global.System.Data.DataColumn
        
        Private columnoffice_Email As Global.System.Data.DataColumn
        
        Private columnoffice_Contact As Global.System.Data.DataColumn
        
        Private columnoffice_NUCode As Global.System.Data.DataColumn
        
        Private columnoffice_IATA As Global.System.Data.DataColumn
        
        Private columnoffice_Active As Global.System.Data.DataColumn
        
        Private columnoffice_QUALARA_UniId As Global.System.Data.DataColumn
        
        Private columnoffice_trag_UniId As Global.System.Data.DataColumn
        
        Private columnoffice_PCC As Global.System.Data.DataColumn
        
        Private columnoffice_FilterFlightTickets As Global.System.Data.DataColumn
        
        Private columnoffice_DefaultDiscountPercent As Global.System.Data.DataColumn
        
        Private columnoffice_DiscountModifiable As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpHost As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpPort As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpLogin As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpPassword As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpSubject As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpTo As Global.System.Data.DataColumn
        
        Private columnoffice_DefaultPrinterName As Global.System.Data.DataColumn
        
        Private columnoffice_DefaultPrinterTray As Global.System.Data.DataColumn
        
        Private columnoffice_BookkeepingCode As Global.System.Data.DataColumn
        
        Private columnoffice_CanInsuranceFromReservation As Global.System.Data.DataColumn
        
        Private columnoffice_CanCancellationInsurance As Global.System.Data.DataColumn
        
        Private columnuser_UniId As Global.System.Data.DataColumn
        
        Private columnuser_TechId As Global.System.Data.DataColumn
        
        Private columnuser_SysActive As Global.System.Data.DataColumn
        
        Private columnuser_office_TechId As Global.System.Data.DataColumn
        
        Private columnuser_changeoffice_TechId As Global.System.Data.DataColumn
        
        Private columnuser_ChangeDateTo As Global.System.Data.DataColumn
        
        Private columnuser_ChangeDateFrom As Global.System.Data.DataColumn
        
        Private columnuser_Login As Global.System.Data.DataColumn
        
        Private columnuser_Password As Global.System.Data.DataColumn
        
        Private columnuser_Name As Global.System.Data.DataColumn
        
        Private columnuser_Nick As Global.System.Data.DataColumn
        
        Private columnuser_Active As Global.System.Data.DataColumn
        
        Private columnuser_Code As Global.System.Data.DataColumn
        
        Private columnuser_Activity As Global.System.Data.DataColumn
        
        Private columnuser_DateOfBirth As Global.System.Data.DataColumn
        
        Private columnuser_BirthPlace As Global.System.Data.DataColumn
        
        Private columnuser_MotherName As Global.System.Data.DataColumn
        
        Private columnuser_MaidenName As Global.System.Data.DataColumn
        
        Private columnuser_IDCardNumber As Global.System.Data.DataColumn
        
        Private columnuser_TAJNumber As Global.System.Data.DataColumn
        
        Private columnuser_TaxNumber As Global.System.Data.DataColumn
        
        Private columnuser_PensionOrg As Global.System.Data.DataColumn
        
        Private columnuser_PensionNumber As Global.System.Data.DataColumn
        
        Private columnuser_DateOfJoin As Global.System.Data.DataColumn
        
        Private columnuser_DateOfLeave As Global.System.Data.DataColumn
        
        Private columnuser_Holidays As Global.System.Data.DataColumn
        
        Private columnuser_Locale As Global.System.Data.DataColumn
        
        Private columnuser_Organizer As Global.System.Data.DataColumn
        
        Private columnuser_Division As Global.System.Data.DataColumn
        
        Private columnuser_RelnotesTimestamp As Global.System.Data.DataColumn
        
        Private columnuser_AllOffice As Global.System.Data.DataColumn
        
        Private columnuser_WorkTimeOnly As Global.System.Data.DataColumn
        
        Private columncurr_UniId As Global.System.Data.DataColumn
        
        Private columncurr_SysActive As Global.System.Data.DataColumn
        
        Private columncurr_Name As Global.System.Data.DataColumn
        
        Private columncurr_LongName As Global.System.Data.DataColumn
        
        Private columncurr_Cent As Global.System.Data.DataColumn
        
        Private columnprog_UniId As Global.System.Data.DataColumn
        
        Private columnprog_SysActive As Global.System.Data.DataColumn
        
        Private columnprog_Name As Global.System.Data.DataColumn
        
        Private columnprog_progtype_UniId As Global.System.Data.DataColumn
        
        Private columnprog_catalog_UniId As Global.System.Data.DataColumn
        
        Private columnprog_B2B As Global.System.Data.DataColumn
        
        Private columnprog_B2C As Global.System.Data.DataColumn
        
        Private columnprog_Code As Global.System.Data.DataColumn
        
        Private columnprog_WebHomePage As Global.System.Data.DataColumn
        
        Private columnprog_ts As Global.System.Data.DataColumn
        
        Private columnprog_organizer_UniId As Global.System.Data.DataColumn
        
        Private columnprog_Service As Global.System.Data.DataColumn
        
        Private columnprog_TurnHandler As Global.System.Data.DataColumn
        
        Private columnprog_Active As Global.System.Data.DataColumn
        
        Private columnprog_Comment As Global.System.Data.DataColumn
        
        Private columnprog_AllowMoreTurn As Global.System.Data.DataColumn
        
        Private columnres_UniId As Global.System.Data.DataColumn
        
        Private columnres_TechId As Global.System.Data.DataColumn
        
        Private columnres_SysActive As Global.System.Data.DataColumn
        
        Private columnres_client_TechId_TourOperator As Global.System.Data.DataColumn
        
        Private columnres_client_TechId_Sales As Global.System.Data.DataColumn
        
        Private columnres_user_TechId As Global.System.Data.DataColumn
        
        Private columnres_office_TechId As Global.System.Data.DataColumn
        
        Private columnres_curr_UniId As Global.System.Data.DataColumn
        
        Private columnres_client_TechId As Global.System.Data.DataColumn
        
        Private columnres_resstat_UniId As Global.System.Data.DataColumn
        
        Private columnres_restype_UniId As Global.System.Data.DataColumn
        
        Private columnres_program_UniId As Global.System.Data.DataColumn
        
        Private columnres_catalog_UniId As Global.System.Data.DataColumn
        
        Private columnres_transtype_UniId As Global.System.Data.DataColumn
        
        Private columnres_Number As Global.System.Data.DataColumn
        
        Private columnres_NumberSales As Global.System.Data.DataColumn
        
        Private columnres_PositionNumber As Global.System.Data.DataColumn
        
        Private columnres_DateFrom As Global.System.Data.DataColumn
        
        Private columnres_DateTo As Global.System.Data.DataColumn
        
        Private columnres_BookingDate As Global.System.Data.DataColumn
        
        Private columnres_ConditionalDate As Global.System.Data.DataColumn
        
        Private columnres_DeadlineDate As Global.System.Data.DataColumn
        
        Private columnres_Adult As Global.System.Data.DataColumn
        
        Private columnres_Child As Global.System.Data.DataColumn
        
        Private columnres_Infant As Global.System.Data.DataColumn
        
        Private columnres_Comment As Global.System.Data.DataColumn
        
        Private columnres_Price As Global.System.Data.DataColumn
        
        Private columnres_Margin As Global.System.Data.DataColumn
        
        Private columnres_Brokerage As Global.System.Data.DataColumn
        
        Private columnres_Discount As Global.System.Data.DataColumn
        
        Private columnres_ContractPrinted As Global.System.Data.DataColumn
        
        Private columnres_VoucherPrinted As Global.System.Data.DataColumn
        
        Private columnres_OrderFormPrinted As Global.System.Data.DataColumn
        
        Private columnres_TravCondPrinted As Global.System.Data.DataColumn
        
        Private columnres_TravelTicketPrinted As Global.System.Data.DataColumn
        
        Private columnres_ClientName As Global.System.Data.DataColumn
        
        Private columnres_ClientPostCode As Global.System.Data.DataColumn
        
        Private columnres_ClientCity As Global.System.Data.DataColumn
        
        Private columnres_ClientAddress As Global.System.Data.DataColumn
        
        Private columnres_ClientCountry_UniId As Global.System.Data.DataColumn
        
        Private columnres_ClientPhone As Global.System.Data.DataColumn
        
        Private columnres_ClientMobile As Global.System.Data.DataColumn
        
        Private columnres_ClientFax As Global.System.Data.DataColumn
        
        Private columnres_ClientMail As Global.System.Data.DataColumn
        
        Private columnres_Program As Global.System.Data.DataColumn
        
        Private columnres_ConfirmationPrinted As Global.System.Data.DataColumn
        
        Private columnres_SubNumber As Global.System.Data.DataColumn
        
        Private columnres_admin_TechId As Global.System.Data.DataColumn
        
        Private columnres_orgstatus_UniId As Global.System.Data.DataColumn
        
        Private columnres_Several As Global.System.Data.DataColumn
        
        Private columnres_Accomodation As Global.System.Data.DataColumn
        
        Private columnres_ResellerAgent As Global.System.Data.DataColumn
        
        Private columnres_ResellerConsignee As Global.System.Data.DataColumn
        
        Private columnres_media_UniId As Global.System.Data.DataColumn
        
        Private columnres_StornoInsurance As Global.System.Data.DataColumn
        
        Private columnres_OnlyTransport As Global.System.Data.DataColumn
        
        Private columnres_StornoDate As Global.System.Data.DataColumn
        
        Private columnmedia_UniId As Global.System.Data.DataColumn
        
        Private columnmedia_SysActive As Global.System.Data.DataColumn
        
        Private columnmedia_Name As Global.System.Data.DataColumn
        
        Private columnIroda As Global.System.Data.DataColumn
        
        Private columnValuta As Global.System.Data.DataColumn
        
        Private columnProgram As Global.System.Data.DataColumn
        
        Private columnIndulasIdeje As Global.System.Data.DataColumn
        
        Private columnKatalogus As Global.System.Data.DataColumn
        
        Private columncatalog_Name As Global.System.Data.DataColumn
        
        Private columnFoglalas As Global.System.Data.DataColumn
        
        Private columnTurnDate As Global.System.Data.DataColumn
        
        Private columnTurnCount As Global.System.Data.DataColumn
        
        Private columnroomtype_Name As Global.System.Data.DataColumn
        
        Private columnroomtype_ForeignName As Global.System.Data.DataColumn
        
        Private columnsupply_NameHUN As Global.System.Data.DataColumn
        
        Private columnsupply_NameEng As Global.System.Data.DataColumn
        
        Private columntranstype_Name As Global.System.Data.DataColumn
        
        Private columntranstype_NameEng As Global.System.Data.DataColumn
        
        Private columnSzallas As Global.System.Data.DataColumn
        
        Private columnaccom_Name As Global.System.Data.DataColumn
        
        Private columnresturn_DateFrom As Global.System.Data.DataColumn
        
        Private columnresturn_DateTo As Global.System.Data.DataColumn
        
        Private columnresturn_Name As Global.System.Data.DataColumn
        
        Private columnrespassturn_UniId As Global.System.Data.DataColumn
        
        Private columnSzallito As Global.System.Data.DataColumn
        
        Private columnSzallitoNev As Global.System.Data.DataColumn
        
        Private columnresdet_DateFrom As Global.System.Data.DataColumn
        
        Private columnresdet_DateTo As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("isvPassengerListSupplier")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property respass_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respass_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property respass_pass_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_pass_TechId
            End Get
        End Property
        
        Friend ReadOnly Property respass_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property respass_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_Name
            End Get
        End Property
        
        Friend ReadOnly Property respass_DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_DateOfBirth
            End Get
        End Property
        
        Friend ReadOnly Property respass_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_Child
            End Get
        End Property
        
        Friend ReadOnly Property respass_MainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_Main
            End Get
        End Property
        
        Friend ReadOnly Property respass_seat_UniId_ThereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_seat_UniId_There
            End Get
        End Property
        
        Friend ReadOnly Property respass_seat_UniId_BackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_seat_UniId_Back
            End Get
        End Property
        
        Friend ReadOnly Property respass_busstation_UniIdThereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_busstation_UniIdThere
            End Get
        End Property
        
        Friend ReadOnly Property respass_busstation_UniIdBackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_busstation_UniIdBack
            End Get
        End Property
        
        Friend ReadOnly Property respass_mister_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_mister_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respass_accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_accom_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respass_insdet_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_insdet_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property office_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property office_center_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_center_TechId
            End Get
        End Property
        
        Friend ReadOnly Property office_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Name
            End Get
        End Property
        
        Friend ReadOnly Property office_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property office_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_City
            End Get
        End Property
        
        Friend ReadOnly Property office_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Address
            End Get
        End Property
        
        Friend ReadOnly Property office_TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Telephone
            End Get
        End Property
        
        Friend ReadOnly Property office_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Fax
            End Get
        End Property
        
        Friend ReadOnly Property office_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Email
            End Get
        End Property
        
        Friend ReadOnly Property office_ContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Contact
            End Get
        End Property
        
        Friend ReadOnly Property office_NUCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_NUCode
            End Get
        End Property
        
        Friend ReadOnly Property office_IATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_IATA
            End Get
        End Property
        
        Friend ReadOnly Property office_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Active
            End Get
        End Property
        
        Friend ReadOnly Property office_QUALARA_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_QUALARA_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_trag_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_trag_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_PCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_PCC
            End Get
        End Property
        
        Friend ReadOnly Property office_FilterFlightTicketsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_FilterFlightTickets
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultDiscountPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultDiscountPercent
            End Get
        End Property
        
        Friend ReadOnly Property office_DiscountModifiableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DiscountModifiable
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpHostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpHost
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpPort
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpLoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpLogin
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpPassword
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpSubject
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpTo
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultPrinterNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultPrinterName
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultPrinterTrayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultPrinterTray
            End Get
        End Property
        
        Friend ReadOnly Property office_BookkeepingCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_BookkeepingCode
            End Get
        End Property
        
        Friend ReadOnly Property office_CanInsuranceFromReservationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_CanInsuranceFromReservation
            End Get
        End Property
        
        Friend ReadOnly Property office_CanCancellationInsuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_CanCancellationInsurance
            End Get
        End Property
        
        Friend ReadOnly Property user_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_UniId
            End Get
        End Property
        
        Friend ReadOnly Property user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TechId
            End Get
        End Property
        
        Friend ReadOnly Property user_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property user_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property user_changeoffice_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_changeoffice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property user_ChangeDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_ChangeDateTo
            End Get
        End Property
        
        Friend ReadOnly Property user_ChangeDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_ChangeDateFrom
            End Get
        End Property
        
        Friend ReadOnly Property user_LoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Login
            End Get
        End Property
        
        Friend ReadOnly Property user_PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Password
            End Get
        End Property
        
        Friend ReadOnly Property user_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Name
            End Get
        End Property
        
        Friend ReadOnly Property user_NickColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Nick
            End Get
        End Property
        
        Friend ReadOnly Property user_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Active
            End Get
        End Property
        
        Friend ReadOnly Property user_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Code
            End Get
        End Property
        
        Friend ReadOnly Property user_ActivityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Activity
            End Get
        End Property
        
        Friend ReadOnly Property user_DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfBirth
            End Get
        End Property
        
        Friend ReadOnly Property user_BirthPlaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_BirthPlace
            End Get
        End Property
        
        Friend ReadOnly Property user_MotherNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_MotherName
            End Get
        End Property
        
        Friend ReadOnly Property user_MaidenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_MaidenName
            End Get
        End Property
        
        Friend ReadOnly Property user_IDCardNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_IDCardNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_TAJNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TAJNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_TaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TaxNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_PensionOrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_PensionOrg
            End Get
        End Property
        
        Friend ReadOnly Property user_PensionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_PensionNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_DateOfJoinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfJoin
            End Get
        End Property
        
        Friend ReadOnly Property user_DateOfLeaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfLeave
            End Get
        End Property
        
        Friend ReadOnly Property user_HolidaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Holidays
            End Get
        End Property
        
        Friend ReadOnly Property user_LocaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Locale
            End Get
        End Property
        
        Friend ReadOnly Property user_OrganizerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Organizer
            End Get
        End Property
        
        Friend ReadOnly Property user_DivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Division
            End Get
        End Property
        
        Friend ReadOnly Property user_RelnotesTimestampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_RelnotesTimestamp
            End Get
        End Property
        
        Friend ReadOnly Property user_AllOfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_AllOffice
            End Get
        End Property
        
        Friend ReadOnly Property user_WorkTimeOnlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_WorkTimeOnly
            End Get
        End Property
        
        Friend ReadOnly Property curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property curr_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property
        
        Friend ReadOnly Property curr_LongNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_LongName
            End Get
        End Property
        
        Friend ReadOnly Property curr_CentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Cent
            End Get
        End Property
        
        Friend ReadOnly Property prog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_UniId
            End Get
        End Property
        
        Friend ReadOnly Property prog_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property prog_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Name
            End Get
        End Property
        
        Friend ReadOnly Property prog_progtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_progtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property prog_catalog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_catalog_UniId
            End Get
        End Property
        
        Friend ReadOnly Property prog_B2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_B2B
            End Get
        End Property
        
        Friend ReadOnly Property prog_B2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_B2C
            End Get
        End Property
        
        Friend ReadOnly Property prog_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Code
            End Get
        End Property
        
        Friend ReadOnly Property prog_WebHomePageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_WebHomePage
            End Get
        End Property
        
        Friend ReadOnly Property prog_tsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_ts
            End Get
        End Property
        
        Friend ReadOnly Property prog_organizer_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_organizer_UniId
            End Get
        End Property
        
        Friend ReadOnly Property prog_ServiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Service
            End Get
        End Property
        
        Friend ReadOnly Property prog_TurnHandlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_TurnHandler
            End Get
        End Property
        
        Friend ReadOnly Property prog_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Active
            End Get
        End Property
        
        Friend ReadOnly Property prog_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Comment
            End Get
        End Property
        
        Friend ReadOnly Property prog_AllowMoreTurnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_AllowMoreTurn
            End Get
        End Property
        
        Friend ReadOnly Property res_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechId_TourOperatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_TourOperator
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechId_SalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_Sales
            End Get
        End Property
        
        Friend ReadOnly Property res_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_resstat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_resstat_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_restype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_restype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_program_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_program_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_catalog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_catalog_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_transtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_transtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property
        
        Friend ReadOnly Property res_NumberSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_NumberSales
            End Get
        End Property
        
        Friend ReadOnly Property res_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property res_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property res_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property res_BookingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_BookingDate
            End Get
        End Property
        
        Friend ReadOnly Property res_ConditionalDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ConditionalDate
            End Get
        End Property
        
        Friend ReadOnly Property res_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DeadlineDate
            End Get
        End Property
        
        Friend ReadOnly Property res_AdultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Adult
            End Get
        End Property
        
        Friend ReadOnly Property res_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Child
            End Get
        End Property
        
        Friend ReadOnly Property res_InfantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Infant
            End Get
        End Property
        
        Friend ReadOnly Property res_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Comment
            End Get
        End Property
        
        Friend ReadOnly Property res_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Price
            End Get
        End Property
        
        Friend ReadOnly Property res_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Margin
            End Get
        End Property
        
        Friend ReadOnly Property res_BrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Brokerage
            End Get
        End Property
        
        Friend ReadOnly Property res_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Discount
            End Get
        End Property
        
        Friend ReadOnly Property res_ContractPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ContractPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_VoucherPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_VoucherPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_OrderFormPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_OrderFormPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_TravCondPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TravCondPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_TravelTicketPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TravelTicketPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientName
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientPostCode
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientCity
            End Get
        End Property
        
    End Class
    
    Partial Public Class isvReservationCashFlowDataTable
        
        Friend Sub New()
            MyBase.New("isvReservationCashFlow")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property
        
        Friend ReadOnly Property res_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property res_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property res_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId
            End Get
        End Property
        
        Friend ReadOnly Property client_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Name
            End Get
        End Property
        
        Friend ReadOnly Property office_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Name
            End Get
        End Property
        
        Friend ReadOnly Property catalog_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncatalog_Name
            End Get
        End Property
        
        Friend ReadOnly Property res_catalog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_catalog_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property prog_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Name
            End Get
        End Property
        
        Friend ReadOnly Property res_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Price
            End Get
        End Property
        
        Friend ReadOnly Property res_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Discount
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientName
            End Get
        End Property
        
        Friend ReadOnly Property res_ProgramColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Program
            End Get
        End Property
        
        Friend ReadOnly Property res_program_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_program_UniId
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_UniId
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_inv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_tokentype_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_tokentype_TechId
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Number
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_PriceSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PriceSum
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_cashreg_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_cashreg_UniId
            End Get
        End Property
        
        Friend ReadOnly Property cashreg_InOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_InOut
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_supp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_supp_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_invtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_invtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_paymode_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_inv_UniId_AdvanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Advance
            End Get
        End Property
        
        Friend ReadOnly Property inv_inv_UniId_CorrectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Correction
            End Get
        End Property
        
        Friend ReadOnly Property inv_inv_UniId_StornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Storno
            End Get
        End Property
        
        Friend ReadOnly Property inv_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_MakeOutDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Price
            End Get
        End Property
        
        Friend ReadOnly Property inv_PriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PriceHUF
            End Get
        End Property
        
        Friend ReadOnly Property paymode_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_NameHun
            End Get
        End Property
        
        Friend ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property
        
        Friend ReadOnly Property ErtekesitoKodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErtekesitoKod
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnres_TechId = MyBase.Columns("res_TechId")
            Me.columnres_UniId = MyBase.Columns("res_UniId")
            Me.columnres_Number = MyBase.Columns("res_Number")
            Me.columnres_DateFrom = MyBase.Columns("res_DateFrom")
            Me.columnres_DateTo = MyBase.Columns("res_DateTo")
            Me.columnres_PositionNumber = MyBase.Columns("res_PositionNumber")
            Me.columnres_client_TechId = MyBase.Columns("res_client_TechId")
            Me.columnclient_Name = MyBase.Columns("client_Name")
            Me.columnoffice_Name = MyBase.Columns("office_Name")
            Me.columncatalog_Name = MyBase.Columns("catalog_Name")
            Me.columnres_catalog_UniId = MyBase.Columns("res_catalog_UniId")
            Me.columnres_office_TechId = MyBase.Columns("res_office_TechId")
            Me.columnprog_Name = MyBase.Columns("prog_Name")
            Me.columnres_Price = MyBase.Columns("res_Price")
            Me.columnres_Discount = MyBase.Columns("res_Discount")
            Me.columnres_ClientName = MyBase.Columns("res_ClientName")
            Me.columnres_Program = MyBase.Columns("res_Program")
            Me.columnres_program_UniId = MyBase.Columns("res_program_UniId")
            Me.columncashrec_UniId = MyBase.Columns("cashrec_UniId")
            Me.columncashrec_inv_UniId = MyBase.Columns("cashrec_inv_UniId")
            Me.columncashrec_tokentype_TechId = MyBase.Columns("cashrec_tokentype_TechId")
            Me.columncashrec_Number = MyBase.Columns("cashrec_Number")
            Me.columncashrec_curr_UniId = MyBase.Columns("cashrec_curr_UniId")
            Me.columncashrec_PriceSum = MyBase.Columns("cashrec_PriceSum")
            Me.columncashrec_cashreg_UniId = MyBase.Columns("cashrec_cashreg_UniId")
            Me.columncashreg_InOut = MyBase.Columns("cashreg_InOut")
            Me.columncashrec_supp_UniId = MyBase.Columns("cashrec_supp_UniId")
            Me.columninv_UniId = MyBase.Columns("inv_UniId")
            Me.columninv_invtype_UniId = MyBase.Columns("inv_invtype_UniId")
            Me.columninv_paymode_UniId = MyBase.Columns("inv_paymode_UniId")
            Me.columninv_curr_UniId = MyBase.Columns("inv_curr_UniId")
            Me.columninv_inv_UniId_Advance = MyBase.Columns("inv_inv_UniId_Advance")
            Me.columninv_inv_UniId_Correction = MyBase.Columns("inv_inv_UniId_Correction")
            Me.columninv_inv_UniId_Storno = MyBase.Columns("inv_inv_UniId_Storno")
            Me.columninv_MakeOutDate = MyBase.Columns("inv_MakeOutDate")
            Me.columninv_Price = MyBase.Columns("inv_Price")
            Me.columninv_PriceHUF = MyBase.Columns("inv_PriceHUF")
            Me.columnpaymode_NameHun = MyBase.Columns("paymode_NameHun")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
            Me.columnErtekesitoKod = MyBase.Columns("ErtekesitoKod")
        End Sub
        
        Private Sub InitClass()
            Me.columnres_TechId = New Global.System.Data.DataColumn("res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_TechId)
            Me.columnres_UniId = New Global.System.Data.DataColumn("res_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_UniId)
            Me.columnres_Number = New Global.System.Data.DataColumn("res_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Number)
            Me.columnres_DateFrom = New Global.System.Data.DataColumn("res_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DateFrom)
            Me.columnres_DateTo = New Global.System.Data.DataColumn("res_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DateTo)
            Me.columnres_PositionNumber = New Global.System.Data.DataColumn("res_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_PositionNumber)
            Me.columnres_client_TechId = New Global.System.Data.DataColumn("res_client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_client_TechId)
            Me.columnclient_Name = New Global.System.Data.DataColumn("client_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Name)
            Me.columnoffice_Name = New Global.System.Data.DataColumn("office_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Name)
            Me.columncatalog_Name = New Global.System.Data.DataColumn("catalog_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncatalog_Name)
            Me.columnres_catalog_UniId = New Global.System.Data.DataColumn("res_catalog_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_catalog_UniId)
            Me.columnres_office_TechId = New Global.System.Data.DataColumn("res_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_office_TechId)
            Me.columnprog_Name = New Global.System.Data.DataColumn("prog_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_Name)
            Me.columnres_Price = New Global.System.Data.DataColumn("res_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Price)
            Me.columnres_Discount = New Global.System.Data.DataColumn("res_Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Discount)
            Me.columnres_ClientName = New Global.System.Data.DataColumn("res_ClientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientName)
            Me.columnres_Program = New Global.System.Data.DataColumn("res_Program", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Program)
            Me.columnres_program_UniId = New Global.System.Data.DataColumn("res_program_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_program_UniId)
            Me.columncashrec_UniId = New Global.System.Data.DataColumn("cashrec_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_UniId)
            Me.columncashrec_inv_UniId = New Global.System.Data.DataColumn("cashrec_inv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_inv_UniId)
            Me.columncashrec_tokentype_TechId = New Global.System.Data.DataColumn("cashrec_tokentype_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_tokentype_TechId)
            Me.columncashrec_Number = New Global.System.Data.DataColumn("cashrec_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_Number)
            Me.columncashrec_curr_UniId = New Global.System.Data.DataColumn("cashrec_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_curr_UniId)
            Me.columncashrec_PriceSum = New Global.System.Data.DataColumn("cashrec_PriceSum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_PriceSum)
            Me.columncashrec_cashreg_UniId = New Global.System.Data.DataColumn("cashrec_cashreg_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_cashreg_UniId)
            Me.columncashreg_InOut = New Global.System.Data.DataColumn("cashreg_InOut", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_InOut)
            Me.columncashrec_supp_UniId = New Global.System.Data.DataColumn("cashrec_supp_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_supp_UniId)
            Me.columninv_UniId = New Global.System.Data.DataColumn("inv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_UniId)
            Me.columninv_invtype_UniId = New Global.System.Data.DataColumn("inv_invtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_invtype_UniId)
            Me.columninv_paymode_UniId = New Global.System.Data.DataColumn("inv_paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_paymode_UniId)
            Me.columninv_curr_UniId = New Global.System.Data.DataColumn("inv_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_curr_UniId)
            Me.columninv_inv_UniId_Advance = New Global.System.Data.DataColumn("inv_inv_UniId_Advance", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_inv_UniId_Advance)
            Me.columninv_inv_UniId_Correction = New Global.System.Data.DataColumn("inv_inv_UniId_Correction", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_inv_UniId_Correction)
            Me.columninv_inv_UniId_Storno = New Global.System.Data.DataColumn("inv_inv_UniId_Storno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_inv_UniId_Storno)
            Me.columninv_MakeOutDate = New Global.System.Data.DataColumn("inv_MakeOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_MakeOutDate)
            Me.columninv_Price = New Global.System.Data.DataColumn("inv_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Price)
            Me.columninv_PriceHUF = New Global.System.Data.DataColumn("inv_PriceHUF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PriceHUF)
            Me.columnpaymode_NameHun = New Global.System.Data.DataColumn("paymode_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameHun)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
            Me.columnErtekesitoKod = New Global.System.Data.DataColumn("ErtekesitoKod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErtekesitoKod)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvReservationCashFlowRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvReservationCashFlowRow)
        End Function
        
    End Class
    
    Partial Public Class isvReservationCashFlowRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvReservationCashFlow = CType(Me.Table,isvReservationCashFlowDataTable)
        End Sub
        
    End Class
    
    Partial Public Class isvReservationCashFlowRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvReservationCashFlowRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvReservationCashFlowRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvReservationServTypeDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("isvReservationServType")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvReservationServTypeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvReservationServTypeRow)
        End Function
        
    End Class
    
    Partial Public Class isvReservationServTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvReservationServType As isvReservationServTypeDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvReservationServType = CType(Me.Table,isvReservationServTypeDataTable)
        End Sub
        
    End Class
    
    Partial Public Class isvReservationServTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvReservationServTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvReservationServTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvReservationWithoutSupplierDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("isvReservationWithoutSupplier")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvReservationWithoutSupplierRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvReservationWithoutSupplierRow)
        End Function
        
    End Class
    
    Partial Public Class isvReservationWithoutSupplierRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvReservationWithoutSupplier As isvReservationWithoutSupplierDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvReservationWithoutSupplier = CType(Me.Table,isvReservationWithoutSupplierDataTable)
        End Sub
        
    End Class
    
    Partial Public Class isvReservationWithoutSupplierRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvReservationWithoutSupplierRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvReservationWithoutSupplierRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvInsuranceOnReservationDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("isvInsuranceOnReservation")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvInsuranceOnReservationRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvInsuranceOnReservationRow)
        End Function
        
    End Class
    
    Partial Public Class isvInsuranceOnReservationRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvInsuranceOnReservation As isvInsuranceOnReservationDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvInsuranceOnReservation = CType(Me.Table,isvInsuranceOnReservationDataTable)
        End Sub
        
    End Class
    
    Partial Public Class isvInsuranceOnReservationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvInsuranceOnReservationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvInsuranceOnReservationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvFlightTicketForeignDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("isvFlightTicketForeign")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvFlightTicketForeignRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvFlightTicketForeignRow)
        End Function
        
    End Class
    
    Partial Public Class isvFlightTicketForeignRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvFlightTicketForeign As isvFlightTicketForeignDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvFlightTicketForeign = CType(Me.Table,isvFlightTicketForeignDataTable)
        End Sub
        
    End Class
    
    Partial Public Class isvFlightTicketForeignRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvFlightTicketForeignRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvFlightTicketForeignRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvInvoiceTopSupplierDataTable
        Inherits Global.System.Data.DataTable
        
        Friend Sub New()
            MyBase.New("isvInvoiceTopSupplier")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvInvoiceTopSupplierRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvInvoiceTopSupplierRow)
        End Function
        
    End Class
    
    Partial Public Class isvInvoiceTopSupplierRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvInvoiceTopSupplier As isvInvoiceTopSupplierDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvInvoiceTopSupplier = CType(Me.Table,isvInvoiceTopSupplierDataTable)
        End Sub
        
    End Class
    
    Partial Public Class isvInvoiceTopSupplierRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvInvoiceTopSupplierRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvInvoiceTopSupplierRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvInvoiceTopCustomerDataTable
        
        Friend Sub New()
            MyBase.New("isvInvoiceTopCustomer")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Number
            End Get
        End Property
        
        Friend ReadOnly Property inv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Name
            End Get
        End Property
        
        Friend ReadOnly Property inv_client_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_client_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_PriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PriceHUF
            End Get
        End Property
        
        Friend ReadOnly Property inv_ContractPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ContractPrice
            End Get
        End Property
        
        Friend ReadOnly Property inv_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_MakeOutDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_FulFilmentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_FulFilmentDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_PaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PaymentDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property
        
        Friend ReadOnly Property inv_invtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_invtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property invtype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvtype_Name
            End Get
        End Property
        
        Friend ReadOnly Property client_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_UniId
            End Get
        End Property
        
        Friend ReadOnly Property client_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Name
            End Get
        End Property
        
        Friend ReadOnly Property inv_office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_office_UniId
            End Get
        End Property
        
        Friend ReadOnly Property client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_TechId
            End Get
        End Property
        
        Friend ReadOnly Property BelfoldiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBelfoldi
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columninv_UniId = MyBase.Columns("inv_UniId")
            Me.columninv_Number = MyBase.Columns("inv_Number")
            Me.columninv_Name = MyBase.Columns("inv_Name")
            Me.columninv_client_UniId = MyBase.Columns("inv_client_UniId")
            Me.columninv_PriceHUF = MyBase.Columns("inv_PriceHUF")
            Me.columninv_ContractPrice = MyBase.Columns("inv_ContractPrice")
            Me.columninv_MakeOutDate = MyBase.Columns("inv_MakeOutDate")
            Me.columninv_FulFilmentDate = MyBase.Columns("inv_FulFilmentDate")
            Me.columninv_PaymentDate = MyBase.Columns("inv_PaymentDate")
            Me.columninv_curr_UniId = MyBase.Columns("inv_curr_UniId")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
            Me.columninv_invtype_UniId = MyBase.Columns("inv_invtype_UniId")
            Me.columninvtype_Name = MyBase.Columns("invtype_Name")
            Me.columnclient_UniId = MyBase.Columns("client_UniId")
            Me.columnclient_Name = MyBase.Columns("client_Name")
            Me.columninv_office_UniId = MyBase.Columns("inv_office_UniId")
            Me.columnclient_TechId = MyBase.Columns("client_TechId")
            Me.columnBelfoldi = MyBase.Columns("Belfoldi")
        End Sub
        
    End Class
    
    Partial Public Class isvReservationPassengerDataTable
        
        Friend Sub New()
            MyBase.New("isvReservationPassenger")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property respass_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respass_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property respass_pass_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_pass_TechId
            End Get
        End Property
        
        Friend ReadOnly Property respass_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property respass_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_Name
            End Get
        End Property
        
        Friend ReadOnly Property respass_DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_DateOfBirth
            End Get
        End Property
        
        Friend ReadOnly Property respass_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_Child
            End Get
        End Property
        
        Friend ReadOnly Property respass_MainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_Main
            End Get
        End Property
        
        Friend ReadOnly Property respass_seat_UniId_ThereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_seat_UniId_There
            End Get
        End Property
        
        Friend ReadOnly Property respass_seat_UniId_BackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_seat_UniId_Back
            End Get
        End Property
        
        Friend ReadOnly Property respass_busstation_UniIdThereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_busstation_UniIdThere
            End Get
        End Property
        
        Friend ReadOnly Property respass_busstation_UniIdBackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_busstation_UniIdBack
            End Get
        End Property
        
        Friend ReadOnly Property respass_mister_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_mister_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respass_accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_accom_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respass_insdet_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_insdet_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property office_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property office_center_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_center_TechId
            End Get
        End Property
        
        Friend ReadOnly Property office_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Name
            End Get
        End Property
        
        Friend ReadOnly Property office_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property office_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_City
            End Get
        End Property
        
        Friend ReadOnly Property office_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Address
            End Get
        End Property
        
        Friend ReadOnly Property office_TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Telephone
            End Get
        End Property
        
        Friend ReadOnly Property office_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Fax
            End Get
        End Property
        
        Friend ReadOnly Property office_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Email
            End Get
        End Property
        
        Friend ReadOnly Property office_ContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Contact
            End Get
        End Property
        
        Friend ReadOnly Property office_NUCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_NUCode
            End Get
        End Property
        
        Friend ReadOnly Property office_IATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_IATA
            End Get
        End Property
        
        Friend ReadOnly Property office_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Active
            End Get
        End Property
        
        Friend ReadOnly Property office_QUALARA_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_QUALARA_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_trag_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_trag_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_PCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_PCC
            End Get
        End Property
        
        Friend ReadOnly Property office_FilterFlightTicketsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_FilterFlightTickets
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultDiscountPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultDiscountPercent
            End Get
        End Property
        
        Friend ReadOnly Property office_DiscountModifiableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DiscountModifiable
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpHostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpHost
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpPort
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpLoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpLogin
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpPassword
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpSubject
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpTo
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultPrinterNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultPrinterName
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultPrinterTrayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultPrinterTray
            End Get
        End Property
        
        Friend ReadOnly Property office_BookkeepingCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_BookkeepingCode
            End Get
        End Property
        
        Friend ReadOnly Property office_CanInsuranceFromReservationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_CanInsuranceFromReservation
            End Get
        End Property
        
        Friend ReadOnly Property office_CanCancellationInsuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_CanCancellationInsurance
            End Get
        End Property
        
        Friend ReadOnly Property office_AtlasCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_AtlasCode
            End Get
        End Property
        
        Friend ReadOnly Property office_NorrivikCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_NorrivikCode
            End Get
        End Property
        
        Friend ReadOnly Property user_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_UniId
            End Get
        End Property
        
        Friend ReadOnly Property user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TechId
            End Get
        End Property
        
        Friend ReadOnly Property user_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property user_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property user_changeoffice_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_changeoffice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property user_ChangeDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_ChangeDateTo
            End Get
        End Property
        
        Friend ReadOnly Property user_ChangeDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_ChangeDateFrom
            End Get
        End Property
        
        Friend ReadOnly Property user_LoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Login
            End Get
        End Property
        
        Friend ReadOnly Property user_PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Password
            End Get
        End Property
        
        Friend ReadOnly Property user_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Name
            End Get
        End Property
        
        Friend ReadOnly Property user_NickColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Nick
            End Get
        End Property
        
        Friend ReadOnly Property user_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Active
            End Get
        End Property
        
        Friend ReadOnly Property user_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Code
            End Get
        End Property
        
        Friend ReadOnly Property user_ActivityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Activity
            End Get
        End Property
        
        Friend ReadOnly Property user_DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfBirth
            End Get
        End Property
        
        Friend ReadOnly Property user_BirthPlaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_BirthPlace
            End Get
        End Property
        
        Friend ReadOnly Property user_MotherNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_MotherName
            End Get
        End Property
        
        Friend ReadOnly Property user_MaidenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_MaidenName
            End Get
        End Property
        
        Friend ReadOnly Property user_IDCardNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_IDCardNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_TAJNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TAJNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_TaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TaxNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_PensionOrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_PensionOrg
            End Get
        End Property
        
        Friend ReadOnly Property user_PensionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_PensionNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_DateOfJoinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfJoin
            End Get
        End Property
        
        Friend ReadOnly Property user_DateOfLeaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfLeave
            End Get
        End Property
        
        Friend ReadOnly Property user_HolidaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Holidays
            End Get
        End Property
        
        Friend ReadOnly Property user_LocaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Locale
            End Get
        End Property
        
        Friend ReadOnly Property user_OrganizerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Organizer
            End Get
        End Property
        
        Friend ReadOnly Property user_DivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Division
            End Get
        End Property
        
        Friend ReadOnly Property user_RelnotesTimestampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_RelnotesTimestamp
            End Get
        End Property
        
        Friend ReadOnly Property user_AllOfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_AllOffice
            End Get
        End Property
        
        Friend ReadOnly Property user_WorkTimeOnlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_WorkTimeOnly
            End Get
        End Property
        
        Friend ReadOnly Property curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property curr_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property
        
        Friend ReadOnly Property curr_LongNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_LongName
            End Get
        End Property
        
        Friend ReadOnly Property curr_CentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Cent
            End Get
        End Property
        
        Friend ReadOnly Property prog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_UniId
            End Get
        End Property
        
        Friend ReadOnly Property prog_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property prog_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Name
            End Get
        End Property
        
        Friend ReadOnly Property prog_progtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_progtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property prog_catalog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_catalog_UniId
            End Get
        End Property
        
        Friend ReadOnly Property prog_B2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_B2B
            End Get
        End Property
        
        Friend ReadOnly Property prog_B2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_B2C
            End Get
        End Property
        
        Friend ReadOnly Property prog_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Code
            End Get
        End Property
        
        Friend ReadOnly Property prog_WebHomePageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_WebHomePage
            End Get
        End Property
        
        Friend ReadOnly Property prog_tsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_ts
            End Get
        End Property
        
        Friend ReadOnly Property prog_organizer_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_organizer_UniId
            End Get
        End Property
        
        Friend ReadOnly Property prog_ServiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Service
            End Get
        End Property
        
        Friend ReadOnly Property prog_TurnHandlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_TurnHandler
            End Get
        End Property
        
        Friend ReadOnly Property prog_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Active
            End Get
        End Property
        
        Friend ReadOnly Property prog_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Comment
            End Get
        End Property
        
        Friend ReadOnly Property prog_AllowMoreTurnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_AllowMoreTurn
            End Get
        End Property
        
        Friend ReadOnly Property prog_RoundtourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Roundtour
            End Get
        End Property
        
        Friend ReadOnly Property prog_IsB2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_IsB2B
            End Get
        End Property
        
        Friend ReadOnly Property prog_trag_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_trag_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechId_TourOperatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_TourOperator
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechId_SalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_Sales
            End Get
        End Property
        
        Friend ReadOnly Property res_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_resstat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_resstat_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_restype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_restype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_program_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_program_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_catalog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_catalog_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_transtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_transtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property
        
        Friend ReadOnly Property res_NumberSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_NumberSales
            End Get
        End Property
        
        Friend ReadOnly Property res_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property res_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property res_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateTo
            End Get
        End Property
        
    End Class
    
    Partial Public Class isvFlightsPerPartnerDataTable
        
        Friend Sub New()
            MyBase.New("isvFlightsPerPartner")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Public Event isvFlightsPerPartnerRowChanged As isvFlightsPerPartnerRowChangeEventHandler
        
        Public Event isvFlightsPerPartnerRowChanging As isvFlightsPerPartnerRowChangeEventHandler
        
        Public Event isvFlightsPerPartnerRowDeleted As isvFlightsPerPartnerRowChangeEventHandler
        
        Public Event isvFlightsPerPartnerRowDeleting As isvFlightsPerPartnerRowChangeEventHandler
        
        Friend ReadOnly Property ft_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property ft_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Type
            End Get
        End Property
        
        Friend ReadOnly Property ft_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_paymode_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_airlines_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_airlines_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_inv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_bookinguser_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_bookinguser_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_bookingoffice_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_bookingoffice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_class_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_class_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_qualara_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_qualara_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_cashrecdet_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_cashrecdet_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_destcountry_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_destcountry_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_MakeOutDate
            End Get
        End Property
        
        Friend ReadOnly Property ft_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Number
            End Get
        End Property
        
        Friend ReadOnly Property ft_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Price
            End Get
        End Property
        
        Friend ReadOnly Property ft_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Discount
            End Get
        End Property
        
        Friend ReadOnly Property ft_DiscountPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_DiscountPercent
            End Get
        End Property
        
        Friend ReadOnly Property ft_TAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TAX
            End Get
        End Property
        
        Friend ReadOnly Property ft_TAXExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TAXExtra
            End Get
        End Property
        
        Friend ReadOnly Property ft_PassangerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PassangerName
            End Get
        End Property
        
        Friend ReadOnly Property ft_PassangerTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PassangerType
            End Get
        End Property
        
        Friend ReadOnly Property ft_RouteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Route
            End Get
        End Property
        
        Friend ReadOnly Property ft_DistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Distance
            End Get
        End Property
        
        Friend ReadOnly Property ft_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Comment
            End Get
        End Property
        
        Friend ReadOnly Property ft_SegmentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Segments
            End Get
        End Property
        
        Friend ReadOnly Property ft_ImportFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ImportFile
            End Get
        End Property
        
        Friend ReadOnly Property ft_ImportDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ImportDate
            End Get
        End Property
        
        Friend ReadOnly Property ft_NotInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_NotInvoice
            End Get
        End Property
        
        Friend ReadOnly Property ft_ExchangeTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ExchangeType
            End Get
        End Property
        
        Friend ReadOnly Property ft_RegistrationFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_RegistrationFee
            End Get
        End Property
        
        Friend ReadOnly Property ft_DepartureDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_DepartureDate
            End Get
        End Property
        
        Friend ReadOnly Property ft_RecordLocatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_RecordLocator
            End Get
        End Property
        
        Friend ReadOnly Property ft_TransactionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TransactionNumber
            End Get
        End Property
        
        Friend ReadOnly Property ft_TourCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TourCode
            End Get
        End Property
        
        Friend ReadOnly Property ft_ElectronicTicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ElectronicTicket
            End Get
        End Property
        
        Friend ReadOnly Property ft_ConnectingNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ConnectingNumber
            End Get
        End Property
        
        Friend ReadOnly Property ft_Discount2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Discount2
            End Get
        End Property
        
        Friend ReadOnly Property ft_ManualPricingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ManualPricing
            End Get
        End Property
        
        Friend ReadOnly Property ft_GlobalFaresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_GlobalFares
            End Get
        End Property
        
        Friend ReadOnly Property ft_STPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_STP
            End Get
        End Property
        
        Friend ReadOnly Property ft_ExchangeNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_ExchangeNumber
            End Get
        End Property
        
        Friend ReadOnly Property ft_PriceExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PriceExtra
            End Get
        End Property
        
        Friend ReadOnly Property ft_HandlingFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_HandlingFee
            End Get
        End Property
        
        Friend ReadOnly Property ft_FreeTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_FreeText
            End Get
        End Property
        
        Friend ReadOnly Property ft_GroupNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_GroupName
            End Get
        End Property
        
        Friend ReadOnly Property ft_PriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PriceHUF
            End Get
        End Property
        
        Friend ReadOnly Property ft_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_client_TechId
            End Get
        End Property
        
        Friend ReadOnly Property airline_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_UniId
            End Get
        End Property
        
        Friend ReadOnly Property airline_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property airline_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_Name
            End Get
        End Property
        
        Friend ReadOnly Property airline_BSPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_BSPCode
            End Get
        End Property
        
        Friend ReadOnly Property airline_QUALARACodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_QUALARACode
            End Get
        End Property
        
        Friend ReadOnly Property airline_ImportantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_Important
            End Get
        End Property
        
        Friend ReadOnly Property inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_invtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_invtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_paymode_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_office_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_center_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_center_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_user_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_user_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_client_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_client_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property inv_inv_UniId_StornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Storno
            End Get
        End Property
        
        Friend ReadOnly Property inv_inv_UniId_CorrectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Correction
            End Get
        End Property
        
        Friend ReadOnly Property inv_inv_UniId_AdvanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Advance
            End Get
        End Property
        
        Friend ReadOnly Property inv_country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_country_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Number
            End Get
        End Property
        
        Friend ReadOnly Property inv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Name
            End Get
        End Property
        
        Friend ReadOnly Property inv_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property inv_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_City
            End Get
        End Property
        
        Friend ReadOnly Property inv_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Address
            End Get
        End Property
        
        Friend ReadOnly Property inv_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_MakeOutDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_FulFilmentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_FulFilmentDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_DeadlineDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_PaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PaymentDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_TripDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_TripDateFrom
            End Get
        End Property
        
        Friend ReadOnly Property inv_TripDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_TripDateTo
            End Get
        End Property
        
        Friend ReadOnly Property inv_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Price
            End Get
        End Property
        
        Friend ReadOnly Property inv_PriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PriceHUF
            End Get
        End Property
        
        Friend ReadOnly Property inv_CurrRateFulFillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CurrRateFulFill
            End Get
        End Property
        
        Friend ReadOnly Property inv_CurrRatePaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CurrRatePayment
            End Get
        End Property
        
        Friend ReadOnly Property inv_CommentHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CommentHeader
            End Get
        End Property
        
        Friend ReadOnly Property inv_CommentFooterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CommentFooter
            End Get
        End Property
        
        Friend ReadOnly Property inv_PrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Printed
            End Get
        End Property
        
        Friend ReadOnly Property inv_PrintCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PrintCount
            End Get
        End Property
        
        Friend ReadOnly Property inv_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Package
            End Get
        End Property
        
        Friend ReadOnly Property inv_StornoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_StornoDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Delivered
            End Get
        End Property
        
        Friend ReadOnly Property inv_DeliveredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_DeliveredDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_ContractPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ContractPrice
            End Get
        End Property
        
        Friend ReadOnly Property inv_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property inv_GeneratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Generated
            End Get
        End Property
        
        Friend ReadOnly Property inv_ReportFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ReportFile
            End Get
        End Property
        
        Friend ReadOnly Property inv_PremiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Premium
            End Get
        End Property
        
        Friend ReadOnly Property inv_lang_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_lang_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_client_UniId_AgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_client_UniId_Agent
            End Get
        End Property
        
        Friend ReadOnly Property inv_VATClosedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_VATClosed
            End Get
        End Property
        
        Friend ReadOnly Property inv_VATDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_VATDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_ReservationNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ReservationNumber
            End Get
        End Property
        
        Friend ReadOnly Property inv_PremiumInvoiceReceivedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PremiumInvoiceReceived
            End Get
        End Property
        
        Friend ReadOnly Property inv_ReportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Report
            End Get
        End Property
        
        Friend ReadOnly Property inv_tsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ts
            End Get
        End Property
        
        Friend ReadOnly Property inv_AdvanceSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_AdvanceSum
            End Get
        End Property
        
        Friend ReadOnly Property inv_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Discount
            End Get
        End Property
        
        Friend ReadOnly Property inv_ExportedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Exported
            End Get
        End Property
        
        Friend ReadOnly Property inv_bankacc_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_bankacc_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_PenaltyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Penalty
            End Get
        End Property
        
        Friend ReadOnly Property inv_CreditedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CreditedDate
            End Get
        End Property
        
        Friend ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property
        
        Friend ReadOnly Property curr_LongNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_LongName
            End Get
        End Property
        
        Friend ReadOnly Property client_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Name
            End Get
        End Property
        
        Friend ReadOnly Property ft_curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_curr_Name
            End Get
        End Property
        
        Friend ReadOnly Property TargyHoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTargyHo
            End Get
        End Property
        
        Friend ReadOnly Property HaviRepBevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaviRepBev
            End Get
        End Property
        
        Friend ReadOnly Property RepjegyArColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepjegyAr
            End Get
        End Property
        
    End Class
    
    Partial Public Class isvReservationDebitDataTable
        
        Private columnIroda As Global.System.Data.DataColumn
        
        Private columnValuta As Global.System.Data.DataColumn
        
        Private columnoffice_UniId As Global.System.Data.DataColumn
        
        Private columnoffice_TechId As Global.System.Data.DataColumn
        
        Private columnoffice_SysActive As Global.System.Data.DataColumn
        
        Private columnoffice_center_TechId As Global.System.Data.DataColumn
        
        Private columnoffice_Name As Global.System.Data.DataColumn
        
        Private columnoffice_PostCode As Global.System.Data.DataColumn
        
        Private columnoffice_City As Global.System.Data.DataColumn
        
        Private columnoffice_Address As Global.System.Data.DataColumn
        
        Private columnoffice_Telephone As Global.System.Data.DataColumn
        
        Private columnoffice_Fax As Global.System.Data.DataColumn
        
        Private columnoffice_Email As Global.System.Data.DataColumn
        
        Private columnoffice_Contact As Global.System.Data.DataColumn
        
        Private columnoffice_NUCode As Global.System.Data.DataColumn
        
        Private columnoffice_IATA As Global.System.Data.DataColumn
        
        Private columnoffice_Active As Global.System.Data.DataColumn
        
        Private columnoffice_QUALARA_UniId As Global.System.Data.DataColumn
        
        Private columnoffice_trag_UniId As Global.System.Data.DataColumn
        
        Private columnoffice_PCC As Global.System.Data.DataColumn
        
        Private columnoffice_FilterFlightTickets As Global.System.Data.DataColumn
        
        Private columnoffice_DefaultDiscountPercent As Global.System.Data.DataColumn
        
        Private columnoffice_DiscountModifiable As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpHost As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpPort As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpLogin As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpPassword As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpSubject As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpTo As Global.System.Data.DataColumn
        
        Private columnoffice_DefaultPrinterName As Global.System.Data.DataColumn
        
        Private columnoffice_DefaultPrinterTray As Global.System.Data.DataColumn
        
        Private columnoffice_BookkeepingCode As Global.System.Data.DataColumn
        
        Private columnoffice_CanInsuranceFromReservation As Global.System.Data.DataColumn
        
        Private columnoffice_CanCancellationInsurance As Global.System.Data.DataColumn
        
        Private columnoffice_AtlasCode As Global.System.Data.DataColumn
        
        Private columnoffice_NorrivikCode As Global.System.Data.DataColumn
        
        Private columnuser_UniId As Global.System.Data.DataColumn
        
        Private columnuser_TechId As Global.System.Data.DataColumn
        
        Private columnuser_SysActive As Global.System.Data.DataColumn
        
        Private columnuser_office_TechId As Global.System.Data.DataColumn
        
        Private columnuser_changeoffice_TechId As Global.System.Data.DataColumn
        
        Private columnuser_ChangeDateTo As Global.System.Data.DataColumn
        
        Private columnuser_ChangeDateFrom As Global.System.Data.DataColumn
        
        Private columnuser_Login As Global.System.Data.DataColumn
        
        Private columnuser_Password As Global.System.Data.DataColumn
        
        Private columnuser_Name As Global.System.Data.DataColumn
        
        Private columnuser_Nick As Global.System.Data.DataColumn
        
        Private columnuser_Active As Global.System.Data.DataColumn
        
        Private columnuser_Code As Global.System.Data.DataColumn
        
        Private columnuser_Activity As Global.System.Data.DataColumn
        
        Private columnuser_DateOfBirth As Global.System.Data.DataColumn
        
        Private columnuser_BirthPlace As Global.System.Data.DataColumn
        
        Private columnuser_MotherName As Global.System.Data.DataColumn
        
        Private columnuser_MaidenName As Global.System.Data.DataColumn
        
        Private columnuser_IDCardNumber As Global.System.Data.DataColumn
        
        Private columnuser_TAJNumber As Global.System.Data.DataColumn
        
        Private columnuser_TaxNumber As Global.System.Data.DataColumn
        
        Private columnuser_PensionOrg As Global.System.Data.DataColumn
        
        Private columnuser_PensionNumber As Global.System.Data.DataColumn
        
        Private columnuser_DateOfJoin As Global.System.Data.DataColumn
        
        Private columnuser_DateOfLeave As Global.System.Data.DataColumn
        
        Private columnuser_Holidays As Global.System.Data.DataColumn
        
        Private columnuser_Locale As Global.System.Data.DataColumn
        
        Private columnuser_Organizer As Global.System.Data.DataColumn
        
        Private columnuser_Division As Global.System.Data.DataColumn
        
        Private columnuser_RelnotesTimestamp As Global.System.Data.DataColumn
        
        Private columnuser_AllOffice As Global.System.Data.DataColumn
        
        Private columnuser_WorkTimeOnly As Global.System.Data.DataColumn
        
        Private columncurr_UniId As Global.System.Data.DataColumn
        
        Private columncurr_SysActive As Global.System.Data.DataColumn
        
        Private columncurr_Name As Global.System.Data.DataColumn
        
        Private columncurr_LongName As Global.System.Data.DataColumn
        
        Private columncurr_Cent As Global.System.Data.DataColumn
        
        Private columnprog_UniId As Global.System.Data.DataColumn
        
        Private columnprog_SysActive As Global.System.Data.DataColumn
        
        Private columnprog_Name As Global.System.Data.DataColumn
        
        Private columnprog_progtype_UniId As Global.System.Data.DataColumn
        
        Private columnprog_catalog_UniId As Global.System.Data.DataColumn
        
        Private columnprog_B2B As Global.System.Data.DataColumn
        
        Private columnprog_B2C As Global.System.Data.DataColumn
        
        Private columnprog_Code As Global.System.Data.DataColumn
        
        Private columnprog_WebHomePage As Global.System.Data.DataColumn
        
        Private columnprog_ts As Global.System.Data.DataColumn
        
        Private columnprog_organizer_UniId As Global.System.Data.DataColumn
        
        Private columnprog_Service As Global.System.Data.DataColumn
        
        Private columnprog_TurnHandler As Global.System.Data.DataColumn
        
        Private columnprog_Active As Global.System.Data.DataColumn
        
        Private columnprog_Comment As Global.System.Data.DataColumn
        
        Private columnprog_AllowMoreTurn As Global.System.Data.DataColumn
        
        Private columnprog_Roundtour As Global.System.Data.DataColumn
        
        Private columnres_UniId As Global.System.Data.DataColumn
        
        Private columnres_TechId As Global.System.Data.DataColumn
        
        Private columnres_SysActive As Global.System.Data.DataColumn
        
        Private columnres_client_TechId_TourOperator As Global.System.Data.DataColumn
        
        Private columnres_client_TechId_Sales As Global.System.Data.DataColumn
        
        Private columnres_user_TechId As Global.System.Data.DataColumn
        
        Private columnres_office_TechId As Global.System.Data.DataColumn
        
        Private columnres_curr_UniId As Global.System.Data.DataColumn
        
        Private columnres_client_TechId As Global.System.Data.DataColumn
        
        Private columnres_resstat_UniId As Global.System.Data.DataColumn
        
        Private columnres_restype_UniId As Global.System.Data.DataColumn
        
        Private columnres_program_UniId As Global.System.Data.DataColumn
        
        Private columnres_catalog_UniId As Global.System.Data.DataColumn
        
        Private columnres_transtype_UniId As Global.System.Data.DataColumn
        
        Private columnres_Number As Global.System.Data.DataColumn
        
        Private columnres_NumberSales As Global.System.Data.DataColumn
        
        Private columnres_PositionNumber As Global.System.Data.DataColumn
        
        Private columnres_DateFrom As Global.System.Data.DataColumn
        
        Private columnres_DateTo As Global.System.Data.DataColumn
        
        Private columnres_BookingDate As Global.System.Data.DataColumn
        
        Private columnres_ConditionalDate As Global.System.Data.DataColumn
        
        Private columnres_DeadlineDate As Global.System.Data.DataColumn
        
        Private columnres_Adult As Global.System.Data.DataColumn
        
        Private columnres_Child As Global.System.Data.DataColumn
        
        Private columnres_Infant As Global.System.Data.DataColumn
        
        Private columnres_Comment As Global.System.Data.DataColumn
        
        Private columnres_Price As Global.System.Data.DataColumn
        
        Private columnres_Margin As Global.System.Data.DataColumn
        
        Private columnres_Brokerage As Global.System.Data.DataColumn
        
        Private columnres_Discount As Global.System.Data.DataColumn
        
        Private columnres_ContractPrinted As Global.System.Data.DataColumn
        
        Private columnres_VoucherPrinted As Global.System.Data.DataColumn
        
        Private columnres_OrderFormPrinted As Global.System.Data.DataColumn
        
        Private columnres_TravCondPrinted As Global.System.Data.DataColumn
        
        Private columnres_TravelTicketPrinted As Global.System.Data.DataColumn
        
        Private columnres_ClientName As Global.System.Data.DataColumn
        
        Private columnres_ClientPostCode As Global.System.Data.DataColumn
        
        Private columnres_ClientCity As Global.System.Data.DataColumn
        
        Private columnres_ClientAddress As Global.System.Data.DataColumn
        
        Private columnres_ClientCountry_UniId As Global.System.Data.DataColumn
        
        Private columnres_ClientPhone As Global.System.Data.DataColumn
        
        Private columnres_ClientMobile As Global.System.Data.DataColumn
        
        Private columnres_ClientFax As Global.System.Data.DataColumn
        
        Private columnres_ClientMail As Global.System.Data.DataColumn
        
        Private columnres_Program As Global.System.Data.DataColumn
        
        Private columnres_ConfirmationPrinted As Global.System.Data.DataColumn
        
        Private columnres_SubNumber As Global.System.Data.DataColumn
        
        Private columnres_admin_TechId As Global.System.Data.DataColumn
        
        Private columnres_orgstatus_UniId As Global.System.Data.DataColumn
        
        Private columnres_Several As Global.System.Data.DataColumn
        
        Private columnres_Accomodation As Global.System.Data.DataColumn
        
        Private columnres_ResellerAgent As Global.System.Data.DataColumn
        
        Private columnres_ResellerConsignee As Global.System.Data.DataColumn
        
        Private columnres_media_UniId As Global.System.Data.DataColumn
        
        Private columnres_StornoInsurance As Global.System.Data.DataColumn
        
        Private columnres_OnlyTransport As Global.System.Data.DataColumn
        
        Private columnres_StornoDate As Global.System.Data.DataColumn
        
        Private columnclient_UniId As Global.System.Data.DataColumn
        
        Private columnclient_TechId As Global.System.Data.DataColumn
        
        Private columnclient_SysActive As Global.System.Data.DataColumn
        
        Private columnclient_office_TechId As Global.System.Data.DataColumn
        
        Private columnclient_user_TechId As Global.System.Data.DataColumn
        
        Private columnclient_clienttype_UniId As Global.System.Data.DataColumn
        
        Private columnclient_country_UniId As Global.System.Data.DataColumn
        
        Private columnclient_trag_UniId As Global.System.Data.DataColumn
        
        Private columnclient_Name As Global.System.Data.DataColumn
        
        Private columnclient_CompressedName As Global.System.Data.DataColumn
        
        Private columnclient_Code As Global.System.Data.DataColumn
        
        Private columnclient_Date As Global.System.Data.DataColumn
        
        Private columnclient_KeepBookingClientCode As Global.System.Data.DataColumn
        
        Private columnclient_Active As Global.System.Data.DataColumn
        
        Private columnclient_TAXNumber As Global.System.Data.DataColumn
        
        Private columnclient_BankName As Global.System.Data.DataColumn
        
        Private columnclient_Client As Global.System.Data.DataColumn
        
        Private columnclient_Supplier As Global.System.Data.DataColumn
        
        Private columnclient_ClientBookingCode As Global.System.Data.DataColumn
        
        Private columnclient_SupplierBookingCode As Global.System.Data.DataColumn
        
        Private columnclient_Organizer As Global.System.Data.DataColumn
        
        Private columnclient_Reseller As Global.System.Data.DataColumn
        
        Private columnclient_OrganizerAgent As Global.System.Data.DataColumn
        
        Private columnclient_OrganizerConsignee As Global.System.Data.DataColumn
        
        Private columnclient_OrganizerMixed As Global.System.Data.DataColumn
        
        Private columnclient_ResellerAgent As Global.System.Data.DataColumn
        
        Private columnclient_ResellerConsignee As Global.System.Data.DataColumn
        
        Private columnclient_ResellerMixed As Global.System.Data.DataColumn
        
        Private columnclient_Representation As Global.System.Data.DataColumn
        
        Private columnclient_client_TechId As Global.System.Data.DataColumn
        
        Private columnclient_Comment As Global.System.Data.DataColumn
        
        Private columnclient_B2C As Global.System.Data.DataColumn
        
        Private columnclient_B2B As Global.System.Data.DataColumn
        
        Private columnclient_ContactName As Global.System.Data.DataColumn
        
        Private columnclient_ContactPhone As Global.System.Data.DataColumn
        
        Private columnclient_Delivered As Global.System.Data.DataColumn
        
        Private columnclient_airline_BSPCode As Global.System.Data.DataColumn
        
        Private columnclient_PCC As Global.System.Data.DataColumn
        
        Private columncashrec_res_TechId As Global.System.Data.DataColumn
        
        Private columnPricePayed As Global.System.Data.DataColumn
        
        Private columnmedia_UniId As Global.System.Data.DataColumn
        
        Private columnmedia_SysActive As Global.System.Data.DataColumn
        
        Private columnmedia_Name As Global.System.Data.DataColumn
        
        Private columnFizetve As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("isvReservationDebit")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property IrodaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIroda
            End Get
        End Property
        
        Friend ReadOnly Property ValutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValuta
            End Get
        End Property
        
        Friend ReadOnly Property office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property office_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property office_center_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_center_TechId
            End Get
        End Property
        
        Friend ReadOnly Property office_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Name
            End Get
        End Property
        
        Friend ReadOnly Property office_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property office_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_City
            End Get
        End Property
        
        Friend ReadOnly Property office_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Address
            End Get
        End Property
        
        Friend ReadOnly Property office_TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Telephone
            End Get
        End Property
        
        Friend ReadOnly Property office_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Fax
            End Get
        End Property
        
        Friend ReadOnly Property office_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Email
            End Get
        End Property
        
        Friend ReadOnly Property office_ContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Contact
            End Get
        End Property
        
        Friend ReadOnly Property office_NUCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_NUCode
            End Get
        End Property
        
        Friend ReadOnly Property office_IATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_IATA
            End Get
        End Property
        
        Friend ReadOnly Property office_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Active
            End Get
        End Property
        
        Friend ReadOnly Property office_QUALARA_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_QUALARA_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_trag_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_trag_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_PCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_PCC
            End Get
        End Property
        
        Friend ReadOnly Property office_FilterFlightTicketsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_FilterFlightTickets
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultDiscountPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultDiscountPercent
            End Get
        End Property
        
        Friend ReadOnly Property office_DiscountModifiableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DiscountModifiable
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpHostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpHost
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpPort
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpLoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpLogin
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpPassword
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpSubject
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpTo
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultPrinterNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultPrinterName
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultPrinterTrayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultPrinterTray
            End Get
        End Property
        
        Friend ReadOnly Property office_BookkeepingCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_BookkeepingCode
            End Get
        End Property
        
        Friend ReadOnly Property office_CanInsuranceFromReservationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_CanInsuranceFromReservation
            End Get
        End Property
        
        Friend ReadOnly Property office_CanCancellationInsuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_CanCancellationInsurance
            End Get
        End Property
        
        Friend ReadOnly Property office_AtlasCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_AtlasCode
            End Get
        End Property
        
        Friend ReadOnly Property office_NorrivikCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_NorrivikCode
            End Get
        End Property
        
        Friend ReadOnly Property user_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_UniId
            End Get
        End Property
        
        Friend ReadOnly Property user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TechId
            End Get
        End Property
        
        Friend ReadOnly Property user_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property user_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property user_changeoffice_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_changeoffice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property user_ChangeDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_ChangeDateTo
            End Get
        End Property
        
        Friend ReadOnly Property user_ChangeDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_ChangeDateFrom
            End Get
        End Property
        
        Friend ReadOnly Property user_LoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Login
            End Get
        End Property
        
        Friend ReadOnly Property user_PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Password
            End Get
        End Property
        
        Friend ReadOnly Property user_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Name
            End Get
        End Property
        
        Friend ReadOnly Property user_NickColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Nick
            End Get
        End Property
        
        Friend ReadOnly Property user_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Active
            End Get
        End Property
        
        Friend ReadOnly Property user_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Code
            End Get
        End Property
        
        Friend ReadOnly Property user_ActivityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Activity
            End Get
        End Property
        
        Friend ReadOnly Property user_DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfBirth
            End Get
        End Property
        
        Friend ReadOnly Property user_BirthPlaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_BirthPlace
            End Get
        End Property
        
        Friend ReadOnly Property user_MotherNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_MotherName
            End Get
        End Property
        
        Friend ReadOnly Property user_MaidenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_MaidenName
            End Get
        End Property
        
        Friend ReadOnly Property user_IDCardNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_IDCardNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_TAJNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TAJNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_TaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TaxNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_PensionOrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_PensionOrg
            End Get
        End Property
        
        Friend ReadOnly Property user_PensionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_PensionNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_DateOfJoinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfJoin
            End Get
        End Property
        
        Friend ReadOnly Property user_DateOfLeaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfLeave
            End Get
        End Property
        
        Friend ReadOnly Property user_HolidaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Holidays
            End Get
        End Property
        
        Friend ReadOnly Property user_LocaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Locale
            End Get
        End Property
        
        Friend ReadOnly Property user_OrganizerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Organizer
            End Get
        End Property
        
        Friend ReadOnly Property user_DivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Division
            End Get
        End Property
        
        Friend ReadOnly Property user_RelnotesTimestampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_RelnotesTimestamp
            End Get
        End Property
        
        Friend ReadOnly Property user_AllOfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_AllOffice
            End Get
        End Property
        
        Friend ReadOnly Property user_WorkTimeOnlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_WorkTimeOnly
            End Get
        End Property
        
        Friend ReadOnly Property curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property curr_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property
        
        Friend ReadOnly Property curr_LongNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_LongName
            End Get
        End Property
        
        Friend ReadOnly Property curr_CentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Cent
            End Get
        End Property
        
        Friend ReadOnly Property prog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_UniId
            End Get
        End Property
        
        Friend ReadOnly Property prog_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property prog_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Name
            End Get
        End Property
        
        Friend ReadOnly Property prog_progtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_progtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property prog_catalog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_catalog_UniId
            End Get
        End Property
        
        Friend ReadOnly Property prog_B2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_B2B
            End Get
        End Property
        
        Friend ReadOnly Property prog_B2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_B2C
            End Get
        End Property
        
        Friend ReadOnly Property prog_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Code
            End Get
        End Property
        
        Friend ReadOnly Property prog_WebHomePageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_WebHomePage
            End Get
        End Property
        
        Friend ReadOnly Property prog_tsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_ts
            End Get
        End Property
        
        Friend ReadOnly Property prog_organizer_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_organizer_UniId
            End Get
        End Property
        
        Friend ReadOnly Property prog_ServiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Service
            End Get
        End Property
        
        Friend ReadOnly Property prog_TurnHandlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_TurnHandler
            End Get
        End Property
        
        Friend ReadOnly Property prog_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Active
            End Get
        End Property
        
        Friend ReadOnly Property prog_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Comment
            End Get
        End Property
        
        Friend ReadOnly Property prog_AllowMoreTurnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_AllowMoreTurn
            End Get
        End Property
        
        Friend ReadOnly Property prog_RoundtourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Roundtour
            End Get
        End Property
        
        Friend ReadOnly Property res_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechId_TourOperatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_TourOperator
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechId_SalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_Sales
            End Get
        End Property
        
        Friend ReadOnly Property res_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_resstat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_resstat_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_restype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_restype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_program_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_program_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_catalog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_catalog_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_transtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_transtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property
        
        Friend ReadOnly Property res_NumberSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_NumberSales
            End Get
        End Property
        
        Friend ReadOnly Property res_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property res_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property res_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property res_BookingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_BookingDate
            End Get
        End Property
        
        Friend ReadOnly Property res_ConditionalDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ConditionalDate
            End Get
        End Property
        
        Friend ReadOnly Property res_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DeadlineDate
            End Get
        End Property
        
        Friend ReadOnly Property res_AdultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Adult
            End Get
        End Property
        
        Friend ReadOnly Property res_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Child
            End Get
        End Property
        
        Friend ReadOnly Property res_InfantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Infant
            End Get
        End Property
        
        Friend ReadOnly Property res_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Comment
            End Get
        End Property
        
        Friend ReadOnly Property res_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Price
            End Get
        End Property
        
        Friend ReadOnly Property res_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Margin
            End Get
        End Property
        
        Friend ReadOnly Property res_BrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Brokerage
            End Get
        End Property
        
        Friend ReadOnly Property res_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Discount
            End Get
        End Property
        
        Friend ReadOnly Property res_ContractPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ContractPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_VoucherPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_VoucherPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_OrderFormPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_OrderFormPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_TravCondPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TravCondPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_TravelTicketPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TravelTicketPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientName
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientPostCode
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientCity
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientAddress
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientCountry_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientCountry_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientPhone
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientMobile
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientFax
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientMail
            End Get
        End Property
        
        Friend ReadOnly Property res_ProgramColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Program
            End Get
        End Property
        
        Friend ReadOnly Property res_ConfirmationPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ConfirmationPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_SubNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_SubNumber
            End Get
        End Property
        
        Friend ReadOnly Property res_admin_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_admin_TechId
            End Get
        End Property
        
    End Class
    
    Partial Public Class isvFapadTicketDataTable
        
        Private columnfp_UniId As Global.System.Data.DataColumn
        
        Private columnfp_SysActive As Global.System.Data.DataColumn
        
        Private columnfp_paymode_UniId As Global.System.Data.DataColumn
        
        Private columnfp_TrId As Global.System.Data.DataColumn
        
        Private columnfp_Auth As Global.System.Data.DataColumn
        
        Private columnfp_Approve As Global.System.Data.DataColumn
        
        Private columnfp_airline_UniId As Global.System.Data.DataColumn
        
        Private columnfp_BookDate As Global.System.Data.DataColumn
        
        Private columnfp_curr_UniId As Global.System.Data.DataColumn
        
        Private columnfp_GTotal As Global.System.Data.DataColumn
        
        Private columnfp_TAX As Global.System.Data.DataColumn
        
        Private columnfp_ServiceFee As Global.System.Data.DataColumn
        
        Private columnfp_ForeignGTotal As Global.System.Data.DataColumn
        
        Private columnfp_curr_UniId_Foreign As Global.System.Data.DataColumn
        
        Private columnfp_Route As Global.System.Data.DataColumn
        
        Private columnfp_Comment As Global.System.Data.DataColumn
        
        Private columnfp_Segments As Global.System.Data.DataColumn
        
        Private columnfp_ImportDate As Global.System.Data.DataColumn
        
        Private columnfp_NotInvoice As Global.System.Data.DataColumn
        
        Private columnfp_RecordLocator As Global.System.Data.DataColumn
        
        Private columnfp_Reference As Global.System.Data.DataColumn
        
        Private columnfp_LCC As Global.System.Data.DataColumn
        
        Private columnfp_Way As Global.System.Data.DataColumn
        
        Private columnfp_LTkDay As Global.System.Data.DataColumn
        
        Private columnfp_office_TechId As Global.System.Data.DataColumn
        
        Private columnfp_ElectronicTicket As Global.System.Data.DataColumn
        
        Private columnfp_BookerName As Global.System.Data.DataColumn
        
        Private columnfp_BookerZip As Global.System.Data.DataColumn
        
        Private columnfp_BookerCity As Global.System.Data.DataColumn
        
        Private columnfp_BookerAddress As Global.System.Data.DataColumn
        
        Private columnfp_BookerPhone As Global.System.Data.DataColumn
        
        Private columnfp_BookerCell As Global.System.Data.DataColumn
        
        Private columnfp_BookerFax As Global.System.Data.DataColumn
        
        Private columnfp_BookerEmail As Global.System.Data.DataColumn
        
        Private columnfp_InvoiceName As Global.System.Data.DataColumn
        
        Private columnfp_InvoiceZip As Global.System.Data.DataColumn
        
        Private columnfp_InvoiceCity As Global.System.Data.DataColumn
        
        Private columnfp_InvoiceAddress As Global.System.Data.DataColumn
        
        Private columnfp_InvoicePhone As Global.System.Data.DataColumn
        
        Private columnfp_InvoiceCell As Global.System.Data.DataColumn
        
        Private columnfp_InvoiceFax As Global.System.Data.DataColumn
        
        Private columnfp_InvoiceBill As Global.System.Data.DataColumn
        
        Private columnairline_UniId As Global.System.Data.DataColumn
        
        Private columnairline_SysActive As Global.System.Data.DataColumn
        
        Private columnairline_Name As Global.System.Data.DataColumn
        
        Private columnairline_BSPCode As Global.System.Data.DataColumn
        
        Private columnairline_QUALARACode As Global.System.Data.DataColumn
        
        Private columnairline_Important As Global.System.Data.DataColumn
        
        Private columncurr_UniId As Global.System.Data.DataColumn
        
        Private columncurr_SysActive As Global.System.Data.DataColumn
        
        Private columncurr_Name As Global.System.Data.DataColumn
        
        Private columncurr_LongName As Global.System.Data.DataColumn
        
        Private columncurr_Cent As Global.System.Data.DataColumn
        
        Private columninv_UniId As Global.System.Data.DataColumn
        
        Private columninv_Number As Global.System.Data.DataColumn
        
        Private columninv_MakeOutDate As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("isvFapadTicket")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Public Event isvFapadTicketRowChanged As isvFapadTicketRowChangeEventHandler
        
        Public Event isvFapadTicketRowChanging As isvFapadTicketRowChangeEventHandler
        
        Public Event isvFapadTicketRowDeleted As isvFapadTicketRowChangeEventHandler
        
        Public Event isvFapadTicketRowDeleting As isvFapadTicketRowChangeEventHandler
        
        Friend ReadOnly Property fp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_UniId
            End Get
        End Property
        
        Friend ReadOnly Property fp_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property fp_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_paymode_UniId
            End Get
        End Property
        
        Friend ReadOnly Property fp_TrIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_TrId
            End Get
        End Property
        
        Friend ReadOnly Property fp_AuthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_Auth
            End Get
        End Property
        
        Friend ReadOnly Property fp_ApproveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_Approve
            End Get
        End Property
        
        Friend ReadOnly Property fp_airline_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_airline_UniId
            End Get
        End Property
        
        Friend ReadOnly Property fp_BookDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_BookDate
            End Get
        End Property
        
        Friend ReadOnly Property fp_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property fp_GTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_GTotal
            End Get
        End Property
        
        Friend ReadOnly Property fp_TAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_TAX
            End Get
        End Property
        
        Friend ReadOnly Property fp_ServiceFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_ServiceFee
            End Get
        End Property
        
        Friend ReadOnly Property fp_ForeignGTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_ForeignGTotal
            End Get
        End Property
        
        Friend ReadOnly Property fp_curr_UniId_ForeignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_curr_UniId_Foreign
            End Get
        End Property
        
        Friend ReadOnly Property fp_RouteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_Route
            End Get
        End Property
        
        Friend ReadOnly Property fp_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_Comment
            End Get
        End Property
        
        Friend ReadOnly Property fp_SegmentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_Segments
            End Get
        End Property
        
        Friend ReadOnly Property fp_ImportDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_ImportDate
            End Get
        End Property
        
        Friend ReadOnly Property fp_NotInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_NotInvoice
            End Get
        End Property
        
        Friend ReadOnly Property fp_RecordLocatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_RecordLocator
            End Get
        End Property
        
        Friend ReadOnly Property fp_ReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_Reference
            End Get
        End Property
        
        Friend ReadOnly Property fp_LCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_LCC
            End Get
        End Property
        
        Friend ReadOnly Property fp_WayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_Way
            End Get
        End Property
        
        Friend ReadOnly Property fp_LTkDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_LTkDay
            End Get
        End Property
        
        Friend ReadOnly Property fp_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property fp_ElectronicTicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_ElectronicTicket
            End Get
        End Property
        
        Friend ReadOnly Property fp_BookerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_BookerName
            End Get
        End Property
        
        Friend ReadOnly Property fp_BookerZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_BookerZip
            End Get
        End Property
        
        Friend ReadOnly Property fp_BookerCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_BookerCity
            End Get
        End Property
        
        Friend ReadOnly Property fp_BookerAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_BookerAddress
            End Get
        End Property
        
        Friend ReadOnly Property fp_BookerPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_BookerPhone
            End Get
        End Property
        
        Friend ReadOnly Property fp_BookerCellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_BookerCell
            End Get
        End Property
        
        Friend ReadOnly Property fp_BookerFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_BookerFax
            End Get
        End Property
        
        Friend ReadOnly Property fp_BookerEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_BookerEmail
            End Get
        End Property
        
        Friend ReadOnly Property fp_InvoiceNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_InvoiceName
            End Get
        End Property
        
        Friend ReadOnly Property fp_InvoiceZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_InvoiceZip
            End Get
        End Property
        
        Friend ReadOnly Property fp_InvoiceCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_InvoiceCity
            End Get
        End Property
        
        Friend ReadOnly Property fp_InvoiceAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_InvoiceAddress
            End Get
        End Property
        
        Friend ReadOnly Property fp_InvoicePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_InvoicePhone
            End Get
        End Property
        
        Friend ReadOnly Property fp_InvoiceCellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_InvoiceCell
            End Get
        End Property
        
        Friend ReadOnly Property fp_InvoiceFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_InvoiceFax
            End Get
        End Property
        
        Friend ReadOnly Property fp_InvoiceBillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_InvoiceBill
            End Get
        End Property
        
        Friend ReadOnly Property airline_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_UniId
            End Get
        End Property
        
        Friend ReadOnly Property airline_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property airline_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_Name
            End Get
        End Property
        
        Friend ReadOnly Property airline_BSPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_BSPCode
            End Get
        End Property
        
        Friend ReadOnly Property airline_QUALARACodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_QUALARACode
            End Get
        End Property
        
        Friend ReadOnly Property airline_ImportantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_Important
            End Get
        End Property
        
        Friend ReadOnly Property curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property curr_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property
        
        Friend ReadOnly Property curr_LongNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_LongName
            End Get
        End Property
        
        Friend ReadOnly Property curr_CentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Cent
            End Get
        End Property
        
        Friend ReadOnly Property inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Number
            End Get
        End Property
        
        Friend ReadOnly Property inv_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_MakeOutDate
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnfp_UniId = MyBase.Columns("fp_UniId")
            Me.columnfp_SysActive = MyBase.Columns("fp_SysActive")
            Me.columnfp_paymode_UniId = MyBase.Columns("fp_paymode_UniId")
            Me.columnfp_TrId = MyBase.Columns("fp_TrId")
            Me.columnfp_Auth = MyBase.Columns("fp_Auth")
            Me.columnfp_Approve = MyBase.Columns("fp_Approve")
            Me.columnfp_airline_UniId = MyBase.Columns("fp_airline_UniId")
            Me.columnfp_BookDate = MyBase.Columns("fp_BookDate")
            Me.columnfp_curr_UniId = MyBase.Columns("fp_curr_UniId")
            Me.columnfp_GTotal = MyBase.Columns("fp_GTotal")
            Me.columnfp_TAX = MyBase.Columns("fp_TAX")
            Me.columnfp_ServiceFee = MyBase.Columns("fp_ServiceFee")
            Me.columnfp_ForeignGTotal = MyBase.Columns("fp_ForeignGTotal")
            Me.columnfp_curr_UniId_Foreign = MyBase.Columns("fp_curr_UniId_Foreign")
            Me.columnfp_Route = MyBase.Columns("fp_Route")
            Me.columnfp_Comment = MyBase.Columns("fp_Comment")
            Me.columnfp_Segments = MyBase.Columns("fp_Segments")
            Me.columnfp_ImportDate = MyBase.Columns("fp_ImportDate")
            Me.columnfp_NotInvoice = MyBase.Columns("fp_NotInvoice")
            Me.columnfp_RecordLocator = MyBase.Columns("fp_RecordLocator")
            Me.columnfp_Reference = MyBase.Columns("fp_Reference")
            Me.columnfp_LCC = MyBase.Columns("fp_LCC")
            Me.columnfp_Way = MyBase.Columns("fp_Way")
            Me.columnfp_LTkDay = MyBase.Columns("fp_LTkDay")
            Me.columnfp_office_TechId = MyBase.Columns("fp_office_TechId")
            Me.columnfp_ElectronicTicket = MyBase.Columns("fp_ElectronicTicket")
            Me.columnfp_BookerName = MyBase.Columns("fp_BookerName")
            Me.columnfp_BookerZip = MyBase.Columns("fp_BookerZip")
            Me.columnfp_BookerCity = MyBase.Columns("fp_BookerCity")
            Me.columnfp_BookerAddress = MyBase.Columns("fp_BookerAddress")
            Me.columnfp_BookerPhone = MyBase.Columns("fp_BookerPhone")
            Me.columnfp_BookerCell = MyBase.Columns("fp_BookerCell")
            Me.columnfp_BookerFax = MyBase.Columns("fp_BookerFax")
            Me.columnfp_BookerEmail = MyBase.Columns("fp_BookerEmail")
            Me.columnfp_InvoiceName = MyBase.Columns("fp_InvoiceName")
            Me.columnfp_InvoiceZip = MyBase.Columns("fp_InvoiceZip")
            Me.columnfp_InvoiceCity = MyBase.Columns("fp_InvoiceCity")
            Me.columnfp_InvoiceAddress = MyBase.Columns("fp_InvoiceAddress")
            Me.columnfp_InvoicePhone = MyBase.Columns("fp_InvoicePhone")
            Me.columnfp_InvoiceCell = MyBase.Columns("fp_InvoiceCell")
            Me.columnfp_InvoiceFax = MyBase.Columns("fp_InvoiceFax")
            Me.columnfp_InvoiceBill = MyBase.Columns("fp_InvoiceBill")
            Me.columnairline_UniId = MyBase.Columns("airline_UniId")
            Me.columnairline_SysActive = MyBase.Columns("airline_SysActive")
            Me.columnairline_Name = MyBase.Columns("airline_Name")
            Me.columnairline_BSPCode = MyBase.Columns("airline_BSPCode")
            Me.columnairline_QUALARACode = MyBase.Columns("airline_QUALARACode")
            Me.columnairline_Important = MyBase.Columns("airline_Important")
            Me.columncurr_UniId = MyBase.Columns("curr_UniId")
            Me.columncurr_SysActive = MyBase.Columns("curr_SysActive")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
            Me.columncurr_LongName = MyBase.Columns("curr_LongName")
            Me.columncurr_Cent = MyBase.Columns("curr_Cent")
            Me.columninv_UniId = MyBase.Columns("inv_UniId")
            Me.columninv_Number = MyBase.Columns("inv_Number")
            Me.columninv_MakeOutDate = MyBase.Columns("inv_MakeOutDate")
        End Sub
        
    End Class
    
    Partial Public Class isvFapadTicketRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvFapadTicketRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvFapadTicketRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvPassengerListDataTable
        
        Private columnprog_UniId As Global.System.Data.DataColumn
        
        Private columnprog_Name As Global.System.Data.DataColumn
        
        Private columnrespass_UniId As Global.System.Data.DataColumn
        
        Private columnrespass_Name As Global.System.Data.DataColumn
        
        Private columnrespass_DateOfBirth As Global.System.Data.DataColumn
        
        Private columnrespass_Main As Global.System.Data.DataColumn
        
        Private columnresturn_UniId As Global.System.Data.DataColumn
        
        Private columnresturn_SysActive As Global.System.Data.DataColumn
        
        Private columnresturn_res_TechId As Global.System.Data.DataColumn
        
        Private columnresturn_Name As Global.System.Data.DataColumn
        
        Private columnresturn_DateFrom As Global.System.Data.DataColumn
        
        Private columnresturn_DateTo As Global.System.Data.DataColumn
        
        Private columnresturn_HeadCount As Global.System.Data.DataColumn
        
        Private columnrespassturn_UniId As Global.System.Data.DataColumn
        
        Private columnrespassturn_SysActive As Global.System.Data.DataColumn
        
        Private columnrespassturn_res_TechId As Global.System.Data.DataColumn
        
        Private columnrespassturn_respass_UniId As Global.System.Data.DataColumn
        
        Private columnrespassturn_resturn_UniId As Global.System.Data.DataColumn
        
        Private columnrespassturn_accom_UniId As Global.System.Data.DataColumn
        
        Private columnrespassturn_roomtype_UniId As Global.System.Data.DataColumn
        
        Private columnrespassturn_supply_UniId As Global.System.Data.DataColumn
        
        Private columnrespassturn_transtype_UniId As Global.System.Data.DataColumn
        
        Private columnroomtype_Name As Global.System.Data.DataColumn
        
        Private columnsupply_UniId As Global.System.Data.DataColumn
        
        Private columnsupply_SysActive As Global.System.Data.DataColumn
        
        Private columnsupply_NameHun As Global.System.Data.DataColumn
        
        Private columnsupply_NameEng As Global.System.Data.DataColumn
        
        Private columnsupply_NameGer As Global.System.Data.DataColumn
        
        Private columnsupply_Code As Global.System.Data.DataColumn
        
        Private columnaccom_Name As Global.System.Data.DataColumn
        
        Private columnaccom_UniId As Global.System.Data.DataColumn
        
        Private columntranstype_Name As Global.System.Data.DataColumn
        
        Private columntranstype_UniId As Global.System.Data.DataColumn
        
        Private columnres_Adult As Global.System.Data.DataColumn
        
        Private columnres_Child As Global.System.Data.DataColumn
        
        Private columnres_Infant As Global.System.Data.DataColumn
        
        Private columnres_Number As Global.System.Data.DataColumn
        
        Private columnres_DateFrom As Global.System.Data.DataColumn
        
        Private columnres_DateTo As Global.System.Data.DataColumn
        
        Private columnclient_TechId As Global.System.Data.DataColumn
        
        Private columnclient_Name As Global.System.Data.DataColumn
        
        Private columncity_UniId As Global.System.Data.DataColumn
        
        Private columncity_Name As Global.System.Data.DataColumn
        
        Private columnTurnDate As Global.System.Data.DataColumn
        
        Private columncountry_UniId As Global.System.Data.DataColumn
        
        Private columncountry_NameHun As Global.System.Data.DataColumn
        
        Private columnregion_UniId As Global.System.Data.DataColumn
        
        Private columnregion_Name As Global.System.Data.DataColumn
        
        Private columnroomtype_ForeignName As Global.System.Data.DataColumn
        
        Private columntranstype_NameEng As Global.System.Data.DataColumn
        
        Private columnTurnCount As Global.System.Data.DataColumn
        
        Private columnFoglalas As Global.System.Data.DataColumn
        
        Private columnSzallas As Global.System.Data.DataColumn
        
        Private columnresdet_DateFrom As Global.System.Data.DataColumn
        
        Private columnresdet_DateTo As Global.System.Data.DataColumn
        
        Private columnaccomroomtype_ForeignAttribute As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("isvPassengerList")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Public Event isvPassengerListRowChanged As isvPassengerListRowChangeEventHandler
        
        Public Event isvPassengerListRowChanging As isvPassengerListRowChangeEventHandler
        
        Public Event isvPassengerListRowDeleted As isvPassengerListRowChangeEventHandler
        
        Public Event isvPassengerListRowDeleting As isvPassengerListRowChangeEventHandler
        
        Friend ReadOnly Property prog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_UniId
            End Get
        End Property
        
        Friend ReadOnly Property prog_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Name
            End Get
        End Property
        
        Friend ReadOnly Property respass_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respass_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_Name
            End Get
        End Property
        
        Friend ReadOnly Property respass_DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_DateOfBirth
            End Get
        End Property
        
        Friend ReadOnly Property respass_MainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_Main
            End Get
        End Property
        
        Friend ReadOnly Property resturn_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_UniId
            End Get
        End Property
        
        Friend ReadOnly Property resturn_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property resturn_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property resturn_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_Name
            End Get
        End Property
        
        Friend ReadOnly Property resturn_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property resturn_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property resturn_HeadCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_HeadCount
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_respass_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_respass_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_resturn_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_resturn_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_accom_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_roomtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_roomtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_supply_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_supply_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_transtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_transtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property roomtype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroomtype_Name
            End Get
        End Property
        
        Friend ReadOnly Property supply_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupply_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supply_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupply_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property supply_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupply_NameHun
            End Get
        End Property
        
        Friend ReadOnly Property supply_NameEngColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupply_NameEng
            End Get
        End Property
        
        Friend ReadOnly Property supply_NameGerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupply_NameGer
            End Get
        End Property
        
        Friend ReadOnly Property supply_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupply_Code
            End Get
        End Property
        
        Friend ReadOnly Property accom_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_Name
            End Get
        End Property
        
        Friend ReadOnly Property accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_UniId
            End Get
        End Property
        
        Friend ReadOnly Property transtype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranstype_Name
            End Get
        End Property
        
        Friend ReadOnly Property transtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranstype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_AdultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Adult
            End Get
        End Property
        
        Friend ReadOnly Property res_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Child
            End Get
        End Property
        
        Friend ReadOnly Property res_InfantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Infant
            End Get
        End Property
        
        Friend ReadOnly Property res_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property
        
        Friend ReadOnly Property res_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property res_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_TechId
            End Get
        End Property
        
        Friend ReadOnly Property client_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Name
            End Get
        End Property
        
        Friend ReadOnly Property city_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_UniId
            End Get
        End Property
        
        Friend ReadOnly Property city_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_Name
            End Get
        End Property
        
        Friend ReadOnly Property TurnDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurnDate
            End Get
        End Property
        
        Friend ReadOnly Property country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_UniId
            End Get
        End Property
        
        Friend ReadOnly Property country_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_NameHun
            End Get
        End Property
        
        Friend ReadOnly Property region_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregion_UniId
            End Get
        End Property
        
        Friend ReadOnly Property region_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregion_Name
            End Get
        End Property
        
        Friend ReadOnly Property roomtype_ForeignNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroomtype_ForeignName
            End Get
        End Property
        
        Friend ReadOnly Property transtype_NameEngColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranstype_NameEng
            End Get
        End Property
        
        Friend ReadOnly Property TurnCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurnCount
            End Get
        End Property
        
        Friend ReadOnly Property FoglalasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoglalas
            End Get
        End Property
        
        Friend ReadOnly Property SzallasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSzallas
            End Get
        End Property
        
        Friend ReadOnly Property resdet_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property resdet_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property accomroomtype_ForeignAttributeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_ForeignAttribute
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnprog_UniId = MyBase.Columns("prog_UniId")
            Me.columnprog_Name = MyBase.Columns("prog_Name")
            Me.columnrespass_UniId = MyBase.Columns("respass_UniId")
            Me.columnrespass_Name = MyBase.Columns("respass_Name")
            Me.columnrespass_DateOfBirth = MyBase.Columns("respass_DateOfBirth")
            Me.columnrespass_Main = MyBase.Columns("respass_Main")
            Me.columnresturn_UniId = MyBase.Columns("resturn_UniId")
            Me.columnresturn_SysActive = MyBase.Columns("resturn_SysActive")
            Me.columnresturn_res_TechId = MyBase.Columns("resturn_res_TechId")
            Me.columnresturn_Name = MyBase.Columns("resturn_Name")
            Me.columnresturn_DateFrom = MyBase.Columns("resturn_DateFrom")
            Me.columnresturn_DateTo = MyBase.Columns("resturn_DateTo")
            Me.columnresturn_HeadCount = MyBase.Columns("resturn_HeadCount")
            Me.columnrespassturn_UniId = MyBase.Columns("respassturn_UniId")
            Me.columnrespassturn_SysActive = MyBase.Columns("respassturn_SysActive")
            Me.columnrespassturn_res_TechId = MyBase.Columns("respassturn_res_TechId")
            Me.columnrespassturn_respass_UniId = MyBase.Columns("respassturn_respass_UniId")
            Me.columnrespassturn_resturn_UniId = MyBase.Columns("respassturn_resturn_UniId")
            Me.columnrespassturn_accom_UniId = MyBase.Columns("respassturn_accom_UniId")
            Me.columnrespassturn_roomtype_UniId = MyBase.Columns("respassturn_roomtype_UniId")
            Me.columnrespassturn_supply_UniId = MyBase.Columns("respassturn_supply_UniId")
            Me.columnrespassturn_transtype_UniId = MyBase.Columns("respassturn_transtype_UniId")
            Me.columnroomtype_Name = MyBase.Columns("roomtype_Name")
            Me.columnsupply_UniId = MyBase.Columns("supply_UniId")
            Me.columnsupply_SysActive = MyBase.Columns("supply_SysActive")
            Me.columnsupply_NameHun = MyBase.Columns("supply_NameHun")
            Me.columnsupply_NameEng = MyBase.Columns("supply_NameEng")
            Me.columnsupply_NameGer = MyBase.Columns("supply_NameGer")
            Me.columnsupply_Code = MyBase.Columns("supply_Code")
            Me.columnaccom_Name = MyBase.Columns("accom_Name")
            Me.columnaccom_UniId = MyBase.Columns("accom_UniId")
            Me.columntranstype_Name = MyBase.Columns("transtype_Name")
            Me.columntranstype_UniId = MyBase.Columns("transtype_UniId")
            Me.columnres_Adult = MyBase.Columns("res_Adult")
            Me.columnres_Child = MyBase.Columns("res_Child")
            Me.columnres_Infant = MyBase.Columns("res_Infant")
            Me.columnres_Number = MyBase.Columns("res_Number")
            Me.columnres_DateFrom = MyBase.Columns("res_DateFrom")
            Me.columnres_DateTo = MyBase.Columns("res_DateTo")
            Me.columnclient_TechId = MyBase.Columns("client_TechId")
            Me.columnclient_Name = MyBase.Columns("client_Name")
            Me.columncity_UniId = MyBase.Columns("city_UniId")
            Me.columncity_Name = MyBase.Columns("city_Name")
            Me.columnTurnDate = MyBase.Columns("TurnDate")
            Me.columncountry_UniId = MyBase.Columns("country_UniId")
            Me.columncountry_NameHun = MyBase.Columns("country_NameHun")
            Me.columnregion_UniId = MyBase.Columns("region_UniId")
            Me.columnregion_Name = MyBase.Columns("region_Name")
            Me.columnroomtype_ForeignName = MyBase.Columns("roomtype_ForeignName")
            Me.columntranstype_NameEng = MyBase.Columns("transtype_NameEng")
            Me.columnTurnCount = MyBase.Columns("TurnCount")
            Me.columnFoglalas = MyBase.Columns("Foglalas")
            Me.columnSzallas = MyBase.Columns("Szallas")
            Me.columnresdet_DateFrom = MyBase.Columns("resdet_DateFrom")
            Me.columnresdet_DateTo = MyBase.Columns("resdet_DateTo")
            Me.columnaccomroomtype_ForeignAttribute = MyBase.Columns("accomroomtype_ForeignAttribute")
        End Sub
        
    End Class
    
    Partial Public Class isvPassengerListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvPassengerListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvPassengerListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvCashReceiptDataTable
        
        Friend Sub New()
            MyBase.New("isvCashReceipt")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Public Event isvCashReceiptRowChanged As isvCashReceiptRowChangeEventHandler
        
        Public Event isvCashReceiptRowChanging As isvCashReceiptRowChangeEventHandler
        
        Public Event isvCashReceiptRowDeleted As isvCashReceiptRowChangeEventHandler
        
        Public Event isvCashReceiptRowDeleting As isvCashReceiptRowChangeEventHandler
        
        Friend ReadOnly Property BevetelVagyKiadasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBevetelVagyKiadas
            End Get
        End Property
        
        Friend ReadOnly Property BizonylatSzamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBizonylatSzam
            End Get
        End Property
        
        Friend ReadOnly Property cashreg_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_UniId
            End Get
        End Property
        
        Friend ReadOnly Property cashreg_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property cashreg_center_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_center_TechId
            End Get
        End Property
        
        Friend ReadOnly Property cashreg_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property cashreg_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property cashreg_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property cashreg_cashregtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_cashregtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property cashreg_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_Name
            End Get
        End Property
        
        Friend ReadOnly Property cashreg_InOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_InOut
            End Get
        End Property
        
        Friend ReadOnly Property cashreg_PrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_Prefix
            End Get
        End Property
        
        Friend ReadOnly Property cashreg_BookKeepingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_BookKeeping
            End Get
        End Property
        
        Friend ReadOnly Property cashreg_TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_T
            End Get
        End Property
        
        Friend ReadOnly Property cashreg_KColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_K
            End Get
        End Property
        
        Friend ReadOnly Property cashreg_Number_TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_Number_T
            End Get
        End Property
        
        Friend ReadOnly Property cashreg_Number_KColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_Number_K
            End Get
        End Property
        
        Friend ReadOnly Property cashreg_bankacc_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_bankacc_UniId
            End Get
        End Property
        
        Friend ReadOnly Property cashreg_in_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_in_UniId
            End Get
        End Property
        
        Friend ReadOnly Property cashreg_RegisterBookColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_RegisterBook
            End Get
        End Property
        
        Friend ReadOnly Property cashreg_ReadOnlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_ReadOnly
            End Get
        End Property
        
        Friend ReadOnly Property cashreg_NumberBeginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_NumberBegin
            End Get
        End Property
        
        Friend ReadOnly Property bankacc_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbankacc_UniId
            End Get
        End Property
        
        Friend ReadOnly Property bankacc_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbankacc_TechId
            End Get
        End Property
        
        Friend ReadOnly Property bankacc_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbankacc_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property bankacc_AccountNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbankacc_AccountNumber
            End Get
        End Property
        
        Friend ReadOnly Property bankacc_EUAccountNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbankacc_EUAccountNumber
            End Get
        End Property
        
        Friend ReadOnly Property bankacc_BankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbankacc_BankName
            End Get
        End Property
        
        Friend ReadOnly Property bankacc_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbankacc_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property bankacc_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbankacc_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property bankacc_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbankacc_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property bankacc_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbankacc_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property bankacc_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbankacc_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property bankacc_center_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbankacc_center_TechId
            End Get
        End Property
        
        Friend ReadOnly Property bankacc_SWIFTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbankacc_SWIFT
            End Get
        End Property
        
        Friend ReadOnly Property bankacc_DefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbankacc_Default
            End Get
        End Property
        
        Friend ReadOnly Property curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property curr_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property
        
        Friend ReadOnly Property curr_LongNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_LongName
            End Get
        End Property
        
        Friend ReadOnly Property curr_CentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Cent
            End Get
        End Property
        
        Friend ReadOnly Property user_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_UniId
            End Get
        End Property
        
        Friend ReadOnly Property user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TechId
            End Get
        End Property
        
        Friend ReadOnly Property user_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property user_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property user_changeoffice_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_changeoffice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property user_ChangeDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_ChangeDateTo
            End Get
        End Property
        
        Friend ReadOnly Property user_ChangeDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_ChangeDateFrom
            End Get
        End Property
        
        Friend ReadOnly Property user_LoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Login
            End Get
        End Property
        
        Friend ReadOnly Property user_PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Password
            End Get
        End Property
        
        Friend ReadOnly Property user_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Name
            End Get
        End Property
        
        Friend ReadOnly Property user_NickColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Nick
            End Get
        End Property
        
        Friend ReadOnly Property user_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Active
            End Get
        End Property
        
        Friend ReadOnly Property user_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Code
            End Get
        End Property
        
        Friend ReadOnly Property user_ActivityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Activity
            End Get
        End Property
        
        Friend ReadOnly Property user_DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfBirth
            End Get
        End Property
        
        Friend ReadOnly Property user_BirthPlaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_BirthPlace
            End Get
        End Property
        
        Friend ReadOnly Property user_MotherNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_MotherName
            End Get
        End Property
        
        Friend ReadOnly Property user_MaidenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_MaidenName
            End Get
        End Property
        
        Friend ReadOnly Property user_IDCardNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_IDCardNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_TAJNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TAJNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_TaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TaxNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_PensionOrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_PensionOrg
            End Get
        End Property
        
        Friend ReadOnly Property user_PensionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_PensionNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_DateOfJoinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfJoin
            End Get
        End Property
        
        Friend ReadOnly Property user_DateOfLeaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfLeave
            End Get
        End Property
        
        Friend ReadOnly Property user_HolidaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Holidays
            End Get
        End Property
        
        Friend ReadOnly Property user_LocaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Locale
            End Get
        End Property
        
        Friend ReadOnly Property user_OrganizerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Organizer
            End Get
        End Property
        
        Friend ReadOnly Property user_DivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Division
            End Get
        End Property
        
        Friend ReadOnly Property user_RelnotesTimestampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_RelnotesTimestamp
            End Get
        End Property
        
        Friend ReadOnly Property user_AllOfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_AllOffice
            End Get
        End Property
        
        Friend ReadOnly Property user_WorkTimeOnlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_WorkTimeOnly
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_UniId
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_cashreg_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_cashreg_UniId
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_inv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_supp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_supp_UniId
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_insinv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_insinv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_tokentype_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_tokentype_TechId
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Number
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Date
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Name
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_PriceSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PriceSum
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_PricePayedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PricePayed
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_PriceBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PriceBase
            End Get
        End Property
        
    End Class
    
    Partial Public Class isvCashReceiptRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvCashReceiptRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvCashReceiptRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvBSPDataTable
        
        Friend Sub New()
            MyBase.New("isvBSP")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property bsp_bsptranstype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_bsptranstype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property bsp_IATACodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_IATACode
            End Get
        End Property
        
        Friend ReadOnly Property bsp_PriceGrossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_PriceGross
            End Get
        End Property
        
        Friend ReadOnly Property bsp_AirLineCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_AirLineCode
            End Get
        End Property
        
        Friend ReadOnly Property bsp_QUALARAPriceGrossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_QUALARAPriceGross
            End Get
        End Property
        
        Friend ReadOnly Property bsp_TaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_Tax
            End Get
        End Property
        
        Friend ReadOnly Property bsp_CommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_Commission
            End Get
        End Property
        
    End Class
    
    Partial Public Class isvBrokerageDataTable
        
    End Class
    
    Partial Public Class isvBrokerageRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvBrokerageRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvBrokerageRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    Partial Public Class isvPassengerListWithAvailDataTable
        
        Private columnprog_UniId As Global.System.Data.DataColumn
        
        Private columnprog_Name As Global.System.Data.DataColumn
        
        Private columnrespass_UniId As Global.System.Data.DataColumn
        
        Private columnres_program_UniId As Global.System.Data.DataColumn
        
        Private columnres_catalog_UniId As Global.System.Data.DataColumn
        
        Private columnrespass_Name As Global.System.Data.DataColumn
        
        Private columnrespass_DateOfBirth As Global.System.Data.DataColumn
        
        Private columnrespass_Main As Global.System.Data.DataColumn
        
        Private columnresturn_UniId As Global.System.Data.DataColumn
        
        Private columnresturn_SysActive As Global.System.Data.DataColumn
        
        Private columnresturn_res_TechId As Global.System.Data.DataColumn
        
        Private columnresturn_Name As Global.System.Data.DataColumn
        
        Private columnresturn_DateFrom As Global.System.Data.DataColumn
        
        Private columnresturn_DateTo As Global.System.Data.DataColumn
        
        Private columnresturn_HeadCount As Global.System.Data.DataColumn
        
        Private columnrespassturn_UniId As Global.System.Data.DataColumn
        
        Private columnrespassturn_SysActive As Global.System.Data.DataColumn
        
        Private columnrespassturn_res_TechId As Global.System.Data.DataColumn
        
        Private columnrespassturn_respass_UniId As Global.System.Data.DataColumn
        
        Private columnrespassturn_resturn_UniId As Global.System.Data.DataColumn
        
        Private columnrespassturn_accom_UniId As Global.System.Data.DataColumn
        
        Private columnrespassturn_roomtype_UniId As Global.System.Data.DataColumn
        
        Private columnrespassturn_supply_UniId As Global.System.Data.DataColumn
        
        Private columnrespassturn_transtype_UniId As Global.System.Data.DataColumn
        
        Private columnroomtype_Name As Global.System.Data.DataColumn
        
        Private columnsupply_UniId As Global.System.Data.DataColumn
        
        Private columnsupply_SysActive As Global.System.Data.DataColumn
        
        Private columnsupply_NameHun As Global.System.Data.DataColumn
        
        Private columnsupply_NameEng As Global.System.Data.DataColumn
        
        Private columnsupply_NameGer As Global.System.Data.DataColumn
        
        Private columnsupply_Code As Global.System.Data.DataColumn
        
        Private columnaccom_Name As Global.System.Data.DataColumn
        
        Private columnaccom_UniId As Global.System.Data.DataColumn
        
        Private columntranstype_Name As Global.System.Data.DataColumn
        
        Private columntranstype_UniId As Global.System.Data.DataColumn
        
        Private columnres_Adult As Global.System.Data.DataColumn
        
        Private columnres_Child As Global.System.Data.DataColumn
        
        Private columnres_Infant As Global.System.Data.DataColumn
        
        Private columnres_Number As Global.System.Data.DataColumn
        
        Private columnres_DateFrom As Global.System.Data.DataColumn
        
        Private columnres_DateTo As Global.System.Data.DataColumn
        
        Private columnclient_TechId As Global.System.Data.DataColumn
        
        Private columnclient_Name As Global.System.Data.DataColumn
        
        Private columncity_UniId As Global.System.Data.DataColumn
        
        Private columncity_Name As Global.System.Data.DataColumn
        
        Private columnTurnDate As Global.System.Data.DataColumn
        
        Private columncountry_UniId As Global.System.Data.DataColumn
        
        Private columncountry_NameHun As Global.System.Data.DataColumn
        
        Private columnregion_UniId As Global.System.Data.DataColumn
        
        Private columnregion_Name As Global.System.Data.DataColumn
        
        Private columnroomtype_ForeignName As Global.System.Data.DataColumn
        
        Private columntranstype_NameEng As Global.System.Data.DataColumn
        
        Private columnTurnCount As Global.System.Data.DataColumn
        
        Private columnFoglalas As Global.System.Data.DataColumn
        
        Private columnSzallas As Global.System.Data.DataColumn
        
        Private columnresdet_DateFrom As Global.System.Data.DataColumn
        
        Private columnresdet_DateTo As Global.System.Data.DataColumn
        
        Private columnPostAddress As Global.System.Data.DataColumn
        
        Private columnInvoiceAddress As Global.System.Data.DataColumn
        
        Private columnHomeAddress As Global.System.Data.DataColumn
        
        Private columnHomePhone As Global.System.Data.DataColumn
        
        Private columnMobilePhone As Global.System.Data.DataColumn
        
        Private columnres_resstat_UniId As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("isvPassengerListWithAvail")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Public Event isvPassengerListWithAvailRowChanged As isvPassengerListWithAvailRowChangeEventHandler
        
        Public Event isvPassengerListWithAvailRowChanging As isvPassengerListWithAvailRowChangeEventHandler
        
        Public Event isvPassengerListWithAvailRowDeleted As isvPassengerListWithAvailRowChangeEventHandler
        
        Public Event isvPassengerListWithAvailRowDeleting As isvPassengerListWithAvailRowChangeEventHandler
        
        Friend ReadOnly Property prog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_UniId
            End Get
        End Property
        
        Friend ReadOnly Property prog_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Name
            End Get
        End Property
        
        Friend ReadOnly Property respass_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_program_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_program_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_catalog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_catalog_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respass_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_Name
            End Get
        End Property
        
        Friend ReadOnly Property respass_DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_DateOfBirth
            End Get
        End Property
        
        Friend ReadOnly Property respass_MainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_Main
            End Get
        End Property
        
        Friend ReadOnly Property resturn_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_UniId
            End Get
        End Property
        
        Friend ReadOnly Property resturn_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property resturn_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property resturn_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_Name
            End Get
        End Property
        
        Friend ReadOnly Property resturn_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property resturn_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property resturn_HeadCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_HeadCount
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_respass_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_respass_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_resturn_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_resturn_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_accom_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_roomtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_roomtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_supply_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_supply_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_transtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_transtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property roomtype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroomtype_Name
            End Get
        End Property
        
        Friend ReadOnly Property supply_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupply_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supply_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupply_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property supply_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupply_NameHun
            End Get
        End Property
        
        Friend ReadOnly Property supply_NameEngColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupply_NameEng
            End Get
        End Property
        
        Friend ReadOnly Property supply_NameGerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupply_NameGer
            End Get
        End Property
        
        Friend ReadOnly Property supply_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupply_Code
            End Get
        End Property
        
        Friend ReadOnly Property accom_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_Name
            End Get
        End Property
        
        Friend ReadOnly Property accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_UniId
            End Get
        End Property
        
        Friend ReadOnly Property transtype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranstype_Name
            End Get
        End Property
        
        Friend ReadOnly Property transtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranstype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_AdultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Adult
            End Get
        End Property
        
        Friend ReadOnly Property res_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Child
            End Get
        End Property
        
        Friend ReadOnly Property res_InfantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Infant
            End Get
        End Property
        
        Friend ReadOnly Property res_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property
        
        Friend ReadOnly Property res_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property res_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_TechId
            End Get
        End Property
        
        Friend ReadOnly Property client_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Name
            End Get
        End Property
        
        Friend ReadOnly Property city_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_UniId
            End Get
        End Property
        
        Friend ReadOnly Property city_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_Name
            End Get
        End Property
        
        Friend ReadOnly Property TurnDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurnDate
            End Get
        End Property
        
        Friend ReadOnly Property country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_UniId
            End Get
        End Property
        
        Friend ReadOnly Property country_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_NameHun
            End Get
        End Property
        
        Friend ReadOnly Property region_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregion_UniId
            End Get
        End Property
        
        Friend ReadOnly Property region_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregion_Name
            End Get
        End Property
        
        Friend ReadOnly Property roomtype_ForeignNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroomtype_ForeignName
            End Get
        End Property
        
        Friend ReadOnly Property transtype_NameEngColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranstype_NameEng
            End Get
        End Property
        
        Friend ReadOnly Property TurnCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurnCount
            End Get
        End Property
        
        Friend ReadOnly Property FoglalasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoglalas
            End Get
        End Property
        
        Friend ReadOnly Property SzallasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSzallas
            End Get
        End Property
        
        Friend ReadOnly Property resdet_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property resdet_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property PostAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostAddress
            End Get
        End Property
        
        Friend ReadOnly Property InvoiceAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceAddress
            End Get
        End Property
        
        Friend ReadOnly Property HomeAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomeAddress
            End Get
        End Property
        
        Friend ReadOnly Property HomePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomePhone
            End Get
        End Property
        
        Friend ReadOnly Property MobilePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobilePhone
            End Get
        End Property
        
        Friend ReadOnly Property res_resstat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_resstat_UniId
            End Get
        End Property
        
    End Class
    
    Partial Public Class isvReservationDataTable
        
        Friend Sub New()
            MyBase.New("isvReservation")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property office_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property office_center_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_center_TechId
            End Get
        End Property
        
        Friend ReadOnly Property office_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Name
            End Get
        End Property
        
        Friend ReadOnly Property office_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property office_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_City
            End Get
        End Property
        
        Friend ReadOnly Property office_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Address
            End Get
        End Property
        
        Friend ReadOnly Property office_TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Telephone
            End Get
        End Property
        
        Friend ReadOnly Property office_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Fax
            End Get
        End Property
        
        Friend ReadOnly Property office_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Email
            End Get
        End Property
        
        Friend ReadOnly Property office_ContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Contact
            End Get
        End Property
        
        Friend ReadOnly Property office_NUCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_NUCode
            End Get
        End Property
        
        Friend ReadOnly Property office_IATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_IATA
            End Get
        End Property
        
        Friend ReadOnly Property office_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Active
            End Get
        End Property
        
        Friend ReadOnly Property office_QUALARA_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_QUALARA_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_trag_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_trag_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_PCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_PCC
            End Get
        End Property
        
        Friend ReadOnly Property office_FilterFlightTicketsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_FilterFlightTickets
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultDiscountPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultDiscountPercent
            End Get
        End Property
        
        Friend ReadOnly Property office_DiscountModifiableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DiscountModifiable
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpHostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpHost
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpPort
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpLoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpLogin
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpPassword
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpSubject
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpTo
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultPrinterNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultPrinterName
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultPrinterTrayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultPrinterTray
            End Get
        End Property
        
        Friend ReadOnly Property office_BookkeepingCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_BookkeepingCode
            End Get
        End Property
        
        Friend ReadOnly Property office_CanInsuranceFromReservationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_CanInsuranceFromReservation
            End Get
        End Property
        
        Friend ReadOnly Property office_CanCancellationInsuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_CanCancellationInsurance
            End Get
        End Property
        
        Friend ReadOnly Property office_AtlasCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_AtlasCode
            End Get
        End Property
        
        Friend ReadOnly Property office_NorrivikCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_NorrivikCode
            End Get
        End Property
        
        Friend ReadOnly Property user_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_UniId
            End Get
        End Property
        
        Friend ReadOnly Property user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TechId
            End Get
        End Property
        
        Friend ReadOnly Property user_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property user_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property user_changeoffice_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_changeoffice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property user_ChangeDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_ChangeDateTo
            End Get
        End Property
        
        Friend ReadOnly Property user_ChangeDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_ChangeDateFrom
            End Get
        End Property
        
        Friend ReadOnly Property user_LoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Login
            End Get
        End Property
        
        Friend ReadOnly Property user_PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Password
            End Get
        End Property
        
        Friend ReadOnly Property user_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Name
            End Get
        End Property
        
        Friend ReadOnly Property user_NickColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Nick
            End Get
        End Property
        
        Friend ReadOnly Property user_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Active
            End Get
        End Property
        
        Friend ReadOnly Property user_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Code
            End Get
        End Property
        
        Friend ReadOnly Property user_ActivityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Activity
            End Get
        End Property
        
        Friend ReadOnly Property user_DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfBirth
            End Get
        End Property
        
        Friend ReadOnly Property user_BirthPlaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_BirthPlace
            End Get
        End Property
        
        Friend ReadOnly Property user_MotherNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_MotherName
            End Get
        End Property
        
        Friend ReadOnly Property user_MaidenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_MaidenName
            End Get
        End Property
        
        Friend ReadOnly Property user_IDCardNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_IDCardNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_TAJNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TAJNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_TaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TaxNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_PensionOrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_PensionOrg
            End Get
        End Property
        
        Friend ReadOnly Property user_PensionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_PensionNumber
            End Get
        End Property
        
        Friend ReadOnly Property user_DateOfJoinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfJoin
            End Get
        End Property
        
        Friend ReadOnly Property user_DateOfLeaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfLeave
            End Get
        End Property
        
        Friend ReadOnly Property user_HolidaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Holidays
            End Get
        End Property
        
        Friend ReadOnly Property user_LocaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Locale
            End Get
        End Property
        
        Friend ReadOnly Property user_OrganizerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Organizer
            End Get
        End Property
        
        Friend ReadOnly Property user_DivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Division
            End Get
        End Property
        
        Friend ReadOnly Property user_RelnotesTimestampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_RelnotesTimestamp
            End Get
        End Property
        
        Friend ReadOnly Property user_AllOfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_AllOffice
            End Get
        End Property
        
        Friend ReadOnly Property user_WorkTimeOnlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_WorkTimeOnly
            End Get
        End Property
        
        Friend ReadOnly Property curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property curr_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property
        
        Friend ReadOnly Property curr_LongNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_LongName
            End Get
        End Property
        
        Friend ReadOnly Property curr_CentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Cent
            End Get
        End Property
        
        Friend ReadOnly Property res_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechId_TourOperatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_TourOperator
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechId_SalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_Sales
            End Get
        End Property
        
        Friend ReadOnly Property res_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_resstat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_resstat_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_restype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_restype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_program_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_program_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_catalog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_catalog_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_transtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_transtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property
        
        Friend ReadOnly Property res_NumberSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_NumberSales
            End Get
        End Property
        
        Friend ReadOnly Property res_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property res_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property res_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property res_BookingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_BookingDate
            End Get
        End Property
        
        Friend ReadOnly Property res_ConditionalDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ConditionalDate
            End Get
        End Property
        
        Friend ReadOnly Property res_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DeadlineDate
            End Get
        End Property
        
        Friend ReadOnly Property res_AdultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Adult
            End Get
        End Property
        
        Friend ReadOnly Property res_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Child
            End Get
        End Property
        
        Friend ReadOnly Property res_InfantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Infant
            End Get
        End Property
        
        Friend ReadOnly Property res_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Comment
            End Get
        End Property
        
        Friend ReadOnly Property res_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Price
            End Get
        End Property
        
        Friend ReadOnly Property res_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Margin
            End Get
        End Property
        
        Friend ReadOnly Property res_BrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Brokerage
            End Get
        End Property
        
        Friend ReadOnly Property res_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Discount
            End Get
        End Property
        
        Friend ReadOnly Property res_ContractPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ContractPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_VoucherPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_VoucherPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_OrderFormPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_OrderFormPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_TravCondPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TravCondPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_TravelTicketPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TravelTicketPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientName
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientPostCode
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientCity
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientAddress
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientCountry_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientCountry_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientPhone
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientMobile
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientFax
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientMail
            End Get
        End Property
        
        Friend ReadOnly Property res_ProgramColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Program
            End Get
        End Property
        
        Friend ReadOnly Property res_ConfirmationPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ConfirmationPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_SubNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_SubNumber
            End Get
        End Property
        
        Friend ReadOnly Property res_admin_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_admin_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_orgstatus_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_orgstatus_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_SeveralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Several
            End Get
        End Property
        
        Friend ReadOnly Property res_AccomodationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Accomodation
            End Get
        End Property
        
        Friend ReadOnly Property res_ResellerAgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ResellerAgent
            End Get
        End Property
        
        Friend ReadOnly Property res_ResellerConsigneeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ResellerConsignee
            End Get
        End Property
        
        Friend ReadOnly Property res_media_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_media_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_StornoInsuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_StornoInsurance
            End Get
        End Property
        
    End Class
    
    Partial Public Class isvInsuranceDataTable
        
        Friend Sub New()
            MyBase.New("isvInsurance")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Public Event isvInsuranceRowChanged As isvInsuranceRowChangeEventHandler
        
        Public Event isvInsuranceRowChanging As isvInsuranceRowChangeEventHandler
        
        Public Event isvInsuranceRowDeleted As isvInsuranceRowChangeEventHandler
        
        Friend ReadOnly Property TermekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTermek
            End Get
        End Property
        
        Friend ReadOnly Property ins_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ins_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ins_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ins_insprod_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_insprod_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ins_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_client_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ins_pass_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_pass_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ins_PaybackNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_PaybackNumber
            End Get
        End Property
        
        Friend ReadOnly Property ins_insinv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_insinv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ins_cashrec_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_cashrec_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ins_LengthenNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_LengthenNumber
            End Get
        End Property
        
        Friend ReadOnly Property ins_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_Number
            End Get
        End Property
        
        Friend ReadOnly Property ins_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_Date
            End Get
        End Property
        
        Friend ReadOnly Property ins_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property ins_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property ins_ClientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_ClientName
            End Get
        End Property
        
        Friend ReadOnly Property ins_ClientPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_ClientPostCode
            End Get
        End Property
        
        Friend ReadOnly Property ins_ClientCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_ClientCity
            End Get
        End Property
        
        Friend ReadOnly Property ins_ClientAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_ClientAddress
            End Get
        End Property
        
        Friend ReadOnly Property ins_ClientCountry_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_ClientCountry_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ins_ManualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_Manual
            End Get
        End Property
        
        Friend ReadOnly Property ins_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_Price
            End Get
        End Property
        
        Friend ReadOnly Property ins_PriceBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_PriceBase
            End Get
        End Property
        
        Friend ReadOnly Property ins_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_Comment
            End Get
        End Property
        
        Friend ReadOnly Property ins_StornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_Storno
            End Get
        End Property
        
        Friend ReadOnly Property ins_PrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_Printed
            End Get
        End Property
        
        Friend ReadOnly Property ins_PrintCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_PrintCount
            End Get
        End Property
        
        Friend ReadOnly Property ins_SheetNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_SheetNumber
            End Get
        End Property
        
        Friend ReadOnly Property ins_GeoDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_GeoDateFrom
            End Get
        End Property
        
        Friend ReadOnly Property ins_GeoDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_GeoDateTo
            End Get
        End Property
        
        Friend ReadOnly Property ins_StrengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_Strength
            End Get
        End Property
        
        Friend ReadOnly Property ins_Strength65Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_Strength65
            End Get
        End Property
        
        Friend ReadOnly Property ins_GroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_Group
            End Get
        End Property
        
        Friend ReadOnly Property ins_DestinationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_Destination
            End Get
        End Property
        
        Friend ReadOnly Property ins_LengthenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_Lengthen
            End Get
        End Property
        
        Friend ReadOnly Property ins_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property ins_geo_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_geo_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ins_CarPlateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_CarPlate
            End Get
        End Property
        
        Friend ReadOnly Property ins_TrafficPutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_TrafficPutDate
            End Get
        End Property
        
        Friend ReadOnly Property ins_PaybackedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_Paybacked
            End Get
        End Property
        
        Friend ReadOnly Property ins_TravelDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_TravelDateFrom
            End Get
        End Property
        
        Friend ReadOnly Property ins_TravelDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_TravelDateTo
            End Get
        End Property
        
        Friend ReadOnly Property ins_FlightNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_FlightNumber
            End Get
        End Property
        
        Friend ReadOnly Property ins_FlightTicketNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_FlightTicketNumber
            End Get
        End Property
        
        Friend ReadOnly Property ins_CancelDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_CancelDateFrom
            End Get
        End Property
        
        Friend ReadOnly Property ins_CancelDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_CancelDateTo
            End Get
        End Property
        
        Friend ReadOnly Property ins_ImportedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_Imported
            End Get
        End Property
        
        Friend ReadOnly Property ins_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property ins_tsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_ts
            End Get
        End Property
        
        Friend ReadOnly Property inscomm_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninscomm_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inscomm_insprod_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninscomm_insprod_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inscomm_CommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninscomm_Commission
            End Get
        End Property
        
        Friend ReadOnly Property inscomm_ChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninscomm_Charge
            End Get
        End Property
        
        Friend ReadOnly Property insprod_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_UniId
            End Get
        End Property
        
        Friend ReadOnly Property insprod_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property insprod_insco_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_insco_TechId
            End Get
        End Property
        
        Friend ReadOnly Property inspord_insgeo_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninspord_insgeo_UniId
            End Get
        End Property
        
        Friend ReadOnly Property insprod_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_Name
            End Get
        End Property
        
        Friend ReadOnly Property insprod_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_Code
            End Get
        End Property
        
        Friend ReadOnly Property insprod_SingleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_Single
            End Get
        End Property
        
        Friend ReadOnly Property insprod_FamilyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_Family
            End Get
        End Property
        
        Friend ReadOnly Property insprod_GroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_Group
            End Get
        End Property
        
        Friend ReadOnly Property insprod_MinimumStrengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_MinimumStrength
            End Get
        End Property
        
        Friend ReadOnly Property insprod_MaximumStrengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_MaximumStrength
            End Get
        End Property
        
        Friend ReadOnly Property insprod_MinimumDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_MinimumDays
            End Get
        End Property
        
        Friend ReadOnly Property insprod_MaximumDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_MaximumDays
            End Get
        End Property
        
        Friend ReadOnly Property insprod_MinimumAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_MinimumAge
            End Get
        End Property
        
        Friend ReadOnly Property insprod_MaximumAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_MaximumAge
            End Get
        End Property
        
        Friend ReadOnly Property insprod_OrderByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_OrderBy
            End Get
        End Property
        
        Friend ReadOnly Property insprod_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property insprod_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property insprod_ManualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_Manual
            End Get
        End Property
        
        Friend ReadOnly Property insprod_AutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_Auto
            End Get
        End Property
        
        Friend ReadOnly Property insprod_ChildNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_ChildNumber
            End Get
        End Property
        
        Friend ReadOnly Property insprod_ChildMinAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_ChildMinAge
            End Get
        End Property
        
        Friend ReadOnly Property insprod_ChildMaxAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_ChildMaxAge
            End Get
        End Property
        
        Friend ReadOnly Property insprod_IsFreqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_IsFreq
            End Get
        End Property
        
        Friend ReadOnly Property insprod_FrequencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_Frequency
            End Get
        End Property
        
        Friend ReadOnly Property insprod_NameOnPolicyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_NameOnPolicy
            End Get
        End Property
        
        Friend ReadOnly Property insprod_DeliveryCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_DeliveryCode
            End Get
        End Property
        
        Friend ReadOnly Property insprod_ColombusCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsprod_ColombusCode
            End Get
        End Property
        
        Friend ReadOnly Property kieg_bizt_priceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkieg_bizt_price
            End Get
        End Property
        
        Friend ReadOnly Property kieg_sport_priceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkieg_sport_price
            End Get
        End Property
        
        Friend ReadOnly Property jutalekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjutalek
            End Get
        End Property
        
        Friend ReadOnly Property koltsegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkoltseg
            End Get
        End Property
        
        Friend ReadOnly Property ErtekesitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErtekesito
            End Get
        End Property
        
        Friend ReadOnly Property FirstPassengerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstPassenger
            End Get
        End Property
        
        Friend ReadOnly Property auto_extraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauto_extra
            End Get
        End Property
        
        Friend ReadOnly Property auto_extra_osszColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauto_extra_ossz
            End Get
        End Property
        
        Friend ReadOnly Property MonogramColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonogram
            End Get
        End Property
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Friend Sub InitVars()
            Me.columnTermek = MyBase.Columns("Termek")
            Me.columnins_UniId = MyBase.Columns("ins_UniId")
            Me.columnins_user_TechId = MyBase.Columns("ins_user_TechId")
            Me.columnins_office_TechId = MyBase.Columns("ins_office_TechId")
            Me.columnins_insprod_UniId = MyBase.Columns("ins_insprod_UniId")
            Me.columnins_client_TechId = MyBase.Columns("ins_client_TechId")
            Me.columnins_pass_TechId = MyBase.Columns("ins_pass_TechId")
            Me.columnins_PaybackNumber = MyBase.Columns("ins_PaybackNumber")
            Me.columnins_insinv_UniId = MyBase.Columns("ins_insinv_UniId")
            Me.columnins_cashrec_UniId = MyBase.Columns("ins_cashrec_UniId")
            Me.columnins_LengthenNumber = MyBase.Columns("ins_LengthenNumber")
            Me.columnins_Number = MyBase.Columns("ins_Number")
            Me.columnins_Date = MyBase.Columns("ins_Date")
            Me.columnins_DateFrom = MyBase.Columns("ins_DateFrom")
            Me.columnins_DateTo = MyBase.Columns("ins_DateTo")
            Me.columnins_ClientName = MyBase.Columns("ins_ClientName")
            Me.columnins_ClientPostCode = MyBase.Columns("ins_ClientPostCode")
            Me.columnins_ClientCity = MyBase.Columns("ins_ClientCity")
            Me.columnins_ClientAddress = MyBase.Columns("ins_ClientAddress")
            Me.columnins_ClientCountry_UniId = MyBase.Columns("ins_ClientCountry_UniId")
            Me.columnins_Manual = MyBase.Columns("ins_Manual")
            Me.columnins_Price = MyBase.Columns("ins_Price")
            Me.columnins_PriceBase = MyBase.Columns("ins_PriceBase")
            Me.columnins_Comment = MyBase.Columns("ins_Comment")
            Me.columnins_Storno = MyBase.Columns("ins_Storno")
            Me.columnins_Printed = MyBase.Columns("ins_Printed")
            Me.columnins_PrintCount = MyBase.Columns("ins_PrintCount")
            Me.columnins_SheetNumber = MyBase.Columns("ins_SheetNumber")
            Me.columnins_GeoDateFrom = MyBase.Columns("ins_GeoDateFrom")
            Me.columnins_GeoDateTo = MyBase.Columns("ins_GeoDateTo")
            Me.columnins_Strength = MyBase.Columns("ins_Strength")
            Me.columnins_Strength65 = MyBase.Columns("ins_Strength65")
            Me.columnins_Group = MyBase.Columns("ins_Group")
            Me.columnins_Destination = MyBase.Columns("ins_Destination")
            Me.columnins_Lengthen = MyBase.Columns("ins_Lengthen")
            Me.columnins_PositionNumber = MyBase.Columns("ins_PositionNumber")
            Me.columnins_geo_UniId = MyBase.Columns("ins_geo_UniId")
            Me.columnins_CarPlate = MyBase.Columns("ins_CarPlate")
            Me.columnins_TrafficPutDate = MyBase.Columns("ins_TrafficPutDate")
            Me.columnins_Paybacked = MyBase.Columns("ins_Paybacked")
            Me.columnins_TravelDateFrom = MyBase.Columns("ins_TravelDateFrom")
            Me.columnins_TravelDateTo = MyBase.Columns("ins_TravelDateTo")
            Me.columnins_FlightNumber = MyBase.Columns("ins_FlightNumber")
            Me.columnins_FlightTicketNumber = MyBase.Columns("ins_FlightTicketNumber")
            Me.columnins_CancelDateFrom = MyBase.Columns("ins_CancelDateFrom")
            Me.columnins_CancelDateTo = MyBase.Columns("ins_CancelDateTo")
            Me.columnins_Imported = MyBase.Columns("ins_Imported")
            Me.columnins_SysActive = MyBase.Columns("ins_SysActive")
            Me.columnins_ts = MyBase.Columns("ins_ts")
            Me.columninscomm_UniId = MyBase.Columns("inscomm_UniId")
            Me.columninscomm_insprod_UniId = MyBase.Columns("inscomm_insprod_UniId")
            Me.columninscomm_Commission = MyBase.Columns("inscomm_Commission")
            Me.columninscomm_Charge = MyBase.Columns("inscomm_Charge")
            Me.columninsprod_UniId = MyBase.Columns("insprod_UniId")
            Me.columninsprod_SysActive = MyBase.Columns("insprod_SysActive")
            Me.columninsprod_insco_TechId = MyBase.Columns("insprod_insco_TechId")
            Me.columninspord_insgeo_UniId = MyBase.Columns("inspord_insgeo_UniId")
            Me.columninsprod_Name = MyBase.Columns("insprod_Name")
            Me.columninsprod_Code = MyBase.Columns("insprod_Code")
            Me.columninsprod_Single = MyBase.Columns("insprod_Single")
            Me.columninsprod_Family = MyBase.Columns("insprod_Family")
            Me.columninsprod_Group = MyBase.Columns("insprod_Group")
            Me.columninsprod_MinimumStrength = MyBase.Columns("insprod_MinimumStrength")
            Me.columninsprod_MaximumStrength = MyBase.Columns("insprod_MaximumStrength")
            Me.columninsprod_MinimumDays = MyBase.Columns("insprod_MinimumDays")
            Me.columninsprod_MaximumDays = MyBase.Columns("insprod_MaximumDays")
            Me.columninsprod_MinimumAge = MyBase.Columns("insprod_MinimumAge")
            Me.columninsprod_MaximumAge = MyBase.Columns("insprod_MaximumAge")
            Me.columninsprod_OrderBy = MyBase.Columns("insprod_OrderBy")
            Me.columninsprod_DateFrom = MyBase.Columns("insprod_DateFrom")
            Me.columninsprod_DateTo = MyBase.Columns("insprod_DateTo")
            Me.columninsprod_Manual = MyBase.Columns("insprod_Manual")
            Me.columninsprod_Auto = MyBase.Columns("insprod_Auto")
            Me.columninsprod_ChildNumber = MyBase.Columns("insprod_ChildNumber")
            Me.columninsprod_ChildMinAge = MyBase.Columns("insprod_ChildMinAge")
            Me.columninsprod_ChildMaxAge = MyBase.Columns("insprod_ChildMaxAge")
            Me.columninsprod_IsFreq = MyBase.Columns("insprod_IsFreq")
            Me.columninsprod_Frequency = MyBase.Columns("insprod_Frequency")
            Me.columninsprod_NameOnPolicy = MyBase.Columns("insprod_NameOnPolicy")
            Me.columninsprod_DeliveryCode = MyBase.Columns("insprod_DeliveryCode")
            Me.columninsprod_ColombusCode = MyBase.Columns("insprod_ColombusCode")
            Me.columnkieg_bizt_price = MyBase.Columns("kieg_bizt_price")
            Me.columnkieg_sport_price = MyBase.Columns("kieg_sport_price")
            Me.columnjutalek = MyBase.Columns("jutalek")
            Me.columnkoltseg = MyBase.Columns("koltseg")
            Me.columnErtekesito = MyBase.Columns("Ertekesito")
            Me.columnFirstPassenger = MyBase.Columns("FirstPassenger")
            Me.columnauto_extra = MyBase.Columns("auto_extra")
            Me.columnauto_extra_ossz = MyBase.Columns("auto_extra_ossz")
            Me.columnMonogram = MyBase.Columns("Monogram")
        End Sub
        
    End Class
    
End Class
