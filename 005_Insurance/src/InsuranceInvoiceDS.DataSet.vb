' The typed DataSet of the insurance invoice screen (Finance daldelorInsuranceInvoice): the DataSet itself,
' the invoice detail and lookup tables the pieces InsuranceInvoiceDS*.vb lack, and the table members those
' pieces leave out.
Partial Public Class InsuranceInvoiceDS
    Inherits DataSet

    Private tableisvInsuranceInvoice As isvInsuranceInvoiceDataTable
    Private tableistInsuranceInvoiceDetail As istInsuranceInvoiceDetailDataTable
    Private tableistCountry As istCountryDataTable
    Private tableistUser As istUserDataTable
    Private tableistOffice As istOfficeDataTable
    Private tableistPaymentMode As istPaymentModeDataTable
    Private tableistInsuranceCompany As istInsuranceCompanyDataTable
    Private tableistCity As istCityDataTable
    Private tableIssueNr As IssueNrDataTable

    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "InsuranceInvoiceDS"
        Me.Locale = New System.Globalization.CultureInfo("hu-HU")
        Me.tableisvInsuranceInvoice = New isvInsuranceInvoiceDataTable()
        MyBase.Tables.Add(Me.tableisvInsuranceInvoice)
        Me.tableistInsuranceInvoiceDetail = New istInsuranceInvoiceDetailDataTable()
        MyBase.Tables.Add(Me.tableistInsuranceInvoiceDetail)
        Me.tableistCountry = New istCountryDataTable()
        MyBase.Tables.Add(Me.tableistCountry)
        Me.tableistUser = New istUserDataTable()
        MyBase.Tables.Add(Me.tableistUser)
        Me.tableistOffice = New istOfficeDataTable()
        MyBase.Tables.Add(Me.tableistOffice)
        Me.tableistPaymentMode = New istPaymentModeDataTable()
        MyBase.Tables.Add(Me.tableistPaymentMode)
        Me.tableistInsuranceCompany = New istInsuranceCompanyDataTable()
        MyBase.Tables.Add(Me.tableistInsuranceCompany)
        Me.tableistCity = New istCityDataTable()
        MyBase.Tables.Add(Me.tableistCity)
        Me.tableIssueNr = New IssueNrDataTable()
        MyBase.Tables.Add(Me.tableIssueNr)
    End Sub

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property isvInsuranceInvoice() As isvInsuranceInvoiceDataTable
        Get
            Return Me.tableisvInsuranceInvoice
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istInsuranceInvoiceDetail() As istInsuranceInvoiceDetailDataTable
        Get
            Return Me.tableistInsuranceInvoiceDetail
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istCountry() As istCountryDataTable
        Get
            Return Me.tableistCountry
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istUser() As istUserDataTable
        Get
            Return Me.tableistUser
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istOffice() As istOfficeDataTable
        Get
            Return Me.tableistOffice
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istPaymentMode() As istPaymentModeDataTable
        Get
            Return Me.tableistPaymentMode
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istInsuranceCompany() As istInsuranceCompanyDataTable
        Get
            Return Me.tableistInsuranceCompany
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istCity() As istCityDataTable
        Get
            Return Me.tableistCity
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property IssueNr() As IssueNrDataTable
        Get
            Return Me.tableIssueNr
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As InsuranceInvoiceDS = CType(MyBase.Clone, InsuranceInvoiceDS)
        cln.InitVars()
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tableisvInsuranceInvoice = CType(MyBase.Tables("isvInsuranceInvoice"), isvInsuranceInvoiceDataTable)
        If Not Me.tableisvInsuranceInvoice Is Nothing Then Me.tableisvInsuranceInvoice.InitVars()
        Me.tableistInsuranceInvoiceDetail = CType(MyBase.Tables("istInsuranceInvoiceDetail"), istInsuranceInvoiceDetailDataTable)
        If Not Me.tableistInsuranceInvoiceDetail Is Nothing Then Me.tableistInsuranceInvoiceDetail.InitVars()
        Me.tableistCountry = CType(MyBase.Tables("istCountry"), istCountryDataTable)
        If Not Me.tableistCountry Is Nothing Then Me.tableistCountry.InitVars()
        Me.tableistUser = CType(MyBase.Tables("istUser"), istUserDataTable)
        If Not Me.tableistUser Is Nothing Then Me.tableistUser.InitVars()
        Me.tableistOffice = CType(MyBase.Tables("istOffice"), istOfficeDataTable)
        If Not Me.tableistOffice Is Nothing Then Me.tableistOffice.InitVars()
        Me.tableistPaymentMode = CType(MyBase.Tables("istPaymentMode"), istPaymentModeDataTable)
        If Not Me.tableistPaymentMode Is Nothing Then Me.tableistPaymentMode.InitVars()
        Me.tableistInsuranceCompany = CType(MyBase.Tables("istInsuranceCompany"), istInsuranceCompanyDataTable)
        If Not Me.tableistInsuranceCompany Is Nothing Then Me.tableistInsuranceCompany.InitVars()
        Me.tableistCity = CType(MyBase.Tables("istCity"), istCityDataTable)
        If Not Me.tableistCity Is Nothing Then Me.tableistCity.InitVars()
        Me.tableIssueNr = CType(MyBase.Tables("IssueNr"), IssueNrDataTable)
        If Not Me.tableIssueNr Is Nothing Then Me.tableIssueNr.InitVars()
    End Sub

    Partial Public Class isvInsuranceInvoiceDataTable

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
        Private columninsinv_res_TechId As DataColumn
        Private columnKiallitasEv As DataColumn

        Public Event isvInsuranceInvoiceRowChanging As isvInsuranceInvoiceRowChangeEventHandler
        Public Event isvInsuranceInvoiceRowChanged As isvInsuranceInvoiceRowChangeEventHandler
        Public Event isvInsuranceInvoiceRowDeleting As isvInsuranceInvoiceRowChangeEventHandler
        Public Event isvInsuranceInvoiceRowDeleted As isvInsuranceInvoiceRowChangeEventHandler

        Friend Sub New()
            MyBase.New("isvInsuranceInvoice")
            Me.InitClass()
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As isvInsuranceInvoiceRow
            Get
                Return CType(Me.Rows(index), isvInsuranceInvoiceRow)
            End Get
        End Property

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

        Friend ReadOnly Property insinv_res_TechIdColumn() As DataColumn
            Get
                Return Me.columninsinv_res_TechId
            End Get
        End Property

        Friend ReadOnly Property KiallitasEvColumn() As DataColumn
            Get
                Return Me.columnKiallitasEv
            End Get
        End Property

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As isvInsuranceInvoiceDataTable = CType(MyBase.Clone, isvInsuranceInvoiceDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New isvInsuranceInvoiceDataTable()
        End Function

        Friend Sub InitVars()
            Me.columninsinv_UniId = MyBase.Columns("insinv_UniId")
            Me.columninsinv_SysActive = MyBase.Columns("insinv_SysActive")
            Me.columninsinv_Name = MyBase.Columns("insinv_Name")
            Me.columninsinv_Postcode = MyBase.Columns("insinv_Postcode")
            Me.columninsinv_City = MyBase.Columns("insinv_City")
            Me.columninsinv_Address = MyBase.Columns("insinv_Address")
            Me.columninsinv_country_UniId = MyBase.Columns("insinv_country_UniId")
            Me.columninsinv_MakeOutDate = MyBase.Columns("insinv_MakeOutDate")
            Me.columninsinv_FulfilmentDateFrom = MyBase.Columns("insinv_FulfilmentDateFrom")
            Me.columninsinv_FulfilmentDateTo = MyBase.Columns("insinv_FulfilmentDateTo")
            Me.columninsinv_DeadlineDate = MyBase.Columns("insinv_DeadlineDate")
            Me.columninsinv_PaymentDate = MyBase.Columns("insinv_PaymentDate")
            Me.columninsinv_StornoDate = MyBase.Columns("insinv_StornoDate")
            Me.columninsinv_Printed = MyBase.Columns("insinv_Printed")
            Me.columninsinv_PrintCount = MyBase.Columns("insinv_PrintCount")
            Me.columninsinv_Storno = MyBase.Columns("insinv_Storno")
            Me.columninsinv_Comment = MyBase.Columns("insinv_Comment")
            Me.columninsinv_StornoNumber = MyBase.Columns("insinv_StornoNumber")
            Me.columninsinv_Number = MyBase.Columns("insinv_Number")
            Me.columninsinv_office_TechId = MyBase.Columns("insinv_office_TechId")
            Me.columninsinv_user_TechId = MyBase.Columns("insinv_user_TechId")
            Me.columninsinv_payment_UniId = MyBase.Columns("insinv_payment_UniId")
            Me.columninsinv_Price = MyBase.Columns("insinv_Price")
            Me.columninsinv_insco_TechId = MyBase.Columns("insinv_insco_TechId")
            Me.columninsinv_Paid = MyBase.Columns("insinv_Paid")
            Me.columninsinv_curr_UniId = MyBase.Columns("insinv_curr_UniId")
            Me.columninsinv_Delivered = MyBase.Columns("insinv_Delivered")
            Me.columninsinv_DeliveredDate = MyBase.Columns("insinv_DeliveredDate")
            Me.columninsinv_res_TechId = MyBase.Columns("insinv_res_TechId")
            Me.columnKiallitasEv = MyBase.Columns("KiallitasEv")
        End Sub
    End Class

    Partial Public Class isvInsuranceInvoiceRow
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class isvInsuranceInvoiceRowChangeEvent
        Inherits EventArgs

        Private eventRow As isvInsuranceInvoiceRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As isvInsuranceInvoiceRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As isvInsuranceInvoiceRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsuranceInvoiceDetailDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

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

        Public Event istInsuranceInvoiceDetailRowChanging As istInsuranceInvoiceDetailRowChangeEventHandler
        Public Event istInsuranceInvoiceDetailRowChanged As istInsuranceInvoiceDetailRowChangeEventHandler
        Public Event istInsuranceInvoiceDetailRowDeleting As istInsuranceInvoiceDetailRowChangeEventHandler
        Public Event istInsuranceInvoiceDetailRowDeleted As istInsuranceInvoiceDetailRowChangeEventHandler

        Friend Sub New()
            MyBase.New("istInsuranceInvoiceDetail")
            Me.InitClass()
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istInsuranceInvoiceDetailRow
            Get
                Return CType(Me.Rows(index), istInsuranceInvoiceDetailRow)
            End Get
        End Property

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As istInsuranceInvoiceDetailDataTable = CType(MyBase.Clone, istInsuranceInvoiceDetailDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istInsuranceInvoiceDetailDataTable()
        End Function

        Friend Sub InitVars()
            Me.columninsinvdet_UniId = MyBase.Columns("insinvdet_UniId")
            Me.columninsinvdet_TechId = MyBase.Columns("insinvdet_TechId")
            Me.columninsinvdet_SysActive = MyBase.Columns("insinvdet_SysActive")
            Me.columninsinvdet_insinv_UniId = MyBase.Columns("insinvdet_insinv_UniId")
            Me.columninsinvdet_InsNumber = MyBase.Columns("insinvdet_InsNumber")
            Me.columninsinvdet_Price = MyBase.Columns("insinvdet_Price")
            Me.columninsinvdet_Amount = MyBase.Columns("insinvdet_Amount")
            Me.columninsinvdet_Name = MyBase.Columns("insinvdet_Name")
            Me.columninsinvdet_SumPrice = MyBase.Columns("insinvdet_SumPrice")
            Me.columninsinvdet_Constant = MyBase.Columns("insinvdet_Constant")
            Me.columninsinvdet_ins_UniId = MyBase.Columns("insinvdet_ins_UniId")
        End Sub

        Private Sub InitClass()
            Me.columninsinvdet_UniId = New DataColumn("insinvdet_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_UniId)
            Me.columninsinvdet_TechId = New DataColumn("insinvdet_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_TechId)
            Me.columninsinvdet_SysActive = New DataColumn("insinvdet_SysActive", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_SysActive)
            Me.columninsinvdet_insinv_UniId = New DataColumn("insinvdet_insinv_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_insinv_UniId)
            Me.columninsinvdet_InsNumber = New DataColumn("insinvdet_InsNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_InsNumber)
            Me.columninsinvdet_Price = New DataColumn("insinvdet_Price", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_Price)
            Me.columninsinvdet_Amount = New DataColumn("insinvdet_Amount", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_Amount)
            Me.columninsinvdet_Name = New DataColumn("insinvdet_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_Name)
            Me.columninsinvdet_SumPrice = New DataColumn("insinvdet_SumPrice", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_SumPrice)
            Me.columninsinvdet_Constant = New DataColumn("insinvdet_Constant", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_Constant)
            Me.columninsinvdet_ins_UniId = New DataColumn("insinvdet_ins_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_ins_UniId)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columninsinvdet_UniId}, True))
            Me.columninsinvdet_UniId.AutoIncrement = True
            Me.columninsinvdet_UniId.AutoIncrementSeed = -1
            Me.columninsinvdet_UniId.AutoIncrementStep = -1
            Me.columninsinvdet_UniId.AllowDBNull = False
            Me.columninsinvdet_UniId.ReadOnly = True
            Me.columninsinvdet_UniId.Unique = True
        End Sub

        Public Function NewistInsuranceInvoiceDetailRow() As istInsuranceInvoiceDetailRow
            Return CType(Me.NewRow, istInsuranceInvoiceDetailRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istInsuranceInvoiceDetailRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istInsuranceInvoiceDetailRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istInsuranceInvoiceDetailRowChanged(Me, New istInsuranceInvoiceDetailRowChangeEvent(CType(e.Row, istInsuranceInvoiceDetailRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istInsuranceInvoiceDetailRowChanging(Me, New istInsuranceInvoiceDetailRowChangeEvent(CType(e.Row, istInsuranceInvoiceDetailRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istInsuranceInvoiceDetailRowDeleted(Me, New istInsuranceInvoiceDetailRowChangeEvent(CType(e.Row, istInsuranceInvoiceDetailRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istInsuranceInvoiceDetailRowDeleting(Me, New istInsuranceInvoiceDetailRowChangeEvent(CType(e.Row, istInsuranceInvoiceDetailRow), e.Action))
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsuranceInvoiceDetailRow
        Inherits DataRow

        Private tableistInsuranceInvoiceDetail As istInsuranceInvoiceDetailDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistInsuranceInvoiceDetail = CType(Me.Table, istInsuranceInvoiceDetailDataTable)
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsuranceInvoiceDetailRowChangeEvent
        Inherits EventArgs

        Private eventRow As istInsuranceInvoiceDetailRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istInsuranceInvoiceDetailRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istInsuranceInvoiceDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCountryDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columncountry_UniId As DataColumn
        Private columncountry_NameHun As DataColumn

        Public Event istCountryRowChanging As istCountryRowChangeEventHandler
        Public Event istCountryRowChanged As istCountryRowChangeEventHandler
        Public Event istCountryRowDeleting As istCountryRowChangeEventHandler
        Public Event istCountryRowDeleted As istCountryRowChangeEventHandler

        Friend Sub New()
            MyBase.New("istCountry")
            Me.InitClass()
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istCountryRow
            Get
                Return CType(Me.Rows(index), istCountryRow)
            End Get
        End Property

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As istCountryDataTable = CType(MyBase.Clone, istCountryDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istCountryDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncountry_UniId = MyBase.Columns("country_UniId")
            Me.columncountry_NameHun = MyBase.Columns("country_NameHun")
        End Sub

        Private Sub InitClass()
            Me.columncountry_UniId = New DataColumn("country_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_UniId)
            Me.columncountry_NameHun = New DataColumn("country_NameHun", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_NameHun)
        End Sub

        Public Function NewistCountryRow() As istCountryRow
            Return CType(Me.NewRow, istCountryRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istCountryRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istCountryRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCountryRowChanged(Me, New istCountryRowChangeEvent(CType(e.Row, istCountryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCountryRowChanging(Me, New istCountryRowChangeEvent(CType(e.Row, istCountryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCountryRowDeleted(Me, New istCountryRowChangeEvent(CType(e.Row, istCountryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCountryRowDeleting(Me, New istCountryRowChangeEvent(CType(e.Row, istCountryRow), e.Action))
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCountryRow
        Inherits DataRow

        Private tableistCountry As istCountryDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCountry = CType(Me.Table, istCountryDataTable)
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCountryRowChangeEvent
        Inherits EventArgs

        Private eventRow As istCountryRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istCountryRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istCountryRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istUserDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columnuser_UniId As DataColumn
        Private columnuser_TechId As DataColumn
        Private columnuser_Name As DataColumn

        Public Event istUserRowChanging As istUserRowChangeEventHandler
        Public Event istUserRowChanged As istUserRowChangeEventHandler
        Public Event istUserRowDeleting As istUserRowChangeEventHandler
        Public Event istUserRowDeleted As istUserRowChangeEventHandler

        Friend Sub New()
            MyBase.New("istUser")
            Me.InitClass()
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istUserRow
            Get
                Return CType(Me.Rows(index), istUserRow)
            End Get
        End Property

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As istUserDataTable = CType(MyBase.Clone, istUserDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istUserDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnuser_UniId = MyBase.Columns("user_UniId")
            Me.columnuser_TechId = MyBase.Columns("user_TechId")
            Me.columnuser_Name = MyBase.Columns("user_Name")
        End Sub

        Private Sub InitClass()
            Me.columnuser_UniId = New DataColumn("user_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_UniId)
            Me.columnuser_TechId = New DataColumn("user_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_TechId)
            Me.columnuser_Name = New DataColumn("user_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Name)
        End Sub

        Public Function NewistUserRow() As istUserRow
            Return CType(Me.NewRow, istUserRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istUserRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istUserRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istUserRowChanged(Me, New istUserRowChangeEvent(CType(e.Row, istUserRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istUserRowChanging(Me, New istUserRowChangeEvent(CType(e.Row, istUserRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istUserRowDeleted(Me, New istUserRowChangeEvent(CType(e.Row, istUserRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istUserRowDeleting(Me, New istUserRowChangeEvent(CType(e.Row, istUserRow), e.Action))
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istUserRow
        Inherits DataRow

        Private tableistUser As istUserDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistUser = CType(Me.Table, istUserDataTable)
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istUserRowChangeEvent
        Inherits EventArgs

        Private eventRow As istUserRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istUserRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istUserRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istOfficeDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columnoffice_UniId As DataColumn
        Private columnoffice_TechId As DataColumn
        Private columnoffice_Name As DataColumn
        Private columnoffice_PostCode As DataColumn
        Private columnoffice_City As DataColumn
        Private columnoffice_Address As DataColumn
        Private columnoffice_NorrivikCode As DataColumn

        Public Event istOfficeRowChanging As istOfficeRowChangeEventHandler
        Public Event istOfficeRowChanged As istOfficeRowChangeEventHandler
        Public Event istOfficeRowDeleting As istOfficeRowChangeEventHandler
        Public Event istOfficeRowDeleted As istOfficeRowChangeEventHandler

        Friend Sub New()
            MyBase.New("istOffice")
            Me.InitClass()
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istOfficeRow
            Get
                Return CType(Me.Rows(index), istOfficeRow)
            End Get
        End Property

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As istOfficeDataTable = CType(MyBase.Clone, istOfficeDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istOfficeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnoffice_UniId = MyBase.Columns("office_UniId")
            Me.columnoffice_TechId = MyBase.Columns("office_TechId")
            Me.columnoffice_Name = MyBase.Columns("office_Name")
            Me.columnoffice_PostCode = MyBase.Columns("office_PostCode")
            Me.columnoffice_City = MyBase.Columns("office_City")
            Me.columnoffice_Address = MyBase.Columns("office_Address")
            Me.columnoffice_NorrivikCode = MyBase.Columns("office_NorrivikCode")
        End Sub

        Private Sub InitClass()
            Me.columnoffice_UniId = New DataColumn("office_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_UniId)
            Me.columnoffice_TechId = New DataColumn("office_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_TechId)
            Me.columnoffice_Name = New DataColumn("office_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Name)
            Me.columnoffice_PostCode = New DataColumn("office_PostCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_PostCode)
            Me.columnoffice_City = New DataColumn("office_City", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_City)
            Me.columnoffice_Address = New DataColumn("office_Address", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Address)
            Me.columnoffice_NorrivikCode = New DataColumn("office_NorrivikCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_NorrivikCode)
        End Sub

        Public Function NewistOfficeRow() As istOfficeRow
            Return CType(Me.NewRow, istOfficeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istOfficeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istOfficeRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istOfficeRowChanged(Me, New istOfficeRowChangeEvent(CType(e.Row, istOfficeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istOfficeRowChanging(Me, New istOfficeRowChangeEvent(CType(e.Row, istOfficeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istOfficeRowDeleted(Me, New istOfficeRowChangeEvent(CType(e.Row, istOfficeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istOfficeRowDeleting(Me, New istOfficeRowChangeEvent(CType(e.Row, istOfficeRow), e.Action))
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istOfficeRow
        Inherits DataRow

        Private tableistOffice As istOfficeDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistOffice = CType(Me.Table, istOfficeDataTable)
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istOfficeRowChangeEvent
        Inherits EventArgs

        Private eventRow As istOfficeRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istOfficeRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istOfficeRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istPaymentModeDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columnpaymode_UniId As DataColumn
        Private columnpaymode_NameHun As DataColumn

        Public Event istPaymentModeRowChanging As istPaymentModeRowChangeEventHandler
        Public Event istPaymentModeRowChanged As istPaymentModeRowChangeEventHandler
        Public Event istPaymentModeRowDeleting As istPaymentModeRowChangeEventHandler
        Public Event istPaymentModeRowDeleted As istPaymentModeRowChangeEventHandler

        Friend Sub New()
            MyBase.New("istPaymentMode")
            Me.InitClass()
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istPaymentModeRow
            Get
                Return CType(Me.Rows(index), istPaymentModeRow)
            End Get
        End Property

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As istPaymentModeDataTable = CType(MyBase.Clone, istPaymentModeDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istPaymentModeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnpaymode_UniId = MyBase.Columns("paymode_UniId")
            Me.columnpaymode_NameHun = MyBase.Columns("paymode_NameHun")
        End Sub

        Private Sub InitClass()
            Me.columnpaymode_UniId = New DataColumn("paymode_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_UniId)
            Me.columnpaymode_NameHun = New DataColumn("paymode_NameHun", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameHun)
        End Sub

        Public Function NewistPaymentModeRow() As istPaymentModeRow
            Return CType(Me.NewRow, istPaymentModeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istPaymentModeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istPaymentModeRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istPaymentModeRowChanged(Me, New istPaymentModeRowChangeEvent(CType(e.Row, istPaymentModeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istPaymentModeRowChanging(Me, New istPaymentModeRowChangeEvent(CType(e.Row, istPaymentModeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istPaymentModeRowDeleted(Me, New istPaymentModeRowChangeEvent(CType(e.Row, istPaymentModeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istPaymentModeRowDeleting(Me, New istPaymentModeRowChangeEvent(CType(e.Row, istPaymentModeRow), e.Action))
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istPaymentModeRow
        Inherits DataRow

        Private tableistPaymentMode As istPaymentModeDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistPaymentMode = CType(Me.Table, istPaymentModeDataTable)
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istPaymentModeRowChangeEvent
        Inherits EventArgs

        Private eventRow As istPaymentModeRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istPaymentModeRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istPaymentModeRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsuranceCompanyDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columninsco_UniId As DataColumn
        Private columninsco_TechId As DataColumn
        Private columninsco_Name As DataColumn
        Private columninsco_CompanyName As DataColumn
        Private columninsco_PostCode As DataColumn
        Private columninsco_city_UniId As DataColumn
        Private columninsco_Address As DataColumn
        Private columninsco_Telephone As DataColumn
        Private columninsco_TAXNumber As DataColumn

        Public Event istInsuranceCompanyRowChanging As istInsuranceCompanyRowChangeEventHandler
        Public Event istInsuranceCompanyRowChanged As istInsuranceCompanyRowChangeEventHandler
        Public Event istInsuranceCompanyRowDeleting As istInsuranceCompanyRowChangeEventHandler
        Public Event istInsuranceCompanyRowDeleted As istInsuranceCompanyRowChangeEventHandler

        Friend Sub New()
            MyBase.New("istInsuranceCompany")
            Me.InitClass()
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istInsuranceCompanyRow
            Get
                Return CType(Me.Rows(index), istInsuranceCompanyRow)
            End Get
        End Property

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As istInsuranceCompanyDataTable = CType(MyBase.Clone, istInsuranceCompanyDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istInsuranceCompanyDataTable()
        End Function

        Friend Sub InitVars()
            Me.columninsco_UniId = MyBase.Columns("insco_UniId")
            Me.columninsco_TechId = MyBase.Columns("insco_TechId")
            Me.columninsco_Name = MyBase.Columns("insco_Name")
            Me.columninsco_CompanyName = MyBase.Columns("insco_CompanyName")
            Me.columninsco_PostCode = MyBase.Columns("insco_PostCode")
            Me.columninsco_city_UniId = MyBase.Columns("insco_city_UniId")
            Me.columninsco_Address = MyBase.Columns("insco_Address")
            Me.columninsco_Telephone = MyBase.Columns("insco_Telephone")
            Me.columninsco_TAXNumber = MyBase.Columns("insco_TAXNumber")
        End Sub

        Private Sub InitClass()
            Me.columninsco_UniId = New DataColumn("insco_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_UniId)
            Me.columninsco_TechId = New DataColumn("insco_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_TechId)
            Me.columninsco_Name = New DataColumn("insco_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_Name)
            Me.columninsco_CompanyName = New DataColumn("insco_CompanyName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_CompanyName)
            Me.columninsco_PostCode = New DataColumn("insco_PostCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_PostCode)
            Me.columninsco_city_UniId = New DataColumn("insco_city_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_city_UniId)
            Me.columninsco_Address = New DataColumn("insco_Address", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_Address)
            Me.columninsco_Telephone = New DataColumn("insco_Telephone", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_Telephone)
            Me.columninsco_TAXNumber = New DataColumn("insco_TAXNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_TAXNumber)
        End Sub

        Public Function NewistInsuranceCompanyRow() As istInsuranceCompanyRow
            Return CType(Me.NewRow, istInsuranceCompanyRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istInsuranceCompanyRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istInsuranceCompanyRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istInsuranceCompanyRowChanged(Me, New istInsuranceCompanyRowChangeEvent(CType(e.Row, istInsuranceCompanyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istInsuranceCompanyRowChanging(Me, New istInsuranceCompanyRowChangeEvent(CType(e.Row, istInsuranceCompanyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istInsuranceCompanyRowDeleted(Me, New istInsuranceCompanyRowChangeEvent(CType(e.Row, istInsuranceCompanyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istInsuranceCompanyRowDeleting(Me, New istInsuranceCompanyRowChangeEvent(CType(e.Row, istInsuranceCompanyRow), e.Action))
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsuranceCompanyRow
        Inherits DataRow

        Private tableistInsuranceCompany As istInsuranceCompanyDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistInsuranceCompany = CType(Me.Table, istInsuranceCompanyDataTable)
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsuranceCompanyRowChangeEvent
        Inherits EventArgs

        Private eventRow As istInsuranceCompanyRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istInsuranceCompanyRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istInsuranceCompanyRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCityDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columncity_UniId As DataColumn
        Private columncity_Name As DataColumn
        Private columncity_PostCode As DataColumn

        Public Event istCityRowChanging As istCityRowChangeEventHandler
        Public Event istCityRowChanged As istCityRowChangeEventHandler
        Public Event istCityRowDeleting As istCityRowChangeEventHandler
        Public Event istCityRowDeleted As istCityRowChangeEventHandler

        Friend Sub New()
            MyBase.New("istCity")
            Me.InitClass()
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istCityRow
            Get
                Return CType(Me.Rows(index), istCityRow)
            End Get
        End Property

        Friend ReadOnly Property city_NameColumn() As DataColumn
            Get
                Return Me.columncity_Name
            End Get
        End Property

        Friend ReadOnly Property city_PostCodeColumn() As DataColumn
            Get
                Return Me.columncity_PostCode
            End Get
        End Property

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As istCityDataTable = CType(MyBase.Clone, istCityDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istCityDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncity_UniId = MyBase.Columns("city_UniId")
            Me.columncity_Name = MyBase.Columns("city_Name")
            Me.columncity_PostCode = MyBase.Columns("city_PostCode")
        End Sub

        Private Sub InitClass()
            Me.columncity_UniId = New DataColumn("city_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_UniId)
            Me.columncity_Name = New DataColumn("city_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_Name)
            Me.columncity_PostCode = New DataColumn("city_PostCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_PostCode)
        End Sub

        Public Function NewistCityRow() As istCityRow
            Return CType(Me.NewRow, istCityRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istCityRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istCityRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCityRowChanged(Me, New istCityRowChangeEvent(CType(e.Row, istCityRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCityRowChanging(Me, New istCityRowChangeEvent(CType(e.Row, istCityRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCityRowDeleted(Me, New istCityRowChangeEvent(CType(e.Row, istCityRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCityRowDeleting(Me, New istCityRowChangeEvent(CType(e.Row, istCityRow), e.Action))
        End Sub
    End Class

    Partial Public Class istCityRow

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCity = CType(Me.Table, istCityDataTable)
        End Sub

        Public Property city_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistCity.city_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCity.city_NameColumn) = value
            End Set
        End Property
    End Class

End Class
