Option Strict Off
Option Explicit On

Partial Public Class InvoiceDS
    Inherits Global.System.Data.DataSet

    Partial Public Class istCenterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Public Event istCenterRowChanged As istCenterRowChangeEventHandler

        Public Event istCenterRowChanging As istCenterRowChangeEventHandler

        Public Event istCenterRowDeleted As istCenterRowChangeEventHandler

        Public Event istCenterRowDeleting As istCenterRowChangeEventHandler

        Private columncenter_Name As Global.System.Data.DataColumn

        Private columncenter_PostCode As Global.System.Data.DataColumn

        Private columncenter_City As Global.System.Data.DataColumn

        Private columncenter_Address As Global.System.Data.DataColumn

        Private columncenter_Country As Global.System.Data.DataColumn

        Private columncenter_BillPostCode As Global.System.Data.DataColumn

        Private columncenter_BillCity As Global.System.Data.DataColumn

        Private columncenter_BillAddress As Global.System.Data.DataColumn

        Private columncenter_TaxNumber As Global.System.Data.DataColumn

        Private columncenter_EUTaxNumber As Global.System.Data.DataColumn

        Private columncenter_UniId As Global.System.Data.DataColumn

        Private columncenter_MediaOnReports As Global.System.Data.DataColumn

        Private columncenter_InvoiceDeadline As Global.System.Data.DataColumn

        Private columncenter_SysActive As Global.System.Data.DataColumn

        Private columncenter_Licence As Global.System.Data.DataColumn

        Private columncenter_Collateral As Global.System.Data.DataColumn

        Private columncenter_InvoiceInHeader As Global.System.Data.DataColumn

        Private columncenter_inv_PriceIsZero As Global.System.Data.DataColumn

        Private columncenter_trag_UniId As Global.System.Data.DataColumn

        Private columncenter_XAirplusTextOnInvoice As Global.System.Data.DataColumn

        Private columncenter_VATDetailVisible As Global.System.Data.DataColumn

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

        Friend ReadOnly Property center_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_UniId
            End Get
        End Property

        Friend ReadOnly Property center_MediaOnReportsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_MediaOnReports
            End Get
        End Property

        Friend ReadOnly Property center_InvoiceDeadlineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceDeadline
            End Get
        End Property

        Friend ReadOnly Property center_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_SysActive
            End Get
        End Property

        Friend ReadOnly Property center_LicenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Licence
            End Get
        End Property

        Friend ReadOnly Property center_CollateralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Collateral
            End Get
        End Property

        Friend ReadOnly Property center_InvoiceInHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceInHeader
            End Get
        End Property

        Friend ReadOnly Property center_inv_PriceIsZeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_inv_PriceIsZero
            End Get
        End Property

        Friend ReadOnly Property center_trag_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_trag_UniId
            End Get
        End Property

        Friend ReadOnly Property center_XAirplusTextOnInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_XAirplusTextOnInvoice
            End Get
        End Property

        Friend ReadOnly Property center_VATDetailVisibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_VATDetailVisible
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istCenterRow
            Get
                Return CType(Me.Rows(index), istCenterRow)
            End Get
        End Property

        Public Overloads Sub AddistCenterRow(ByVal row As istCenterRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddistCenterRow(ByVal center_Name As String, ByVal center_PostCode As String, ByVal center_City As String, ByVal center_Address As String, ByVal center_Country As String, ByVal center_BillPostCode As String, ByVal center_BillCity As String, ByVal center_BillAddress As String, ByVal center_TaxNumber As String, ByVal center_EUTaxNumber As String, ByVal center_UniId As Integer, ByVal center_MediaOnReports As Boolean, ByVal center_InvoiceDeadline As Integer, ByVal center_SysActive As Boolean, ByVal center_Licence As String, ByVal center_Collateral As String, ByVal center_InvoiceInHeader As Boolean, ByVal center_inv_PriceIsZero As Boolean, ByVal center_trag_UniId As Integer, ByVal center_XAirplusTextOnInvoice As String, ByVal center_VATDetailVisible As Boolean) As istCenterRow
            Dim rowistCenterRow As istCenterRow = CType(Me.NewRow, istCenterRow)
            Dim columnValuesArray() As Object = New Object() {center_Name, center_PostCode, center_City, center_Address, center_Country, center_BillPostCode, center_BillCity, center_BillAddress, center_TaxNumber, center_EUTaxNumber, center_UniId, center_MediaOnReports, center_InvoiceDeadline, center_SysActive, center_Licence, center_Collateral, center_InvoiceInHeader, center_inv_PriceIsZero, center_trag_UniId, center_XAirplusTextOnInvoice, center_VATDetailVisible}
            rowistCenterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistCenterRow)
            Return rowistCenterRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCenterDataTable = CType(MyBase.Clone, istCenterDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCenterDataTable
        End Function

        Friend Sub InitVars()
            Me.columncenter_Name = MyBase.Columns("center_Name")
            Me.columncenter_PostCode = MyBase.Columns("center_PostCode")
            Me.columncenter_City = MyBase.Columns("center_City")
            Me.columncenter_Address = MyBase.Columns("center_Address")
            Me.columncenter_Country = MyBase.Columns("center_Country")
            Me.columncenter_BillPostCode = MyBase.Columns("center_BillPostCode")
            Me.columncenter_BillCity = MyBase.Columns("center_BillCity")
            Me.columncenter_BillAddress = MyBase.Columns("center_BillAddress")
            Me.columncenter_TaxNumber = MyBase.Columns("center_TaxNumber")
            Me.columncenter_EUTaxNumber = MyBase.Columns("center_EUTaxNumber")
            Me.columncenter_UniId = MyBase.Columns("center_UniId")
            Me.columncenter_MediaOnReports = MyBase.Columns("center_MediaOnReports")
            Me.columncenter_InvoiceDeadline = MyBase.Columns("center_InvoiceDeadline")
            Me.columncenter_SysActive = MyBase.Columns("center_SysActive")
            Me.columncenter_Licence = MyBase.Columns("center_Licence")
            Me.columncenter_Collateral = MyBase.Columns("center_Collateral")
            Me.columncenter_InvoiceInHeader = MyBase.Columns("center_InvoiceInHeader")
            Me.columncenter_inv_PriceIsZero = MyBase.Columns("center_inv_PriceIsZero")
            Me.columncenter_trag_UniId = MyBase.Columns("center_trag_UniId")
            Me.columncenter_XAirplusTextOnInvoice = MyBase.Columns("center_XAirplusTextOnInvoice")
            Me.columncenter_VATDetailVisible = MyBase.Columns("center_VATDetailVisible")
        End Sub

        Private Sub InitClass()
            Me.columncenter_Name = New Global.System.Data.DataColumn("center_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Name)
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
            Me.columncenter_TaxNumber = New Global.System.Data.DataColumn("center_TaxNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_TaxNumber)
            Me.columncenter_EUTaxNumber = New Global.System.Data.DataColumn("center_EUTaxNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_EUTaxNumber)
            Me.columncenter_UniId = New Global.System.Data.DataColumn("center_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_UniId)
            Me.columncenter_MediaOnReports = New Global.System.Data.DataColumn("center_MediaOnReports", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_MediaOnReports)
            Me.columncenter_InvoiceDeadline = New Global.System.Data.DataColumn("center_InvoiceDeadline", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoiceDeadline)
            Me.columncenter_SysActive = New Global.System.Data.DataColumn("center_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_SysActive)
            Me.columncenter_Licence = New Global.System.Data.DataColumn("center_Licence", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Licence)
            Me.columncenter_Collateral = New Global.System.Data.DataColumn("center_Collateral", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Collateral)
            Me.columncenter_InvoiceInHeader = New Global.System.Data.DataColumn("center_InvoiceInHeader", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoiceInHeader)
            Me.columncenter_inv_PriceIsZero = New Global.System.Data.DataColumn("center_inv_PriceIsZero", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_inv_PriceIsZero)
            Me.columncenter_trag_UniId = New Global.System.Data.DataColumn("center_trag_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_trag_UniId)
            Me.columncenter_XAirplusTextOnInvoice = New Global.System.Data.DataColumn("center_XAirplusTextOnInvoice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_XAirplusTextOnInvoice)
            Me.columncenter_VATDetailVisible = New Global.System.Data.DataColumn("center_VATDetailVisible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_VATDetailVisible)
            Me.columncenter_trag_UniId.DefaultValue = CType(0, Integer)
            Me.columncenter_XAirplusTextOnInvoice.DefaultValue = ""
        End Sub

        Public Function NewistCenterRow() As istCenterRow
            Return CType(Me.NewRow, istCenterRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCenterRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCenterRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCenterRowChanged(Me, New istCenterRowChangeEvent(CType(e.Row, istCenterRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCenterRowChanging(Me, New istCenterRowChangeEvent(CType(e.Row, istCenterRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCenterRowDeleted(Me, New istCenterRowChangeEvent(CType(e.Row, istCenterRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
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
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class istCenterRow
        Inherits Global.System.Data.DataRow

        Private tableistCenter As istCenterDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCenter = CType(Me.Table, istCenterDataTable)
        End Sub

        Public Property center_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_NameColumn) = value
            End Set
        End Property

        Public Property center_PostCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_PostCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_PostCodeColumn) = value
            End Set
        End Property

        Public Property center_City() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_CityColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_CityColumn) = value
            End Set
        End Property

        Public Property center_Address() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_AddressColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_AddressColumn) = value
            End Set
        End Property

        Public Property center_Country() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_CountryColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_CountryColumn) = value
            End Set
        End Property

        Public Property center_BillPostCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_BillPostCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_BillPostCodeColumn) = value
            End Set
        End Property

        Public Property center_BillCity() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_BillCityColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_BillCityColumn) = value
            End Set
        End Property

        Public Property center_BillAddress() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_BillAddressColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_BillAddressColumn) = value
            End Set
        End Property

        Public Property center_TaxNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_TaxNumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_TaxNumberColumn) = value
            End Set
        End Property

        Public Property center_EUTaxNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_EUTaxNumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_EUTaxNumberColumn) = value
            End Set
        End Property

        Public Property center_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_UniIdColumn) = value
            End Set
        End Property

        Public Property center_MediaOnReports() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_MediaOnReportsColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_MediaOnReportsColumn) = value
            End Set
        End Property

        Public Property center_InvoiceDeadline() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_InvoiceDeadlineColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_InvoiceDeadlineColumn) = value
            End Set
        End Property

        Public Property center_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_SysActiveColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_SysActiveColumn) = value
            End Set
        End Property

        Public Property center_Licence() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_LicenceColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_LicenceColumn) = value
            End Set
        End Property

        Public Property center_Collateral() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_CollateralColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_CollateralColumn) = value
            End Set
        End Property

        Public Property center_InvoiceInHeader() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_InvoiceInHeaderColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_InvoiceInHeaderColumn) = value
            End Set
        End Property

        Public Property center_inv_PriceIsZero() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_inv_PriceIsZeroColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_inv_PriceIsZeroColumn) = value
            End Set
        End Property

        Public Property center_trag_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_trag_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_trag_UniIdColumn) = value
            End Set
        End Property

        Public Property center_XAirplusTextOnInvoice() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_XAirplusTextOnInvoiceColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_XAirplusTextOnInvoiceColumn) = value
            End Set
        End Property

        Public Property center_VATDetailVisible() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_VATDetailVisibleColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_VATDetailVisibleColumn) = value
            End Set
        End Property

        Public Function Iscenter_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_NameColumn)
        End Function

        Public Sub Setcenter_NameNull()
            Me(Me.tableistCenter.center_NameColumn) = Global.System.Convert.DBNull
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

        Public Function Iscenter_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_UniIdColumn)
        End Function

        Public Sub Setcenter_UniIdNull()
            Me(Me.tableistCenter.center_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_MediaOnReportsNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_MediaOnReportsColumn)
        End Function

        Public Sub Setcenter_MediaOnReportsNull()
            Me(Me.tableistCenter.center_MediaOnReportsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_InvoiceDeadlineNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceDeadlineColumn)
        End Function

        Public Sub Setcenter_InvoiceDeadlineNull()
            Me(Me.tableistCenter.center_InvoiceDeadlineColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_SysActiveColumn)
        End Function

        Public Sub Setcenter_SysActiveNull()
            Me(Me.tableistCenter.center_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_LicenceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_LicenceColumn)
        End Function

        Public Sub Setcenter_LicenceNull()
            Me(Me.tableistCenter.center_LicenceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_CollateralNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CollateralColumn)
        End Function

        Public Sub Setcenter_CollateralNull()
            Me(Me.tableistCenter.center_CollateralColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_InvoiceInHeaderNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceInHeaderColumn)
        End Function

        Public Sub Setcenter_InvoiceInHeaderNull()
            Me(Me.tableistCenter.center_InvoiceInHeaderColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_inv_PriceIsZeroNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_inv_PriceIsZeroColumn)
        End Function

    End Class

End Class
