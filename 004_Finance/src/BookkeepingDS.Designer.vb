'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Diagnostics.DebuggerStepThrough(),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Serializable()>  _
Public Partial Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Private tableistCashRegister As istCashRegisterDataTable
    
    Private tableistCenter As istCenterDataTable
    
    Private tableistInvoice As istInvoiceDataTable
    
    Private tableistInvoiceDetail As istInvoiceDetailDataTable
    
    Private tableistRealizeService As istRealizeServiceDataTable
    
    Private tableistPretence As istPretenceDataTable
    
    Private tableistInvoiceVAT As istInvoiceVATDataTable
    
    Private tableistSupplier As istSupplierDataTable
    
    Private tableistSupplierDetail As istSupplierDetailDataTable
    
    Private tableistReservation As istReservationDataTable
    
    Private tableistCountry As istCountryDataTable
    
    Private tableistCurrency As istCurrencyDataTable
    
    Private tableistCurrencyRate As istCurrencyRateDataTable
    
    Private tableistCashReceipt As istCashReceiptDataTable
    
    Private tableisvBookkeeping_InsuranceInvoice As isvBookkeeping_InsuranceInvoiceDataTable
    
    Private tableisvBookkeeping_InvoiceCredited As isvBookkeeping_InvoiceCreditedDataTable
    
    Private tableistBookKeepingConfig As istBookKeepingConfigDataTable
    
    Private tableisvBookkeeping_Supplier As isvBookkeeping_SupplierDataTable
    
    Private tableistDeliveredElements As istDeliveredElementsDataTable
    
    Private tableisvBookkeeping_CashReceipt As isvBookkeeping_CashReceiptDataTable
    
    Private tableisvBookkeeping_Invoice As isvBookkeeping_InvoiceDataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("istCashRegister")) Is Nothing) Then
                Me.Tables.Add(New istCashRegisterDataTable(ds.Tables("istCashRegister")))
            End If
            If (Not (ds.Tables("istCenter")) Is Nothing) Then
                Me.Tables.Add(New istCenterDataTable(ds.Tables("istCenter")))
            End If
            If (Not (ds.Tables("istInvoice")) Is Nothing) Then
                Me.Tables.Add(New istInvoiceDataTable(ds.Tables("istInvoice")))
            End If
            If (Not (ds.Tables("istInvoiceDetail")) Is Nothing) Then
                Me.Tables.Add(New istInvoiceDetailDataTable(ds.Tables("istInvoiceDetail")))
            End If
            If (Not (ds.Tables("istRealizeService")) Is Nothing) Then
                Me.Tables.Add(New istRealizeServiceDataTable(ds.Tables("istRealizeService")))
            End If
            If (Not (ds.Tables("istPretence")) Is Nothing) Then
                Me.Tables.Add(New istPretenceDataTable(ds.Tables("istPretence")))
            End If
            If (Not (ds.Tables("istInvoiceVAT")) Is Nothing) Then
                Me.Tables.Add(New istInvoiceVATDataTable(ds.Tables("istInvoiceVAT")))
            End If
            If (Not (ds.Tables("istSupplier")) Is Nothing) Then
                Me.Tables.Add(New istSupplierDataTable(ds.Tables("istSupplier")))
            End If
            If (Not (ds.Tables("istSupplierDetail")) Is Nothing) Then
                Me.Tables.Add(New istSupplierDetailDataTable(ds.Tables("istSupplierDetail")))
            End If
            If (Not (ds.Tables("istReservation")) Is Nothing) Then
                Me.Tables.Add(New istReservationDataTable(ds.Tables("istReservation")))
            End If
            If (Not (ds.Tables("istCountry")) Is Nothing) Then
                Me.Tables.Add(New istCountryDataTable(ds.Tables("istCountry")))
            End If
            If (Not (ds.Tables("istCurrency")) Is Nothing) Then
                Me.Tables.Add(New istCurrencyDataTable(ds.Tables("istCurrency")))
            End If
            If (Not (ds.Tables("istCurrencyRate")) Is Nothing) Then
                Me.Tables.Add(New istCurrencyRateDataTable(ds.Tables("istCurrencyRate")))
            End If
            If (Not (ds.Tables("istCashReceipt")) Is Nothing) Then
                Me.Tables.Add(New istCashReceiptDataTable(ds.Tables("istCashReceipt")))
            End If
            If (Not (ds.Tables("isvBookkeeping_InsuranceInvoice")) Is Nothing) Then
                Me.Tables.Add(New isvBookkeeping_InsuranceInvoiceDataTable(ds.Tables("isvBookkeeping_InsuranceInvoice")))
            End If
            If (Not (ds.Tables("isvBookkeeping_InvoiceCredited")) Is Nothing) Then
                Me.Tables.Add(New isvBookkeeping_InvoiceCreditedDataTable(ds.Tables("isvBookkeeping_InvoiceCredited")))
            End If
            If (Not (ds.Tables("istBookKeepingConfig")) Is Nothing) Then
                Me.Tables.Add(New istBookKeepingConfigDataTable(ds.Tables("istBookKeepingConfig")))
            End If
            If (Not (ds.Tables("isvBookkeeping_Supplier")) Is Nothing) Then
                Me.Tables.Add(New isvBookkeeping_SupplierDataTable(ds.Tables("isvBookkeeping_Supplier")))
            End If
            If (Not (ds.Tables("istDeliveredElements")) Is Nothing) Then
                Me.Tables.Add(New istDeliveredElementsDataTable(ds.Tables("istDeliveredElements")))
            End If
            If (Not (ds.Tables("isvBookkeeping_CashReceipt")) Is Nothing) Then
                Me.Tables.Add(New isvBookkeeping_CashReceiptDataTable(ds.Tables("isvBookkeeping_CashReceipt")))
            End If
            If (Not (ds.Tables("isvBookkeeping_Invoice")) Is Nothing) Then
                Me.Tables.Add(New isvBookkeeping_InvoiceDataTable(ds.Tables("isvBookkeeping_Invoice")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCashRegister() As istCashRegisterDataTable
        Get
            Return Me.tableistCashRegister
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCenter() As istCenterDataTable
        Get
            Return Me.tableistCenter
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istInvoice() As istInvoiceDataTable
        Get
            Return Me.tableistInvoice
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istInvoiceDetail() As istInvoiceDetailDataTable
        Get
            Return Me.tableistInvoiceDetail
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istRealizeService() As istRealizeServiceDataTable
        Get
            Return Me.tableistRealizeService
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istPretence() As istPretenceDataTable
        Get
            Return Me.tableistPretence
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istInvoiceVAT() As istInvoiceVATDataTable
        Get
            Return Me.tableistInvoiceVAT
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istSupplier() As istSupplierDataTable
        Get
            Return Me.tableistSupplier
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istSupplierDetail() As istSupplierDetailDataTable
        Get
            Return Me.tableistSupplierDetail
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istReservation() As istReservationDataTable
        Get
            Return Me.tableistReservation
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCountry() As istCountryDataTable
        Get
            Return Me.tableistCountry
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCurrency() As istCurrencyDataTable
        Get
            Return Me.tableistCurrency
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCurrencyRate() As istCurrencyRateDataTable
        Get
            Return Me.tableistCurrencyRate
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCashReceipt() As istCashReceiptDataTable
        Get
            Return Me.tableistCashReceipt
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property isvBookkeeping_InsuranceInvoice() As isvBookkeeping_InsuranceInvoiceDataTable
        Get
            Return Me.tableisvBookkeeping_InsuranceInvoice
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property isvBookkeeping_InvoiceCredited() As isvBookkeeping_InvoiceCreditedDataTable
        Get
            Return Me.tableisvBookkeeping_InvoiceCredited
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istBookKeepingConfig() As istBookKeepingConfigDataTable
        Get
            Return Me.tableistBookKeepingConfig
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property isvBookkeeping_Supplier() As isvBookkeeping_SupplierDataTable
        Get
            Return Me.tableisvBookkeeping_Supplier
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istDeliveredElements() As istDeliveredElementsDataTable
        Get
            Return Me.tableistDeliveredElements
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property isvBookkeeping_CashReceipt() As isvBookkeeping_CashReceiptDataTable
        Get
            Return Me.tableisvBookkeeping_CashReceipt
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property isvBookkeeping_Invoice() As isvBookkeeping_InvoiceDataTable
        Get
            Return Me.tableisvBookkeeping_Invoice
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As BookkeepingDS = CType(MyBase.Clone,BookkeepingDS)
        cln.InitVars
        Return cln
    End Function
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        Me.Reset
        Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
        ds.ReadXml(reader)
        If (Not (ds.Tables("istCashRegister")) Is Nothing) Then
            Me.Tables.Add(New istCashRegisterDataTable(ds.Tables("istCashRegister")))
        End If
        If (Not (ds.Tables("istCenter")) Is Nothing) Then
            Me.Tables.Add(New istCenterDataTable(ds.Tables("istCenter")))
        End If
        If (Not (ds.Tables("istInvoice")) Is Nothing) Then
            Me.Tables.Add(New istInvoiceDataTable(ds.Tables("istInvoice")))
        End If
        If (Not (ds.Tables("istInvoiceDetail")) Is Nothing) Then
            Me.Tables.Add(New istInvoiceDetailDataTable(ds.Tables("istInvoiceDetail")))
        End If
        If (Not (ds.Tables("istRealizeService")) Is Nothing) Then
            Me.Tables.Add(New istRealizeServiceDataTable(ds.Tables("istRealizeService")))
        End If
        If (Not (ds.Tables("istPretence")) Is Nothing) Then
            Me.Tables.Add(New istPretenceDataTable(ds.Tables("istPretence")))
        End If
        If (Not (ds.Tables("istInvoiceVAT")) Is Nothing) Then
            Me.Tables.Add(New istInvoiceVATDataTable(ds.Tables("istInvoiceVAT")))
        End If
        If (Not (ds.Tables("istSupplier")) Is Nothing) Then
            Me.Tables.Add(New istSupplierDataTable(ds.Tables("istSupplier")))
        End If
        If (Not (ds.Tables("istSupplierDetail")) Is Nothing) Then
            Me.Tables.Add(New istSupplierDetailDataTable(ds.Tables("istSupplierDetail")))
        End If
        If (Not (ds.Tables("istReservation")) Is Nothing) Then
            Me.Tables.Add(New istReservationDataTable(ds.Tables("istReservation")))
        End If
        If (Not (ds.Tables("istCountry")) Is Nothing) Then
            Me.Tables.Add(New istCountryDataTable(ds.Tables("istCountry")))
        End If
        If (Not (ds.Tables("istCurrency")) Is Nothing) Then
            Me.Tables.Add(New istCurrencyDataTable(ds.Tables("istCurrency")))
        End If
        If (Not (ds.Tables("istCurrencyRate")) Is Nothing) Then
            Me.Tables.Add(New istCurrencyRateDataTable(ds.Tables("istCurrencyRate")))
        End If
        If (Not (ds.Tables("istCashReceipt")) Is Nothing) Then
            Me.Tables.Add(New istCashReceiptDataTable(ds.Tables("istCashReceipt")))
        End If
        If (Not (ds.Tables("isvBookkeeping_InsuranceInvoice")) Is Nothing) Then
            Me.Tables.Add(New isvBookkeeping_InsuranceInvoiceDataTable(ds.Tables("isvBookkeeping_InsuranceInvoice")))
        End If
        If (Not (ds.Tables("isvBookkeeping_InvoiceCredited")) Is Nothing) Then
            Me.Tables.Add(New isvBookkeeping_InvoiceCreditedDataTable(ds.Tables("isvBookkeeping_InvoiceCredited")))
        End If
        If (Not (ds.Tables("istBookKeepingConfig")) Is Nothing) Then
            Me.Tables.Add(New istBookKeepingConfigDataTable(ds.Tables("istBookKeepingConfig")))
        End If
        If (Not (ds.Tables("isvBookkeeping_Supplier")) Is Nothing) Then
            Me.Tables.Add(New isvBookkeeping_SupplierDataTable(ds.Tables("isvBookkeeping_Supplier")))
        End If
        If (Not (ds.Tables("istDeliveredElements")) Is Nothing) Then
            Me.Tables.Add(New istDeliveredElementsDataTable(ds.Tables("istDeliveredElements")))
        End If
        If (Not (ds.Tables("isvBookkeeping_CashReceipt")) Is Nothing) Then
            Me.Tables.Add(New isvBookkeeping_CashReceiptDataTable(ds.Tables("isvBookkeeping_CashReceipt")))
        End If
        If (Not (ds.Tables("isvBookkeeping_Invoice")) Is Nothing) Then
            Me.Tables.Add(New isvBookkeeping_InvoiceDataTable(ds.Tables("isvBookkeeping_Invoice")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
        Me.InitVars
    End Sub
    
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    Friend Sub InitVars()
        Me.tableistCashRegister = CType(MyBase.Tables("istCashRegister"),istCashRegisterDataTable)
        If (Not (Me.tableistCashRegister) Is Nothing) Then
            Me.tableistCashRegister.InitVars
        End If
        Me.tableistCenter = CType(MyBase.Tables("istCenter"),istCenterDataTable)
        If (Not (Me.tableistCenter) Is Nothing) Then
            Me.tableistCenter.InitVars
        End If
        Me.tableistInvoice = CType(MyBase.Tables("istInvoice"),istInvoiceDataTable)
        If (Not (Me.tableistInvoice) Is Nothing) Then
            Me.tableistInvoice.InitVars
        End If
        Me.tableistInvoiceDetail = CType(MyBase.Tables("istInvoiceDetail"),istInvoiceDetailDataTable)
        If (Not (Me.tableistInvoiceDetail) Is Nothing) Then
            Me.tableistInvoiceDetail.InitVars
        End If
        Me.tableistRealizeService = CType(MyBase.Tables("istRealizeService"),istRealizeServiceDataTable)
        If (Not (Me.tableistRealizeService) Is Nothing) Then
            Me.tableistRealizeService.InitVars
        End If
        Me.tableistPretence = CType(MyBase.Tables("istPretence"),istPretenceDataTable)
        If (Not (Me.tableistPretence) Is Nothing) Then
            Me.tableistPretence.InitVars
        End If
        Me.tableistInvoiceVAT = CType(MyBase.Tables("istInvoiceVAT"),istInvoiceVATDataTable)
        If (Not (Me.tableistInvoiceVAT) Is Nothing) Then
            Me.tableistInvoiceVAT.InitVars
        End If
        Me.tableistSupplier = CType(MyBase.Tables("istSupplier"),istSupplierDataTable)
        If (Not (Me.tableistSupplier) Is Nothing) Then
            Me.tableistSupplier.InitVars
        End If
        Me.tableistSupplierDetail = CType(MyBase.Tables("istSupplierDetail"),istSupplierDetailDataTable)
        If (Not (Me.tableistSupplierDetail) Is Nothing) Then
            Me.tableistSupplierDetail.InitVars
        End If
        Me.tableistReservation = CType(MyBase.Tables("istReservation"),istReservationDataTable)
        If (Not (Me.tableistReservation) Is Nothing) Then
            Me.tableistReservation.InitVars
        End If
        Me.tableistCountry = CType(MyBase.Tables("istCountry"),istCountryDataTable)
        If (Not (Me.tableistCountry) Is Nothing) Then
            Me.tableistCountry.InitVars
        End If
        Me.tableistCurrency = CType(MyBase.Tables("istCurrency"),istCurrencyDataTable)
        If (Not (Me.tableistCurrency) Is Nothing) Then
            Me.tableistCurrency.InitVars
        End If
        Me.tableistCurrencyRate = CType(MyBase.Tables("istCurrencyRate"),istCurrencyRateDataTable)
        If (Not (Me.tableistCurrencyRate) Is Nothing) Then
            Me.tableistCurrencyRate.InitVars
        End If
        Me.tableistCashReceipt = CType(MyBase.Tables("istCashReceipt"),istCashReceiptDataTable)
        If (Not (Me.tableistCashReceipt) Is Nothing) Then
            Me.tableistCashReceipt.InitVars
        End If
        Me.tableisvBookkeeping_InsuranceInvoice = CType(MyBase.Tables("isvBookkeeping_InsuranceInvoice"),isvBookkeeping_InsuranceInvoiceDataTable)
        If (Not (Me.tableisvBookkeeping_InsuranceInvoice) Is Nothing) Then
            Me.tableisvBookkeeping_InsuranceInvoice.InitVars
        End If
        Me.tableisvBookkeeping_InvoiceCredited = CType(MyBase.Tables("isvBookkeeping_InvoiceCredited"),isvBookkeeping_InvoiceCreditedDataTable)
        If (Not (Me.tableisvBookkeeping_InvoiceCredited) Is Nothing) Then
            Me.tableisvBookkeeping_InvoiceCredited.InitVars
        End If
        Me.tableistBookKeepingConfig = CType(MyBase.Tables("istBookKeepingConfig"),istBookKeepingConfigDataTable)
        If (Not (Me.tableistBookKeepingConfig) Is Nothing) Then
            Me.tableistBookKeepingConfig.InitVars
        End If
        Me.tableisvBookkeeping_Supplier = CType(MyBase.Tables("isvBookkeeping_Supplier"),isvBookkeeping_SupplierDataTable)
        If (Not (Me.tableisvBookkeeping_Supplier) Is Nothing) Then
            Me.tableisvBookkeeping_Supplier.InitVars
        End If
        Me.tableistDeliveredElements = CType(MyBase.Tables("istDeliveredElements"),istDeliveredElementsDataTable)
        If (Not (Me.tableistDeliveredElements) Is Nothing) Then
            Me.tableistDeliveredElements.InitVars
        End If
        Me.tableisvBookkeeping_CashReceipt = CType(MyBase.Tables("isvBookkeeping_CashReceipt"),isvBookkeeping_CashReceiptDataTable)
        If (Not (Me.tableisvBookkeeping_CashReceipt) Is Nothing) Then
            Me.tableisvBookkeeping_CashReceipt.InitVars
        End If
        Me.tableisvBookkeeping_Invoice = CType(MyBase.Tables("isvBookkeeping_Invoice"),isvBookkeeping_InvoiceDataTable)
        If (Not (Me.tableisvBookkeeping_Invoice) Is Nothing) Then
            Me.tableisvBookkeeping_Invoice.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "BookkeepingDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/BookkeepingDS.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tableistCashRegister = New istCashRegisterDataTable()
        MyBase.Tables.Add(Me.tableistCashRegister)
        Me.tableistCenter = New istCenterDataTable()
        MyBase.Tables.Add(Me.tableistCenter)
        Me.tableistInvoice = New istInvoiceDataTable()
        MyBase.Tables.Add(Me.tableistInvoice)
        Me.tableistInvoiceDetail = New istInvoiceDetailDataTable()
        MyBase.Tables.Add(Me.tableistInvoiceDetail)
        Me.tableistRealizeService = New istRealizeServiceDataTable()
        MyBase.Tables.Add(Me.tableistRealizeService)
        Me.tableistPretence = New istPretenceDataTable()
        MyBase.Tables.Add(Me.tableistPretence)
        Me.tableistInvoiceVAT = New istInvoiceVATDataTable()
        MyBase.Tables.Add(Me.tableistInvoiceVAT)
        Me.tableistSupplier = New istSupplierDataTable()
        MyBase.Tables.Add(Me.tableistSupplier)
        Me.tableistSupplierDetail = New istSupplierDetailDataTable()
        MyBase.Tables.Add(Me.tableistSupplierDetail)
        Me.tableistReservation = New istReservationDataTable()
        MyBase.Tables.Add(Me.tableistReservation)
        Me.tableistCountry = New istCountryDataTable()
        MyBase.Tables.Add(Me.tableistCountry)
        Me.tableistCurrency = New istCurrencyDataTable()
        MyBase.Tables.Add(Me.tableistCurrency)
        Me.tableistCurrencyRate = New istCurrencyRateDataTable()
        MyBase.Tables.Add(Me.tableistCurrencyRate)
        Me.tableistCashReceipt = New istCashReceiptDataTable()
        MyBase.Tables.Add(Me.tableistCashReceipt)
        Me.tableisvBookkeeping_InsuranceInvoice = New isvBookkeeping_InsuranceInvoiceDataTable()
        MyBase.Tables.Add(Me.tableisvBookkeeping_InsuranceInvoice)
        Me.tableisvBookkeeping_InvoiceCredited = New isvBookkeeping_InvoiceCreditedDataTable()
        MyBase.Tables.Add(Me.tableisvBookkeeping_InvoiceCredited)
        Me.tableistBookKeepingConfig = New istBookKeepingConfigDataTable()
        MyBase.Tables.Add(Me.tableistBookKeepingConfig)
        Me.tableisvBookkeeping_Supplier = New isvBookkeeping_SupplierDataTable()
        MyBase.Tables.Add(Me.tableisvBookkeeping_Supplier)
        Me.tableistDeliveredElements = New istDeliveredElementsDataTable()
        MyBase.Tables.Add(Me.tableistDeliveredElements)
        Me.tableisvBookkeeping_CashReceipt = New isvBookkeeping_CashReceiptDataTable()
        MyBase.Tables.Add(Me.tableisvBookkeeping_CashReceipt)
        Me.tableisvBookkeeping_Invoice = New isvBookkeeping_InvoiceDataTable()
        MyBase.Tables.Add(Me.tableisvBookkeeping_Invoice)
    End Sub
    
    Private Function ShouldSerializeistCashRegister() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeistCenter() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeistInvoice() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeistInvoiceDetail() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeistRealizeService() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeistPretence() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeistInvoiceVAT() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeistSupplier() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeistSupplierDetail() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeistReservation() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeistCountry() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeistCurrency() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeistCurrencyRate() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeistCashReceipt() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeisvBookkeeping_InsuranceInvoice() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeisvBookkeeping_InvoiceCredited() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeistBookKeepingConfig() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeisvBookkeeping_Supplier() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeistDeliveredElements() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeisvBookkeeping_CashReceipt() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeisvBookkeeping_Invoice() As Boolean
        Return false
    End Function
    
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
