Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istCenterRow
        Inherits Global.System.Data.DataRow
        
        Public Property center_ReservationRetro() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ReservationRetroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ReservationRetroColumn) = value
            End Set
        End Property
        
        Public Property center_InvoiceClientTransfer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_InvoiceClientTransferColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_InvoiceClientTransferColumn) = value
            End Set
        End Property
        
        Public Property center_StornoInvoiceOnResMod() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_StornoInvoiceOnResModColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_StornoInvoiceOnResModColumn) = value
            End Set
        End Property
        
        Public Property center_PaymentDeadlineText() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_PaymentDeadlineTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_PaymentDeadlineTextColumn) = value
            End Set
        End Property
        
        Public Property center_InsuranceInvoiceCopy() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_InsuranceInvoiceCopyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_InsuranceInvoiceCopyColumn) = value
            End Set
        End Property
        
        Public Property center_MediaOnReports() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_MediaOnReportsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_MediaOnReportsColumn) = value
            End Set
        End Property
        
        Public Property center_FlightTicketInvoicing() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_FlightTicketInvoicingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_FlightTicketInvoicingColumn) = value
            End Set
        End Property
        
        Public Property center_StornoDays() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_StornoDaysColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_StornoDaysColumn) = value
            End Set
        End Property
        
        Public Property center_PaqReqUseContractPrice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_PaqReqUseContractPriceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_PaqReqUseContractPriceColumn) = value
            End Set
        End Property
        
        Public Property center_StornoMustPrint() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_StornoMustPrintColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_StornoMustPrintColumn) = value
            End Set
        End Property
        
        Public Property center_TopMargin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_TopMarginColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_TopMarginColumn) = value
            End Set
        End Property
        
        Public Property center_BottomMargin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_BottomMarginColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_BottomMarginColumn) = value
            End Set
        End Property
        
        Public Property center_LeftMargin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_LeftMarginColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_LeftMarginColumn) = value
            End Set
        End Property
        
        Public Property center_RightMargin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_RightMarginColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_RightMarginColumn) = value
            End Set
        End Property
        
        Public Property center_VoucherDouble() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_VoucherDoubleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_VoucherDoubleColumn) = value
            End Set
        End Property
        
        Public Function Iscenter_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_SysActiveColumn)
        End Function
        
        Public Sub Setcenter_SysActiveNull()
            Me(Me.tableistCenter.center_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_MiteNia_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_MiteNia_UniIdColumn)
        End Function
        
        Public Sub Setcenter_MiteNia_UniIdNull()
            Me(Me.tableistCenter.center_MiteNia_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_trag_UniIdColumn)
        End Function
        
        Public Sub Setcenter_trag_UniIdNull()
            Me(Me.tableistCenter.center_trag_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_NameColumn)
        End Function
        
        Public Sub Setcenter_NameNull()
            Me(Me.tableistCenter.center_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_ShortNameNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ShortNameColumn)
        End Function
        
        Public Sub Setcenter_ShortNameNull()
            Me(Me.tableistCenter.center_ShortNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PostCodeColumn)
        End Function
        
        Public Sub Setcenter_PostCodeNull()
            Me(Me.tableistCenter.center_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_CityNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CityColumn)
        End Function
        
        Public Sub Setcenter_CityNull()
            Me(Me.tableistCenter.center_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_AddressNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_AddressColumn)
        End Function
        
        Public Sub Setcenter_AddressNull()
            Me(Me.tableistCenter.center_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_CountryNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CountryColumn)
        End Function
        
        Public Sub Setcenter_CountryNull()
            Me(Me.tableistCenter.center_CountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_BillPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_BillPostCodeColumn)
        End Function
        
        Public Sub Setcenter_BillPostCodeNull()
            Me(Me.tableistCenter.center_BillPostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_BillCityNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_BillCityColumn)
        End Function
        
        Public Sub Setcenter_BillCityNull()
            Me(Me.tableistCenter.center_BillCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_BillAddressNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_BillAddressColumn)
        End Function
        
        Public Sub Setcenter_BillAddressNull()
            Me(Me.tableistCenter.center_BillAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_TelephoneNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_TelephoneColumn)
        End Function
        
        Public Sub Setcenter_TelephoneNull()
            Me(Me.tableistCenter.center_TelephoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_FaxNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FaxColumn)
        End Function
        
        Public Sub Setcenter_FaxNull()
            Me(Me.tableistCenter.center_FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_EmailNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_EmailColumn)
        End Function
        
        Public Sub Setcenter_EmailNull()
            Me(Me.tableistCenter.center_EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_WebNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_WebColumn)
        End Function
        
        Public Sub Setcenter_WebNull()
            Me(Me.tableistCenter.center_WebColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_TaxNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_TaxNumberColumn)
        End Function
        
        Public Sub Setcenter_TaxNumberNull()
            Me(Me.tableistCenter.center_TaxNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_EUTaxNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_EUTaxNumberColumn)
        End Function
        
        Public Sub Setcenter_EUTaxNumberNull()
            Me(Me.tableistCenter.center_EUTaxNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_LicenceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_LicenceColumn)
        End Function
        
        Public Sub Setcenter_LicenceNull()
            Me(Me.tableistCenter.center_LicenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_DateNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_DateColumn)
        End Function
        
        Public Sub Setcenter_DateNull()
            Me(Me.tableistCenter.center_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_InvoiceCopyNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceCopyColumn)
        End Function
        
        Public Sub Setcenter_InvoiceCopyNull()
            Me(Me.tableistCenter.center_InvoiceCopyColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_InvoiceDeadLineNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceDeadLineColumn)
        End Function
        
        Public Sub Setcenter_InvoiceDeadLineNull()
            Me(Me.tableistCenter.center_InvoiceDeadLineColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_GeneralProfitNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_GeneralProfitColumn)
        End Function
        
        Public Sub Setcenter_GeneralProfitNull()
            Me(Me.tableistCenter.center_GeneralProfitColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_ModifyFeeNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ModifyFeeColumn)
        End Function
        
        Public Sub Setcenter_ModifyFeeNull()
            Me(Me.tableistCenter.center_ModifyFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_CancelFeeNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CancelFeeColumn)
        End Function
        
        Public Sub Setcenter_CancelFeeNull()
            Me(Me.tableistCenter.center_CancelFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_StornoFeeNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoFeeColumn)
        End Function
        
        Public Sub Setcenter_StornoFeeNull()
            Me(Me.tableistCenter.center_StornoFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_StornoNoneNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoNoneColumn)
        End Function
        
        Public Sub Setcenter_StornoNoneNull()
            Me(Me.tableistCenter.center_StornoNoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_StornoIncNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoIncColumn)
        End Function
        
        Public Sub Setcenter_StornoIncNull()
            Me(Me.tableistCenter.center_StornoIncColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_StornoAddNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoAddColumn)
        End Function
        
        Public Sub Setcenter_StornoAddNull()
            Me(Me.tableistCenter.center_StornoAddColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_StornoDateFromNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoDateFromColumn)
        End Function
        
        Public Sub Setcenter_StornoDateFromNull()
            Me(Me.tableistCenter.center_StornoDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_CurrencyEnabledNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CurrencyEnabledColumn)
        End Function
        
        Public Sub Setcenter_CurrencyEnabledNull()
            Me(Me.tableistCenter.center_CurrencyEnabledColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_ReceiptRequiredNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ReceiptRequiredColumn)
        End Function
        
        Public Sub Setcenter_ReceiptRequiredNull()
            Me(Me.tableistCenter.center_ReceiptRequiredColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_DetailedInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_DetailedInvoiceColumn)
        End Function
        
        Public Sub Setcenter_DetailedInvoiceNull()
            Me(Me.tableistCenter.center_DetailedInvoiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_ShowPaymentInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ShowPaymentInvoiceColumn)
        End Function
        
        Public Sub Setcenter_ShowPaymentInvoiceNull()
            Me(Me.tableistCenter.center_ShowPaymentInvoiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_ShowMiteNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ShowMiteColumn)
        End Function
        
        Public Sub Setcenter_ShowMiteNull()
            Me(Me.tableistCenter.center_ShowMiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_defaultcurrency_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_defaultcurrency_UniIdColumn)
        End Function
        
        Public Sub Setcenter_defaultcurrency_UniIdNull()
            Me(Me.tableistCenter.center_defaultcurrency_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_bookkeeper_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_bookkeeper_UniIdColumn)
        End Function
        
        Public Sub Setcenter_bookkeeper_UniIdNull()
            Me(Me.tableistCenter.center_bookkeeper_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_QUALARAFilePathNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_QUALARAFilePathColumn)
        End Function
        
        Public Sub Setcenter_QUALARAFilePathNull()
            Me(Me.tableistCenter.center_QUALARAFilePathColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_NUraIPNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_NUraIPColumn)
        End Function
        
        Public Sub Setcenter_NUraIPNull()
            Me(Me.tableistCenter.center_NUraIPColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_NALoginNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_NALoginColumn)
        End Function
        
        Public Sub Setcenter_NALoginNull()
            Me(Me.tableistCenter.center_NALoginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_NAPasswordNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_NAPasswordColumn)
        End Function
        
        Public Sub Setcenter_NAPasswordNull()
            Me(Me.tableistCenter.center_NAPasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_FinancialCloseNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FinancialCloseColumn)
        End Function
        
        Public Sub Setcenter_FinancialCloseNull()
            Me(Me.tableistCenter.center_FinancialCloseColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_CompanyLogoNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CompanyLogoColumn)
        End Function
        
        Public Sub Setcenter_CompanyLogoNull()
            Me(Me.tableistCenter.center_CompanyLogoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_LockNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_LockColumn)
        End Function
        
        Public Sub Setcenter_LockNull()
            Me(Me.tableistCenter.center_LockColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_VersionMajorNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_VersionMajorColumn)
        End Function
        
        Public Sub Setcenter_VersionMajorNull()
            Me(Me.tableistCenter.center_VersionMajorColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_VersionMinorNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_VersionMinorColumn)
        End Function
        
        Public Sub Setcenter_VersionMinorNull()
            Me(Me.tableistCenter.center_VersionMinorColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_VersionBuildNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_VersionBuildColumn)
        End Function
        
        Public Sub Setcenter_VersionBuildNull()
            Me(Me.tableistCenter.center_VersionBuildColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_PdfFilesPathNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PdfFilesPathColumn)
        End Function
        
        Public Sub Setcenter_PdfFilesPathNull()
            Me(Me.tableistCenter.center_PdfFilesPathColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_BookKeepingMarkDeliveredNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_BookKeepingMarkDeliveredColumn)
        End Function
        
        Public Sub Setcenter_BookKeepingMarkDeliveredNull()
            Me(Me.tableistCenter.center_BookKeepingMarkDeliveredColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_UsePartnerBookingCodeNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_UsePartnerBookingCodeColumn)
        End Function
        
        Public Sub Setcenter_UsePartnerBookingCodeNull()
            Me(Me.tableistCenter.center_UsePartnerBookingCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_InvoiceAdvanceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceAdvanceColumn)
        End Function
        
        Public Sub Setcenter_InvoiceAdvanceNull()
            Me(Me.tableistCenter.center_InvoiceAdvanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_InvoicePaymentrequestNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoicePaymentrequestColumn)
        End Function
        
        Public Sub Setcenter_InvoicePaymentrequestNull()
            Me(Me.tableistCenter.center_InvoicePaymentrequestColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_InvoiceOppressNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceOppressColumn)
        End Function
        
        Public Sub Setcenter_InvoiceOppressNull()
            Me(Me.tableistCenter.center_InvoiceOppressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_InvoiceNumberYearlyNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceNumberYearlyColumn)
        End Function
        
        Public Sub Setcenter_InvoiceNumberYearlyNull()
            Me(Me.tableistCenter.center_InvoiceNumberYearlyColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_CashReceiptNumberYearlyNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CashReceiptNumberYearlyColumn)
        End Function
        
        Public Sub Setcenter_CashReceiptNumberYearlyNull()
            Me(Me.tableistCenter.center_CashReceiptNumberYearlyColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_FinancialCloseDateNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FinancialCloseDateColumn)
        End Function
        
        Public Sub Setcenter_FinancialCloseDateNull()
            Me(Me.tableistCenter.center_FinancialCloseDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_InvoiceMarginNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceMarginColumn)
        End Function
        
        Public Sub Setcenter_InvoiceMarginNull()
            Me(Me.tableistCenter.center_InvoiceMarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_ClientCodeIsNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ClientCodeIsNumberColumn)
        End Function
        
        Public Sub Setcenter_ClientCodeIsNumberNull()
            Me(Me.tableistCenter.center_ClientCodeIsNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_DefaultSupplierCurrency_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_DefaultSupplierCurrency_UniIdColumn)
        End Function
        
        Public Sub Setcenter_DefaultSupplierCurrency_UniIdNull()
            Me(Me.tableistCenter.center_DefaultSupplierCurrency_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_ReservationDeadlineNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ReservationDeadlineColumn)
        End Function
        
        Public Sub Setcenter_ReservationDeadlineNull()
            Me(Me.tableistCenter.center_ReservationDeadlineColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_ReservationConditionalNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ReservationConditionalColumn)
        End Function
        
        Public Sub Setcenter_ReservationConditionalNull()
            Me(Me.tableistCenter.center_ReservationConditionalColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_ReservationMaxLengthNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ReservationMaxLengthColumn)
        End Function
        
        Public Sub Setcenter_ReservationMaxLengthNull()
            Me(Me.tableistCenter.center_ReservationMaxLengthColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
