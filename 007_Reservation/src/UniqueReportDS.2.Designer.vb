Option Strict Off
Option Explicit On

Partial Public Class UniqueReportDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istCenterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event istCenterRowDeleted As istCenterRowChangeEventHandler
        
        Public Event istCenterRowDeleting As istCenterRowChangeEventHandler
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCenterRowDeleted(Me, New istCenterRowChangeEvent(CType(e.Row,istCenterRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCenterRowDeleting(Me, New istCenterRowChangeEvent(CType(e.Row,istCenterRow), e.Action))
        End Sub
        
        Public Sub RemoveistCenterRow(ByVal row As istCenterRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class istCenterRow
        Inherits Global.System.Data.DataRow
        
        Private tableistCenter As istCenterDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCenter = CType(Me.Table,istCenterDataTable)
        End Sub
        
        Public Property center_UniId() As Integer
            Get
                Return CType(Me(Me.tableistCenter.center_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistCenter.center_UniIdColumn) = value
            End Set
        End Property
        
        Public Property center_TechId() As Integer
            Get
                Return CType(Me(Me.tableistCenter.center_TechIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistCenter.center_TechIdColumn) = value
            End Set
        End Property
        
        Public Property center_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_SysActiveColumn) = value
            End Set
        End Property
        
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
        
        Public Property center_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_NameColumn) = value
            End Set
        End Property
        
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
        
        Public Property center_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property center_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_CityColumn) = value
            End Set
        End Property
        
        Public Property center_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_AddressColumn) = value
            End Set
        End Property
        
        Public Property center_Country() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_CountryColumn) = value
            End Set
        End Property
        
        Public Property center_BillPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_BillPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_BillPostCodeColumn) = value
            End Set
        End Property
        
        Public Property center_BillCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_BillCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_BillCityColumn) = value
            End Set
        End Property
        
        Public Property center_BillAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_BillAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_BillAddressColumn) = value
            End Set
        End Property
        
        Public Property center_Telephone() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_TelephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_TelephoneColumn) = value
            End Set
        End Property
        
        Public Property center_Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_FaxColumn) = value
            End Set
        End Property
        
        Public Property center_Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_EmailColumn) = value
            End Set
        End Property
        
        Public Property center_Web() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_WebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_WebColumn) = value
            End Set
        End Property
        
        Public Property center_TaxNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_TaxNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_TaxNumberColumn) = value
            End Set
        End Property
        
        Public Property center_EUTaxNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_EUTaxNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_EUTaxNumberColumn) = value
            End Set
        End Property
        
        Public Property center_Licence() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_LicenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_LicenceColumn) = value
            End Set
        End Property
        
        Public Property center_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_DateColumn) = value
            End Set
        End Property
        
        Public Property center_InvoiceCopy() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_InvoiceCopyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_InvoiceCopyColumn) = value
            End Set
        End Property
        
        Public Property center_InvoiceDeadLine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_InvoiceDeadLineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_InvoiceDeadLineColumn) = value
            End Set
        End Property
        
        Public Property center_GeneralProfit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_GeneralProfitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_GeneralProfitColumn) = value
            End Set
        End Property
        
        Public Property center_ModifyFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ModifyFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ModifyFeeColumn) = value
            End Set
        End Property
        
        Public Property center_CancelFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_CancelFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_CancelFeeColumn) = value
            End Set
        End Property
        
        Public Property center_StornoFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_StornoFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_StornoFeeColumn) = value
            End Set
        End Property
        
        Public Property center_StornoNone() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_StornoNoneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_StornoNoneColumn) = value
            End Set
        End Property
        
        Public Property center_StornoInc() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_StornoIncColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_StornoIncColumn) = value
            End Set
        End Property
        
        Public Property center_StornoAdd() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_StornoAddColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_StornoAddColumn) = value
            End Set
        End Property
        
        Public Property center_StornoDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_StornoDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_StornoDateFromColumn) = value
            End Set
        End Property
        
        Public Property center_CurrencyEnabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_CurrencyEnabledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_CurrencyEnabledColumn) = value
            End Set
        End Property
        
        Public Property center_ReceiptRequired() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ReceiptRequiredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ReceiptRequiredColumn) = value
            End Set
        End Property
        
        Public Property center_DetailedInvoice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_DetailedInvoiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_DetailedInvoiceColumn) = value
            End Set
        End Property
        
        Public Property center_ShowPaymentInvoice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ShowPaymentInvoiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ShowPaymentInvoiceColumn) = value
            End Set
        End Property
        
        Public Property center_ShowMite() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ShowMiteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ShowMiteColumn) = value
            End Set
        End Property
        
        Public Property center_defaultcurrency_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_defaultcurrency_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_defaultcurrency_UniIdColumn) = value
            End Set
        End Property
        
        Public Property center_bookkeeper_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_bookkeeper_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_bookkeeper_UniIdColumn) = value
            End Set
        End Property
        
        Public Property center_QUALARAFilePath() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_QUALARAFilePathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_QUALARAFilePathColumn) = value
            End Set
        End Property
        
        Public Property center_NUraIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_NUraIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_NUraIPColumn) = value
            End Set
        End Property
        
        Public Property center_NALogin() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_NALoginColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_NALoginColumn) = value
            End Set
        End Property
        
        Public Property center_NAPassword() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_NAPasswordColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_NAPasswordColumn) = value
            End Set
        End Property
        
        Public Property center_FinancialClose() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_FinancialCloseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_FinancialCloseColumn) = value
            End Set
        End Property
        
        Public Property center_CompanyLogo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_CompanyLogoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_CompanyLogoColumn) = value
            End Set
        End Property
        
        Public Property center_Lock() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_LockColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_LockColumn) = value
            End Set
        End Property
        
        Public Property center_VersionMajor() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_VersionMajorColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_VersionMajorColumn) = value
            End Set
        End Property
        
        Public Property center_VersionMinor() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_VersionMinorColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_VersionMinorColumn) = value
            End Set
        End Property
        
        Public Property center_VersionBuild() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_VersionBuildColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_VersionBuildColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
