Partial Public Class CenterDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istCenterRow
        Inherits Global.System.Data.DataRow
        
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
        
        Public Property center_StornoDays() As Short
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_StornoDaysColumn),Short)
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
        
        Public Property center_TransDayDiff() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_TransDayDiffColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_TransDayDiffColumn) = value
            End Set
        End Property
        
        Public Property center_FTinvoiceNumber() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_FTinvoiceNumberColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_FTinvoiceNumberColumn) = value
            End Set
        End Property
        
        Public Property center_FTinvoicePassanger() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_FTinvoicePassangerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_FTinvoicePassangerColumn) = value
            End Set
        End Property
        
        Public Property center_FTinvoiceRealizeService() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_FTinvoiceRealizeServiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_FTinvoiceRealizeServiceColumn) = value
            End Set
        End Property
        
        Public Property center_FTinvoicePretence() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_FTinvoicePretenceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_FTinvoicePretenceColumn) = value
            End Set
        End Property
        
        Public Property center_FTinvoiceAsk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_FTinvoiceAskColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_FTinvoiceAskColumn) = value
            End Set
        End Property
        
        Public Property center_FTRegFeeToPrice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_FTRegFeeToPriceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_FTRegFeeToPriceColumn) = value
            End Set
        End Property
        
        Public Property center_FTRegFeeToTAX() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_FTRegFeeToTAXColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_FTRegFeeToTAXColumn) = value
            End Set
        End Property
        
        Public Property center_FTRegFeeSeparate() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_FTRegFeeSeparateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_FTRegFeeSeparateColumn) = value
            End Set
        End Property
        
        Public Property center_ftpricerealserv_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ftpricerealserv_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ftpricerealserv_TechIdColumn) = value
            End Set
        End Property
        
        Public Property center_fttaxrealserv_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_fttaxrealserv_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_fttaxrealserv_TechIdColumn) = value
            End Set
        End Property
        
        Public Property center_ftregfeerealserv_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ftregfeerealserv_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ftregfeerealserv_TechIdColumn) = value
            End Set
        End Property
        
        Public Property center_fthandlingfeerealserv_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_fthandlingfeerealserv_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_fthandlingfeerealserv_TechIdColumn) = value
            End Set
        End Property
        
        Public Property center_InvoiceInHeader() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_InvoiceInHeaderColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_InvoiceInHeaderColumn) = value
            End Set
        End Property
        
        Public Property center_ServiceCommentOnContract() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ServiceCommentOnContractColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ServiceCommentOnContractColumn) = value
            End Set
        End Property
        
        Public Property center_CheckSupplierNumber() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_CheckSupplierNumberColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_CheckSupplierNumberColumn) = value
            End Set
        End Property
        
        Public Property center_Accompic_Url() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_Accompic_UrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_Accompic_UrlColumn) = value
            End Set
        End Property
        
        Public Property center_PaypromptTextOnReservation() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_PaypromptTextOnReservationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_PaypromptTextOnReservationColumn) = value
            End Set
        End Property
        
        Public Property center_inv_PriceIsZero() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_inv_PriceIsZeroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_inv_PriceIsZeroColumn) = value
            End Set
        End Property
        
        Public Property center_GenerateInvoiceWithBrokerage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_GenerateInvoiceWithBrokerageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_GenerateInvoiceWithBrokerageColumn) = value
            End Set
        End Property
        
        Public Property center_tokenstat_UniId_OnInvoice() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_tokenstat_UniId_OnInvoiceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_tokenstat_UniId_OnInvoiceColumn) = value
            End Set
        End Property
        
        Public Property center_tokenstat_UniId_OnReceipt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_tokenstat_UniId_OnReceiptColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_tokenstat_UniId_OnReceiptColumn) = value
            End Set
        End Property
        
        Public Property center_FTInvoiceRoute() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_FTInvoiceRouteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_FTInvoiceRouteColumn) = value
            End Set
        End Property
        
        Public Property center_FTInvoiceComment() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_FTInvoiceCommentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_FTInvoiceCommentColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
