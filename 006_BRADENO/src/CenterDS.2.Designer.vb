Imports System
Imports System.Data


Partial Public Class CenterDS
    Inherits DataSet

    Partial Public Class istCenterDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Public Event istCenterRowChanged As istCenterRowChangeEventHandler

        Public Event istCenterRowChanging As istCenterRowChangeEventHandler

        Public Event istCenterRowDeleted As istCenterRowChangeEventHandler

        Public Event istCenterRowDeleting As istCenterRowChangeEventHandler

        Public Function NewistCenterRow() As istCenterRow
            Return CType(Me.NewRow, istCenterRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istCenterRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istCenterRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCenterRowChanged(Me, New istCenterRowChangeEvent(CType(e.Row, istCenterRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCenterRowChanging(Me, New istCenterRowChangeEvent(CType(e.Row, istCenterRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCenterRowDeleted(Me, New istCenterRowChangeEvent(CType(e.Row, istCenterRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCenterRowDeleting(Me, New istCenterRowChangeEvent(CType(e.Row, istCenterRow), e.Action))
        End Sub

        Public Sub RemoveistCenterRow(ByVal row As istCenterRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class istCenterRow
        Inherits DataRow

        Private tableistCenter As istCenterDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCenter = CType(Me.Table, istCenterDataTable)
        End Sub

        Public Property center_UniId() As Integer
            Get
                Return CType(Me(Me.tableistCenter.center_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistCenter.center_UniIdColumn) = Value
            End Set
        End Property

        Public Property center_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistCenter.center_TechIdColumn) = Value
            End Set
        End Property

        Public Property center_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_SysActiveColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistCenter.center_SysActiveColumn) = Value
            End Set
        End Property

        Public Property center_MiteNia_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_MiteNia_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistCenter.center_MiteNia_UniIdColumn) = Value
            End Set
        End Property

        Public Property center_trag_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_trag_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistCenter.center_trag_UniIdColumn) = Value
            End Set
        End Property

        Public Property center_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_NameColumn) = Value
            End Set
        End Property

        Public Property center_ShortName() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_ShortNameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_ShortNameColumn) = Value
            End Set
        End Property

        Public Property center_PostCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_PostCodeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_PostCodeColumn) = Value
            End Set
        End Property

        Public Property center_City() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_CityColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_CityColumn) = Value
            End Set
        End Property

        Public Property center_Address() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_AddressColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_AddressColumn) = Value
            End Set
        End Property

        Public Property center_Country() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_CountryColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_CountryColumn) = Value
            End Set
        End Property

        Public Property center_BillPostCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_BillPostCodeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_BillPostCodeColumn) = Value
            End Set
        End Property

        Public Property center_BillCity() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_BillCityColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_BillCityColumn) = Value
            End Set
        End Property

        Public Property center_BillAddress() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_BillAddressColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_BillAddressColumn) = Value
            End Set
        End Property

        Public Property center_Telephone() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_TelephoneColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_TelephoneColumn) = Value
            End Set
        End Property

        Public Property center_Fax() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_FaxColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_FaxColumn) = Value
            End Set
        End Property

        Public Property center_Email() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_EmailColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_EmailColumn) = Value
            End Set
        End Property

        Public Property center_Web() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_WebColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_WebColumn) = Value
            End Set
        End Property

        Public Property center_TaxNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_TaxNumberColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_TaxNumberColumn) = Value
            End Set
        End Property

        Public Property center_EUTaxNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_EUTaxNumberColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_EUTaxNumberColumn) = Value
            End Set
        End Property

        Public Property center_Licence() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_LicenceColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_LicenceColumn) = Value
            End Set
        End Property

        Public Property center_Date() As Date
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_DateColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableistCenter.center_DateColumn) = Value
            End Set
        End Property

        Public Property center_InvoiceCopy() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_InvoiceCopyColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistCenter.center_InvoiceCopyColumn) = Value
            End Set
        End Property

        Public Property center_InvoiceDeadLine() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_InvoiceDeadLineColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistCenter.center_InvoiceDeadLineColumn) = Value
            End Set
        End Property

        Public Property center_GeneralProfit() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_GeneralProfitColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableistCenter.center_GeneralProfitColumn) = Value
            End Set
        End Property

        Public Property center_ModifyFee() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_ModifyFeeColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableistCenter.center_ModifyFeeColumn) = Value
            End Set
        End Property

        Public Property center_CancelFee() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_CancelFeeColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableistCenter.center_CancelFeeColumn) = Value
            End Set
        End Property

        Public Property center_StornoFee() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_StornoFeeColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableistCenter.center_StornoFeeColumn) = Value
            End Set
        End Property

        Public Property center_StornoNone() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_StornoNoneColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistCenter.center_StornoNoneColumn) = Value
            End Set
        End Property

        Public Property center_StornoInc() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_StornoIncColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistCenter.center_StornoIncColumn) = Value
            End Set
        End Property

        Public Property center_StornoAdd() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_StornoAddColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistCenter.center_StornoAddColumn) = Value
            End Set
        End Property

        Public Property center_StornoDateFrom() As Date
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_StornoDateFromColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableistCenter.center_StornoDateFromColumn) = Value
            End Set
        End Property

        Public Property center_CurrencyEnabled() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_CurrencyEnabledColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistCenter.center_CurrencyEnabledColumn) = Value
            End Set
        End Property

        Public Property center_ReceiptRequired() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_ReceiptRequiredColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistCenter.center_ReceiptRequiredColumn) = Value
            End Set
        End Property

        Public Property center_DetailedInvoice() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_DetailedInvoiceColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistCenter.center_DetailedInvoiceColumn) = Value
            End Set
        End Property

        Public Property center_ShowPaymentInvoice() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_ShowPaymentInvoiceColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistCenter.center_ShowPaymentInvoiceColumn) = Value
            End Set
        End Property

        Public Property center_ShowMite() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_ShowMiteColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistCenter.center_ShowMiteColumn) = Value
            End Set
        End Property

        Public Property center_defaultcurrency_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_defaultcurrency_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistCenter.center_defaultcurrency_UniIdColumn) = Value
            End Set
        End Property

        Public Property center_bookkeeper_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_bookkeeper_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistCenter.center_bookkeeper_UniIdColumn) = Value
            End Set
        End Property

        Public Property center_QUALARAFilePath() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_QUALARAFilePathColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_QUALARAFilePathColumn) = Value
            End Set
        End Property

        Public Property center_NUraIP() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_NUraIPColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_NUraIPColumn) = Value
            End Set
        End Property

        Public Property center_NALogin() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_NALoginColumn), Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Byte())
                Me(Me.tableistCenter.center_NALoginColumn) = Value
            End Set
        End Property

        Public Property center_NAPassword() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_NAPasswordColumn), Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Byte())
                Me(Me.tableistCenter.center_NAPasswordColumn) = Value
            End Set
        End Property

        Public Property center_FinancialClose() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_FinancialCloseColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistCenter.center_FinancialCloseColumn) = Value
            End Set
        End Property

        Public Property center_CompanyLogo() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_CompanyLogoColumn), Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Byte())
                Me(Me.tableistCenter.center_CompanyLogoColumn) = Value
            End Set
        End Property

        Public Property center_Lock() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_LockColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistCenter.center_LockColumn) = Value
            End Set
        End Property

        Public Property center_VersionMajor() As Byte
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_VersionMajorColumn), Byte)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Byte)
                Me(Me.tableistCenter.center_VersionMajorColumn) = Value
            End Set
        End Property

    End Class

End Class
