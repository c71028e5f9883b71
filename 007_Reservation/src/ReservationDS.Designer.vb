<System.Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.ComponentModel.ToolboxItem(True), _
 System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ReservationDS
  Inherits DataSet

#Region "DataTables"
  Private tableistReservation As istReservationDataTable
  Private tableistReservationType As istReservationTypeDataTable
  Private tableistClient As istClientDataTable
  Private tableistCatalog As istCatalogDataTable
  Private tableistCountry As istCountryDataTable
  Private tableistRegion As istRegionDataTable
  Private tableistReservationStatus As istReservationStatusDataTable
  Private tableistCurrency As istCurrencyDataTable
  Private tableistOffice As istOfficeDataTable
  Private tableistUser As istUserDataTable
  Private tableistReservationPassenger As istReservationPassengerDataTable
  Private tableistProgram As istProgramDataTable
  Private tableistPassengerService As istPassengerServiceDataTable
  Private tableistClientAgent As istClientAgentDataTable
  Private tableCashReceipt As CashReceiptDataTable
  Private tableistLanguage As istLanguageDataTable
  Private tableistClientSupplier As istClientSupplierDataTable
  Private tableistTravelCondition As istTravelConditionDataTable
  Private tableFinance As FinanceDataTable
  Private tableistOrganizationStatus As istOrganizationStatusDataTable
  Private tableistReservationDetailCont As istReservationDetailContDataTable
  Private tableistMister As istMisterDataTable
  Private tableistReservationDetail As istReservationDetailDataTable
  Private tableistProgramService As istProgramServiceDataTable
  Private tableistDateInterval As istDateIntervalDataTable
  Private tableistPositionNumberOption As istPositionNumberOptionDataTable
  Private tableistTransportGroup As istTransportGroupDataTable
  Private tableisvTransportCont As isvTransportContDataTable
  Private tableistGroup As istGroupDataTable
  Private tableistGroups As istGroupsDataTable
  Private tableistMedia As istMediaDataTable
  Private tableistAccomodation As istAccomodationDataTable
  Private tableistCenter As istCenterDataTable
  Private tableistReservationTurn As istReservationTurnDataTable
  Private tableistReservationPassengerTurn As istReservationPassengerTurnDataTable
  Private tableistTransportType As istTransportTypeDataTable
  Private tableistAccomodationSupplyType As istAccomodationSupplyTypeDataTable
  Private tableistAccomodationRoomType As istAccomodationRoomTypeDataTable
  Private tableistUnitType As istUnitTypeDataTable
  Private tableistAccomContAccom As istAccomContAccomDataTable
  Private tableistAccomContRoom As istAccomContRoomDataTable
  Private tableistRealizeService As istRealizeServiceDataTable
  Private tableisvResTicket As isvResTicketDataTable

#End Region

  Public Sub New()
    MyBase.New()
    Me.InitClass()

    AddHandler Me.Tables.CollectionChanged, New Global.System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
    AddHandler Me.Relations.CollectionChanged, New Global.System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
  End Sub

  Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
    MyBase.New()
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    If Not (strSchema Is Nothing) Then
      Dim ds As DataSet = New DataSet()
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
      If Not (ds.Tables("istReservation") Is Nothing) Then
        Me.Tables.Add(New istReservationDataTable(ds.Tables("istReservation")))
      End If
      If Not (ds.Tables("istReservationType") Is Nothing) Then
        Me.Tables.Add(New istReservationTypeDataTable(ds.Tables("istReservationType")))
      End If
      If Not (ds.Tables("istClient") Is Nothing) Then
        Me.Tables.Add(New istClientDataTable(ds.Tables("istClient")))
      End If
      If Not (ds.Tables("istCatalog") Is Nothing) Then
        Me.Tables.Add(New istCatalogDataTable(ds.Tables("istCatalog")))
      End If
      If Not (ds.Tables("istCountry") Is Nothing) Then
        Me.Tables.Add(New istCountryDataTable(ds.Tables("istCountry")))
      End If
      If Not (ds.Tables("istRegion") Is Nothing) Then
        Me.Tables.Add(New istRegionDataTable(ds.Tables("istRegion")))
      End If
      If Not (ds.Tables("istReservationStatus") Is Nothing) Then
        Me.Tables.Add(New istReservationStatusDataTable(ds.Tables("istReservationStatus")))
      End If
      If Not (ds.Tables("istCurrency") Is Nothing) Then
        Me.Tables.Add(New istCurrencyDataTable(ds.Tables("istCurrency")))
      End If
      If Not (ds.Tables("istOffice") Is Nothing) Then
        Me.Tables.Add(New istOfficeDataTable(ds.Tables("istOffice")))
      End If
      If Not (ds.Tables("istUser") Is Nothing) Then
        Me.Tables.Add(New istUserDataTable(ds.Tables("istUser")))
      End If
      If Not (ds.Tables("istReservationPassenger") Is Nothing) Then
        Me.Tables.Add(New istReservationPassengerDataTable(ds.Tables("istReservationPassenger")))
      End If
      If Not (ds.Tables("istProgram") Is Nothing) Then
        Me.Tables.Add(New istProgramDataTable(ds.Tables("istProgram")))
      End If
      If Not (ds.Tables("istPassengerService") Is Nothing) Then
        Me.Tables.Add(New istPassengerServiceDataTable(ds.Tables("istPassengerService")))
      End If
      If Not (ds.Tables("istClientAgent") Is Nothing) Then
        Me.Tables.Add(New istClientAgentDataTable(ds.Tables("istClientAgent")))
      End If
      If Not (ds.Tables("CashReceipt") Is Nothing) Then
        Me.Tables.Add(New CashReceiptDataTable(ds.Tables("CashReceipt")))
      End If
      If Not (ds.Tables("istLanguage") Is Nothing) Then
        Me.Tables.Add(New istLanguageDataTable(ds.Tables("istLanguage")))
      End If

      If Not (ds.Tables("istClientSupplier") Is Nothing) Then
        Me.Tables.Add(New istClientSupplierDataTable(ds.Tables("istClientSupplier")))
      End If
      If Not (ds.Tables("istTravelCondition") Is Nothing) Then
        Me.Tables.Add(New istTravelConditionDataTable(ds.Tables("istTravelCondition")))
      End If
      If Not (ds.Tables("Finance") Is Nothing) Then
        Me.Tables.Add(New FinanceDataTable(ds.Tables("Finance")))
      End If
      If Not (ds.Tables("istOrganizationStatus") Is Nothing) Then
        Me.Tables.Add(New istOrganizationStatusDataTable(ds.Tables("istOrganizationStatus")))
      End If
      If Not (ds.Tables("istReservationDetailCont") Is Nothing) Then
        Me.Tables.Add(New istReservationDetailContDataTable(ds.Tables("istReservationDetailCont")))
      End If
      If Not (ds.Tables("istMister") Is Nothing) Then
        Me.Tables.Add(New istMisterDataTable(ds.Tables("istMister")))
      End If
      If Not (ds.Tables("istReservationDetail") Is Nothing) Then
        Me.Tables.Add(New istReservationDetailDataTable(ds.Tables("istReservationDetail")))
      End If
      If Not (ds.Tables("istProgramService") Is Nothing) Then
        Me.Tables.Add(New istProgramServiceDataTable(ds.Tables("istProgramService")))
      End If
      If Not (ds.Tables("istDateInterval") Is Nothing) Then
        Me.Tables.Add(New istDateIntervalDataTable(ds.Tables("istDateInterval")))
      End If
      If Not (ds.Tables("istPositionNumberOption") Is Nothing) Then
        Me.Tables.Add(New istPositionNumberOptionDataTable(ds.Tables("istPositionNumberOption")))
      End If
      If Not (ds.Tables("istTransportGroup") Is Nothing) Then
        Me.Tables.Add(New istTransportGroupDataTable(ds.Tables("istTransportGroup")))
      End If
      If Not (ds.Tables("isvTransportCont") Is Nothing) Then
        Me.Tables.Add(New isvTransportContDataTable(ds.Tables("isvTransportCont")))
      End If
      If Not (ds.Tables("istGroup") Is Nothing) Then
        Me.Tables.Add(New istGroupDataTable(ds.Tables("istGroup")))
      End If
      If Not (ds.Tables("istGroups") Is Nothing) Then
        Me.Tables.Add(New istGroupsDataTable(ds.Tables("istGroups")))
      End If
      If Not (ds.Tables("istMedia") Is Nothing) Then
        Me.Tables.Add(New istMediaDataTable(ds.Tables("istMedia")))
      End If
      If Not (ds.Tables("istAccomodation") Is Nothing) Then
        Me.Tables.Add(New istAccomodationDataTable(ds.Tables("istAccomodation")))
      End If
      If Not (ds.Tables("istCenter") Is Nothing) Then
        Me.Tables.Add(New istCenterDataTable(ds.Tables("istCenter")))
      End If
      If Not (ds.Tables("istReservationTurn") Is Nothing) Then
        Me.Tables.Add(New istReservationTurnDataTable(ds.Tables("istReservationTurn")))
      End If
      If Not (ds.Tables("istReservationPassengerTurn") Is Nothing) Then
        Me.Tables.Add(New istReservationPassengerTurnDataTable(ds.Tables("istReservationPassengerTurn")))
      End If
      If Not (ds.Tables("istTransportType") Is Nothing) Then
        Me.Tables.Add(New istTransportTypeDataTable(ds.Tables("istTransportType")))
      End If
      If Not (ds.Tables("istAccomodationSupplyType") Is Nothing) Then
        Me.Tables.Add(New istAccomodationSupplyTypeDataTable(ds.Tables("istAccomodationSupplyType")))
      End If

      If Not (ds.Tables("istAccomodationRoomType") Is Nothing) Then
        Me.Tables.Add(New istAccomodationRoomTypeDataTable(ds.Tables("istAccomodationRoomType")))
      End If

      If Not (ds.Tables("istUnitType") Is Nothing) Then
        Me.Tables.Add(New istUnitTypeDataTable(ds.Tables("istUnitType")))
      End If
      If Not (ds.Tables("istAccomContAccom") Is Nothing) Then
        Me.Tables.Add(New istAccomContAccomDataTable(ds.Tables("istAccomContAccom")))
      End If
      If Not (ds.Tables("istAccomContRoom") Is Nothing) Then
        Me.Tables.Add(New istAccomContRoomDataTable(ds.Tables("istAccomContRoom")))
      End If
      If Not (ds.Tables("istRealizeService") Is Nothing) Then
        Me.Tables.Add(New istRealizeServiceDataTable(ds.Tables("istRealizeService")))
      End If
      If Not (ds.Tables("isvResTicket") Is Nothing) Then
        Me.Tables.Add(New isvResTicketDataTable(ds.Tables("isvResTicket")))
      End If

      Me.DataSetName = ds.DataSetName
      Me.Prefix = ds.Prefix
      Me.Namespace = ds.Namespace
      Me.Locale = ds.Locale
      Me.CaseSensitive = ds.CaseSensitive
      Me.EnforceConstraints = ds.EnforceConstraints
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      Me.InitVars()
    Else
      Me.InitClass()
    End If
    Me.GetSerializationData(info, context)

    AddHandler Me.Tables.CollectionChanged, New Global.System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
    AddHandler Me.Relations.CollectionChanged, New Global.System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
  End Sub

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istReservation() As istReservationDataTable
    Get
      Return Me.tableistReservation
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istReservationType() As istReservationTypeDataTable
    Get
      Return Me.tableistReservationType
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istClient() As istClientDataTable
    Get
      Return Me.tableistClient
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istCatalog() As istCatalogDataTable
    Get
      Return Me.tableistCatalog
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istCountry() As istCountryDataTable
    Get
      Return Me.tableistCountry
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istRegion() As istRegionDataTable
    Get
      Return Me.tableistRegion
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istReservationStatus() As istReservationStatusDataTable
    Get
      Return Me.tableistReservationStatus
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istCurrency() As istCurrencyDataTable
    Get
      Return Me.tableistCurrency
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istOffice() As istOfficeDataTable
    Get
      Return Me.tableistOffice
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istUser() As istUserDataTable
    Get
      Return Me.tableistUser
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istReservationPassenger() As istReservationPassengerDataTable
    Get
      Return Me.tableistReservationPassenger
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istProgram() As istProgramDataTable
    Get
      Return Me.tableistProgram
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istPassengerService() As istPassengerServiceDataTable
    Get
      Return Me.tableistPassengerService
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istClientAgent() As istClientAgentDataTable
    Get
      Return Me.tableistClientAgent
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property CashReceipt() As CashReceiptDataTable
    Get
      Return Me.tableCashReceipt
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istLanguage() As istLanguageDataTable
    Get
      Return Me.tableistLanguage
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istClientSupplier() As istClientSupplierDataTable
    Get
      Return Me.tableistClientSupplier
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istTravelCondition() As istTravelConditionDataTable
    Get
      Return Me.tableistTravelCondition
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property Finance() As FinanceDataTable
    Get
      Return Me.tableFinance
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istOrganizationStatus() As istOrganizationStatusDataTable
    Get
      Return Me.tableistOrganizationStatus
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istReservationDetailCont() As istReservationDetailContDataTable
    Get
      Return Me.tableistReservationDetailCont
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istMister() As istMisterDataTable
    Get
      Return Me.tableistMister
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istReservationDetail() As istReservationDetailDataTable
    Get
      Return Me.tableistReservationDetail
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istProgramService() As istProgramServiceDataTable
    Get
      Return Me.tableistProgramService
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istDateInterval() As istDateIntervalDataTable
    Get
      Return Me.tableistDateInterval
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istPositionNumberOption() As istPositionNumberOptionDataTable
    Get
      Return Me.tableistPositionNumberOption
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istTransportGroup() As istTransportGroupDataTable
    Get
      Return Me.tableistTransportGroup
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property isvTransportCont() As isvTransportContDataTable
    Get
      Return Me.tableisvTransportCont
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istGroup() As istGroupDataTable
    Get
      Return Me.tableistGroup
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istGroups() As istGroupsDataTable
    Get
      Return Me.tableistGroups
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istMedia() As istMediaDataTable
    Get
      Return Me.tableistMedia
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istAccomodation() As istAccomodationDataTable
    Get
      Return Me.tableistAccomodation
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istCenter() As istCenterDataTable
    Get
      Return Me.tableistCenter
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istReservationTurn() As istReservationTurnDataTable
    Get
      Return Me.tableistReservationTurn
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istReservationPassengerTurn() As istReservationPassengerTurnDataTable
    Get
      Return Me.tableistReservationPassengerTurn
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istTransportType() As istTransportTypeDataTable
    Get
      Return Me.tableistTransportType
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istAccomodationSupplyType() As istAccomodationSupplyTypeDataTable
    Get
      Return Me.tableistAccomodationSupplyType
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istAccomodationRoomType() As istAccomodationRoomTypeDataTable
    Get
      Return Me.tableistAccomodationRoomType
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istUnitType() As istUnitTypeDataTable
    Get
      Return Me.tableistUnitType
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istAccomContAccom() As istAccomContAccomDataTable
    Get
      Return Me.tableistAccomContAccom
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istAccomContRoom() As istAccomContRoomDataTable
    Get
      Return Me.tableistAccomContRoom
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property istRealizeService() As istRealizeServiceDataTable
    Get
      Return Me.tableistRealizeService
    End Get
  End Property

  <System.ComponentModel.Browsable(False), _
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public ReadOnly Property isvResTicket() As isvResTicketDataTable
    Get
      Return Me.tableisvResTicket
    End Get
  End Property

  Public Overrides Function Clone() As DataSet
    Dim cln As ReservationDS = CType(MyBase.Clone, ReservationDS)
    cln.InitVars()
    Return cln
  End Function

  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

End Class
