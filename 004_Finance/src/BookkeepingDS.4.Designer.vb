Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istCenterRow
        Inherits Global.System.Data.DataRow
        
        Public Property center_CashReceiptNumberYearly() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_CashReceiptNumberYearlyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_CashReceiptNumberYearlyColumn) = value
            End Set
        End Property
        
        Public Property center_FinancialCloseDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_FinancialCloseDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_FinancialCloseDateColumn) = value
            End Set
        End Property
        
        Public Property center_InvoiceMargin() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_InvoiceMarginColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_InvoiceMarginColumn) = value
            End Set
        End Property
        
        Public Property center_ClientCodeIsNumber() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ClientCodeIsNumberColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ClientCodeIsNumberColumn) = value
            End Set
        End Property
        
        Public Property center_DefaultSupplierCurrency_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_DefaultSupplierCurrency_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_DefaultSupplierCurrency_UniIdColumn) = value
            End Set
        End Property
        
        Public Property center_ReservationDeadline() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ReservationDeadlineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ReservationDeadlineColumn) = value
            End Set
        End Property
        
        Public Property center_ReservationConditional() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ReservationConditionalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ReservationConditionalColumn) = value
            End Set
        End Property
        
        Public Property center_ReservationMaxLength() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ReservationMaxLengthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ReservationMaxLengthColumn) = value
            End Set
        End Property
        
        Public Property center_InvoiceCheckFulFilment() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_InvoiceCheckFulFilmentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_InvoiceCheckFulFilmentColumn) = value
            End Set
        End Property
        
        Public Property center_GenerateInvoice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_GenerateInvoiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_GenerateInvoiceColumn) = value
            End Set
        End Property
        
        Public Property center_GenerateDays() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_GenerateDaysColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_GenerateDaysColumn) = value
            End Set
        End Property
        
        Public Property center_Ticket() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_TicketColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_TicketColumn) = value
            End Set
        End Property
        
        Public Property center_Voucher() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_VoucherColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_VoucherColumn) = value
            End Set
        End Property
        
        Public Property center_InvoiceWithoutInsurance() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_InvoiceWithoutInsuranceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_InvoiceWithoutInsuranceColumn) = value
            End Set
        End Property
        
        Public Property center_DetailedAdvanceInvoice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_DetailedAdvanceInvoiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_DetailedAdvanceInvoiceColumn) = value
            End Set
        End Property
        
        Public Property center_InvoiceRequired() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_InvoiceRequiredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_InvoiceRequiredColumn) = value
            End Set
        End Property
        
        Public Property center_UniqueOrder() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_UniqueOrderColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_UniqueOrderColumn) = value
            End Set
        End Property
        
        Public Property center_UniqueOrderForm() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_UniqueOrderFormColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_UniqueOrderFormColumn) = value
            End Set
        End Property
        
        Public Property center_UniqueVoucher() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_UniqueVoucherColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_UniqueVoucherColumn) = value
            End Set
        End Property
        
        Public Property center_UniqueConfirmation() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_UniqueConfirmationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_UniqueConfirmationColumn) = value
            End Set
        End Property
        
        Public Property center_UniqueRequest() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_UniqueRequestColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_UniqueRequestColumn) = value
            End Set
        End Property
        
        Public Property center_CashReceiptandInvoice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_CashReceiptandInvoiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_CashReceiptandInvoiceColumn) = value
            End Set
        End Property
        
        Public Property center_InvoiceandCashReceipt() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_InvoiceandCashReceiptColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_InvoiceandCashReceiptColumn) = value
            End Set
        End Property
        
        Public Property center_ManualCashRegister() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ManualCashRegisterColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ManualCashRegisterColumn) = value
            End Set
        End Property
        
        Public Property center_CheckonInvoice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_CheckonInvoiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_CheckonInvoiceColumn) = value
            End Set
        End Property
        
        Public Property center_PackageWithGeneralProfit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_PackageWithGeneralProfitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_PackageWithGeneralProfitColumn) = value
            End Set
        End Property
        
        Public Property center_NonPackageWithGeneralProfit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_NonPackageWithGeneralProfitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_NonPackageWithGeneralProfitColumn) = value
            End Set
        End Property
        
        Public Property center_PackageDiscount() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_PackageDiscountColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_PackageDiscountColumn) = value
            End Set
        End Property
        
        Public Property center_PaySupplierAfterConfirmed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_PaySupplierAfterConfirmedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_PaySupplierAfterConfirmedColumn) = value
            End Set
        End Property
        
        Public Property center_CurrencyRateImport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_CurrencyRateImportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_CurrencyRateImportColumn) = value
            End Set
        End Property
        
        Public Property center_ReservationStornoInvoiceAdvance() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ReservationStornoInvoiceAdvanceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ReservationStornoInvoiceAdvanceColumn) = value
            End Set
        End Property
        
        Public Property center_ReservationStornoInvoice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ReservationStornoInvoiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ReservationStornoInvoiceColumn) = value
            End Set
        End Property
        
        Public Property center_GenerateAdvanceInvoice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_GenerateAdvanceInvoiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_GenerateAdvanceInvoiceColumn) = value
            End Set
        End Property
        
        Public Property center_ModulesCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ModulesCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ModulesCodeColumn) = value
            End Set
        End Property
        
        Public Property center_EventLogMonth() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_EventLogMonthColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_EventLogMonthColumn) = value
            End Set
        End Property
        
        Public Property center_tokeninvtype_UniId() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_tokeninvtype_UniIdColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_tokeninvtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property center_StornoAddReq() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_StornoAddReqColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_StornoAddReqColumn) = value
            End Set
        End Property
        
        Public Property center_DutyNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_DutyNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_DutyNumberColumn) = value
            End Set
        End Property
        
        Public Property center_Collateral() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_CollateralColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_CollateralColumn) = value
            End Set
        End Property
        
        Public Property center_ProxyHost() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ProxyHostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ProxyHostColumn) = value
            End Set
        End Property
        
        Public Property center_ProxyPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ProxyPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ProxyPortColumn) = value
            End Set
        End Property
        
        Public Property center_ProxyLogin() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ProxyLoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ProxyLoginColumn) = value
            End Set
        End Property
        
        Public Property center_ProxyPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ProxyPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ProxyPasswordColumn) = value
            End Set
        End Property
        
        Public Property center_FlightTicketImport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_FlightTicketImportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_FlightTicketImportColumn) = value
            End Set
        End Property
        
        Public Property center_UpdateDir() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_UpdateDirColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_UpdateDirColumn) = value
            End Set
        End Property
        
        Public Property center_TokenCode() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_TokenCodeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_TokenCodeColumn) = value
            End Set
        End Property
        
        Public Property center_IndividualCatalogCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_IndividualCatalogCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_IndividualCatalogCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
