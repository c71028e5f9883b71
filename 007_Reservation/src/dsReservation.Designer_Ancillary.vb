' Defines the typed ReservationDS data set's table setup and XML round-trip on top of
' System.Data.DataSet. InitClass builds a new instance: it sets the name, namespace, culture and
' constraint flags, then creates one typed table per kind and adds each to Tables while also
' storing it in a field. ReadXmlSerializable rebuilds the set from XML. It loads a plain DataSet,
' wraps every known table name in its typed class, copies the set-level settings and merges the
' rows. InitVars has to run after any change to Tables so that each table field again matches the
' collection; it runs after the merge and when a table is removed.
Option Strict Off
Option Explicit On

Partial Public Class ReservationDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Loads the reader's content into a temporary untyped DataSet first. Typed tables are then
    ''' created from whatever tables the XML actually contained, not from the fixed list that
    ''' InitClass builds.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Reset empties this set before rebuilding. Without it, the tables already present would
        ' remain, and the Tables.Add calls below would collide with tables of the same name and
        ' throw a DuplicateNameException.
        Me.Reset()
        Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
        ' ReadXml reads or infers the schema as well as the rows, so ds ends up with plain
        ' DataTable objects named as in the XML. An empty or table-less document leaves ds.Tables
        ' empty, and every check below is skipped.
        ds.ReadXml(reader)
        ' Each block follows the same rule: the name is looked up in the loaded set and, only if
        ' it is present, a typed table built from it is added here. A name missing from the XML
        ' leaves that typed table out, and InitVars later sets its field to Nothing.
        If (Not (ds.Tables("istReservation")) Is Nothing) Then
            Me.Tables.Add(New istReservationDataTable(ds.Tables("istReservation")))
        End If
        If (Not (ds.Tables("istReservationType")) Is Nothing) Then
            Me.Tables.Add(New istReservationTypeDataTable(ds.Tables("istReservationType")))
        End If
        If (Not (ds.Tables("istClient")) Is Nothing) Then
            Me.Tables.Add(New istClientDataTable(ds.Tables("istClient")))
        End If
        If (Not (ds.Tables("istCatalog")) Is Nothing) Then
            Me.Tables.Add(New istCatalogDataTable(ds.Tables("istCatalog")))
        End If
        If (Not (ds.Tables("istCountry")) Is Nothing) Then
            Me.Tables.Add(New istCountryDataTable(ds.Tables("istCountry")))
        End If
        If (Not (ds.Tables("istRegion")) Is Nothing) Then
            Me.Tables.Add(New istRegionDataTable(ds.Tables("istRegion")))
        End If
        If (Not (ds.Tables("istReservationStatus")) Is Nothing) Then
            Me.Tables.Add(New istReservationStatusDataTable(ds.Tables("istReservationStatus")))
        End If
        If (Not (ds.Tables("istCurrency")) Is Nothing) Then
            Me.Tables.Add(New istCurrencyDataTable(ds.Tables("istCurrency")))
        End If
        If (Not (ds.Tables("istOffice")) Is Nothing) Then
            Me.Tables.Add(New istOfficeDataTable(ds.Tables("istOffice")))
        End If
        If (Not (ds.Tables("istUser")) Is Nothing) Then
            Me.Tables.Add(New istUserDataTable(ds.Tables("istUser")))
        End If
        If (Not (ds.Tables("istReservationPassenger")) Is Nothing) Then
            Me.Tables.Add(New istReservationPassengerDataTable(ds.Tables("istReservationPassenger")))
        End If
        If (Not (ds.Tables("istProgram")) Is Nothing) Then
            Me.Tables.Add(New istProgramDataTable(ds.Tables("istProgram")))
        End If
        If (Not (ds.Tables("istPassengerService")) Is Nothing) Then
            Me.Tables.Add(New istPassengerServiceDataTable(ds.Tables("istPassengerService")))
        End If
        If (Not (ds.Tables("istClientAgent")) Is Nothing) Then
            Me.Tables.Add(New istClientAgentDataTable(ds.Tables("istClientAgent")))
        End If
        ' Names without the ist prefix, such as CashReceipt here and Finance below, use the same
        ' lookup. The string must match the name used in InitClass and InitVars, or the table
        ' would be added under one name and found by no field.
        If (Not (ds.Tables("CashReceipt")) Is Nothing) Then
            Me.Tables.Add(New CashReceiptDataTable(ds.Tables("CashReceipt")))
        End If
        If (Not (ds.Tables("istLanguage")) Is Nothing) Then
            Me.Tables.Add(New istLanguageDataTable(ds.Tables("istLanguage")))
        End If
        If (Not (ds.Tables("istClientSupplier")) Is Nothing) Then
            Me.Tables.Add(New istClientSupplierDataTable(ds.Tables("istClientSupplier")))
        End If
        If (Not (ds.Tables("istTravelCondition")) Is Nothing) Then
            Me.Tables.Add(New istTravelConditionDataTable(ds.Tables("istTravelCondition")))
        End If
        If (Not (ds.Tables("Finance")) Is Nothing) Then
            Me.Tables.Add(New FinanceDataTable(ds.Tables("Finance")))
        End If
        If (Not (ds.Tables("istOrganizationStatus")) Is Nothing) Then
            Me.Tables.Add(New istOrganizationStatusDataTable(ds.Tables("istOrganizationStatus")))
        End If
        If (Not (ds.Tables("istReservationDetailCont")) Is Nothing) Then
            Me.Tables.Add(New istReservationDetailContDataTable(ds.Tables("istReservationDetailCont")))
        End If
        If (Not (ds.Tables("istMister")) Is Nothing) Then
            Me.Tables.Add(New istMisterDataTable(ds.Tables("istMister")))
        End If
        If (Not (ds.Tables("istReservationDetail")) Is Nothing) Then
            Me.Tables.Add(New istReservationDetailDataTable(ds.Tables("istReservationDetail")))
        End If
        If (Not (ds.Tables("istProgramService")) Is Nothing) Then
            Me.Tables.Add(New istProgramServiceDataTable(ds.Tables("istProgramService")))
        End If
        If (Not (ds.Tables("istDateInterval")) Is Nothing) Then
            Me.Tables.Add(New istDateIntervalDataTable(ds.Tables("istDateInterval")))
        End If
        If (Not (ds.Tables("istPositionNumberOption")) Is Nothing) Then
            Me.Tables.Add(New istPositionNumberOptionDataTable(ds.Tables("istPositionNumberOption")))
        End If
        If (Not (ds.Tables("istTransportGroup")) Is Nothing) Then
            Me.Tables.Add(New istTransportGroupDataTable(ds.Tables("istTransportGroup")))
        End If
        ' isvTransportCont and, further down, isvResTicket use the isv prefix rather than ist. The
        ' lookup uses the literal string, so the prefix has to stay as written.
        If (Not (ds.Tables("isvTransportCont")) Is Nothing) Then
            Me.Tables.Add(New isvTransportContDataTable(ds.Tables("isvTransportCont")))
        End If
        If (Not (ds.Tables("istGroup")) Is Nothing) Then
            Me.Tables.Add(New istGroupDataTable(ds.Tables("istGroup")))
        End If
        ' istGroup and istGroups are two distinct names, each wrapped in its own typed class.
        ' Swapping them would put one table's rows under the other's field.
        If (Not (ds.Tables("istGroups")) Is Nothing) Then
            Me.Tables.Add(New istGroupsDataTable(ds.Tables("istGroups")))
        End If
        If (Not (ds.Tables("istMedia")) Is Nothing) Then
            Me.Tables.Add(New istMediaDataTable(ds.Tables("istMedia")))
        End If
        If (Not (ds.Tables("istAccomodation")) Is Nothing) Then
            Me.Tables.Add(New istAccomodationDataTable(ds.Tables("istAccomodation")))
        End If
        If (Not (ds.Tables("istCenter")) Is Nothing) Then
            Me.Tables.Add(New istCenterDataTable(ds.Tables("istCenter")))
        End If
        If (Not (ds.Tables("istReservationTurn")) Is Nothing) Then
            Me.Tables.Add(New istReservationTurnDataTable(ds.Tables("istReservationTurn")))
        End If
        If (Not (ds.Tables("istReservationPassengerTurn")) Is Nothing) Then
            Me.Tables.Add(New istReservationPassengerTurnDataTable(ds.Tables("istReservationPassengerTurn")))
        End If
        If (Not (ds.Tables("istTransportType")) Is Nothing) Then
            Me.Tables.Add(New istTransportTypeDataTable(ds.Tables("istTransportType")))
        End If
        If (Not (ds.Tables("istAccomodationSupplyType")) Is Nothing) Then
            Me.Tables.Add(New istAccomodationSupplyTypeDataTable(ds.Tables("istAccomodationSupplyType")))
        End If
        If (Not (ds.Tables("istAccomodationRoomType")) Is Nothing) Then
            Me.Tables.Add(New istAccomodationRoomTypeDataTable(ds.Tables("istAccomodationRoomType")))
        End If
        If (Not (ds.Tables("istUnitType")) Is Nothing) Then
            Me.Tables.Add(New istUnitTypeDataTable(ds.Tables("istUnitType")))
        End If
        If (Not (ds.Tables("istAccomContAccom")) Is Nothing) Then
            Me.Tables.Add(New istAccomContAccomDataTable(ds.Tables("istAccomContAccom")))
        End If
        If (Not (ds.Tables("istAccomContRoom")) Is Nothing) Then
            Me.Tables.Add(New istAccomContRoomDataTable(ds.Tables("istAccomContRoom")))
        End If
        If (Not (ds.Tables("istRealizeService")) Is Nothing) Then
            Me.Tables.Add(New istRealizeServiceDataTable(ds.Tables("istRealizeService")))
        End If
        ' This is the last known name. Any other table in the XML is not wrapped here and is left
        ' for Merge to bring in.
        If (Not (ds.Tables("isvResTicket")) Is Nothing) Then
            Me.Tables.Add(New isvResTicketDataTable(ds.Tables("isvResTicket")))
        End If
        ' The settings are copied before the merge so the rows land in a set that carries the
        ' document's name, namespace, culture and case rule. Locale and CaseSensitive set on a
        ' DataSet are inherited by tables that have not set their own, so string comparisons in
        ' the merged tables follow the document.
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        ' EnforceConstraints is taken from ds as well. When the loaded set enforces constraints,
        ' any unique or foreign-key violation left after the Merge below surfaces as an exception
        ' instead of passing silently.
        Me.EnforceConstraints = ds.EnforceConstraints
        ' Merge with preserveChanges False copies the rows of ds into the tables here, matched by
        ' name. MissingSchemaAction.Add adds any table or column found in ds but not here, so XML
        ' tables outside the known list still arrive, as plain DataTable objects with no typed
        ' field.
        Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
        ' InitVars comes last so the table fields point at the instances now in Tables, not at the
        ' ones Reset removed from the collection.
        Me.InitVars()
    End Sub

    ''' <summary>
    ''' Builds the schema reported by the XML-serialization hook by writing this set's own schema to
    ''' memory and parsing it back. The result therefore reflects the tables present in Tables at
    ''' the time of the call, including any added by a merge.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' With a Nothing encoding, XmlTextWriter writes UTF-8 to the stream.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding to 0 is required: after writing, the position sits at the end of the stream,
        ' and XmlSchema.Read would find no content.
        stream.Position = 0
        ' With Nothing as the validation handler, XmlSchema.Read throws an XmlSchemaException on a
        ' malformed schema instead of reporting it through a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Rebinds every table field to the table of the same name in Tables, then calls that table's
    ''' own InitVars. Friend scope lets other code in the assembly rerun it after changing Tables.
    ''' </summary>
    Friend Sub InitVars()
        ' CType throws InvalidCastException if a table with this name exists but is not an
        ' istReservationDataTable. If no table has this name, the lookup gives Nothing and the
        ' field becomes Nothing.
        Me.tableistReservation = CType(Me.Tables("istReservation"), istReservationDataTable)
        ' The Nothing check keeps a set that lacks this table, such as one read from XML without
        ' it, from failing here. Code that reads the field must then expect Nothing.
        If (Not (Me.tableistReservation) Is Nothing) Then
            Me.tableistReservation.InitVars()
        End If
        Me.tableistReservationType = CType(Me.Tables("istReservationType"), istReservationTypeDataTable)
        If (Not (Me.tableistReservationType) Is Nothing) Then
            Me.tableistReservationType.InitVars()
        End If
        Me.tableistClient = CType(Me.Tables("istClient"), istClientDataTable)
        If (Not (Me.tableistClient) Is Nothing) Then
            Me.tableistClient.InitVars()
        End If
        Me.tableistCatalog = CType(Me.Tables("istCatalog"), istCatalogDataTable)
        If (Not (Me.tableistCatalog) Is Nothing) Then
            Me.tableistCatalog.InitVars()
        End If
        Me.tableistCountry = CType(Me.Tables("istCountry"), istCountryDataTable)
        If (Not (Me.tableistCountry) Is Nothing) Then
            Me.tableistCountry.InitVars()
        End If
        Me.tableistRegion = CType(Me.Tables("istRegion"), istRegionDataTable)
        If (Not (Me.tableistRegion) Is Nothing) Then
            Me.tableistRegion.InitVars()
        End If
        Me.tableistReservationStatus = CType(Me.Tables("istReservationStatus"), istReservationStatusDataTable)
        If (Not (Me.tableistReservationStatus) Is Nothing) Then
            Me.tableistReservationStatus.InitVars()
        End If
        Me.tableistCurrency = CType(Me.Tables("istCurrency"), istCurrencyDataTable)
        If (Not (Me.tableistCurrency) Is Nothing) Then
            Me.tableistCurrency.InitVars()
        End If
        Me.tableistOffice = CType(Me.Tables("istOffice"), istOfficeDataTable)
        If (Not (Me.tableistOffice) Is Nothing) Then
            Me.tableistOffice.InitVars()
        End If
        Me.tableistUser = CType(Me.Tables("istUser"), istUserDataTable)
        If (Not (Me.tableistUser) Is Nothing) Then
            Me.tableistUser.InitVars()
        End If
        Me.tableistReservationPassenger = CType(Me.Tables("istReservationPassenger"), istReservationPassengerDataTable)
        If (Not (Me.tableistReservationPassenger) Is Nothing) Then
            Me.tableistReservationPassenger.InitVars()
        End If
        Me.tableistProgram = CType(Me.Tables("istProgram"), istProgramDataTable)
        If (Not (Me.tableistProgram) Is Nothing) Then
            Me.tableistProgram.InitVars()
        End If
        Me.tableistPassengerService = CType(Me.Tables("istPassengerService"), istPassengerServiceDataTable)
        If (Not (Me.tableistPassengerService) Is Nothing) Then
            Me.tableistPassengerService.InitVars()
        End If
        Me.tableistClientAgent = CType(Me.Tables("istClientAgent"), istClientAgentDataTable)
        If (Not (Me.tableistClientAgent) Is Nothing) Then
            Me.tableistClientAgent.InitVars()
        End If
        Me.tableCashReceipt = CType(Me.Tables("CashReceipt"), CashReceiptDataTable)
        If (Not (Me.tableCashReceipt) Is Nothing) Then
            Me.tableCashReceipt.InitVars()
        End If
        Me.tableistLanguage = CType(Me.Tables("istLanguage"), istLanguageDataTable)
        If (Not (Me.tableistLanguage) Is Nothing) Then
            Me.tableistLanguage.InitVars()
        End If
        Me.tableistClientSupplier = CType(Me.Tables("istClientSupplier"), istClientSupplierDataTable)
        If (Not (Me.tableistClientSupplier) Is Nothing) Then
            Me.tableistClientSupplier.InitVars()
        End If
        Me.tableistTravelCondition = CType(Me.Tables("istTravelCondition"), istTravelConditionDataTable)
        If (Not (Me.tableistTravelCondition) Is Nothing) Then
            Me.tableistTravelCondition.InitVars()
        End If
        Me.tableFinance = CType(Me.Tables("Finance"), FinanceDataTable)
        If (Not (Me.tableFinance) Is Nothing) Then
            Me.tableFinance.InitVars()
        End If
        Me.tableistOrganizationStatus = CType(Me.Tables("istOrganizationStatus"), istOrganizationStatusDataTable)
        If (Not (Me.tableistOrganizationStatus) Is Nothing) Then
            Me.tableistOrganizationStatus.InitVars()
        End If
        Me.tableistReservationDetailCont = CType(Me.Tables("istReservationDetailCont"), istReservationDetailContDataTable)
        If (Not (Me.tableistReservationDetailCont) Is Nothing) Then
            Me.tableistReservationDetailCont.InitVars()
        End If
        Me.tableistMister = CType(Me.Tables("istMister"), istMisterDataTable)
        If (Not (Me.tableistMister) Is Nothing) Then
            Me.tableistMister.InitVars()
        End If
        Me.tableistReservationDetail = CType(Me.Tables("istReservationDetail"), istReservationDetailDataTable)
        If (Not (Me.tableistReservationDetail) Is Nothing) Then
            Me.tableistReservationDetail.InitVars()
        End If
        Me.tableistProgramService = CType(Me.Tables("istProgramService"), istProgramServiceDataTable)
        If (Not (Me.tableistProgramService) Is Nothing) Then
            Me.tableistProgramService.InitVars()
        End If
        Me.tableistDateInterval = CType(Me.Tables("istDateInterval"), istDateIntervalDataTable)
        If (Not (Me.tableistDateInterval) Is Nothing) Then
            Me.tableistDateInterval.InitVars()
        End If
        Me.tableistPositionNumberOption = CType(Me.Tables("istPositionNumberOption"), istPositionNumberOptionDataTable)
        If (Not (Me.tableistPositionNumberOption) Is Nothing) Then
            Me.tableistPositionNumberOption.InitVars()
        End If
        Me.tableistTransportGroup = CType(Me.Tables("istTransportGroup"), istTransportGroupDataTable)
        If (Not (Me.tableistTransportGroup) Is Nothing) Then
            Me.tableistTransportGroup.InitVars()
        End If
        Me.tableisvTransportCont = CType(Me.Tables("isvTransportCont"), isvTransportContDataTable)
        If (Not (Me.tableisvTransportCont) Is Nothing) Then
            Me.tableisvTransportCont.InitVars()
        End If
        Me.tableistGroup = CType(Me.Tables("istGroup"), istGroupDataTable)
        If (Not (Me.tableistGroup) Is Nothing) Then
            Me.tableistGroup.InitVars()
        End If
        ' istGroups follows istGroup here, as in the other two lists. The two fields are
        ' independent, and either can be Nothing without the other.
        Me.tableistGroups = CType(Me.Tables("istGroups"), istGroupsDataTable)
        If (Not (Me.tableistGroups) Is Nothing) Then
            Me.tableistGroups.InitVars()
        End If
        Me.tableistMedia = CType(Me.Tables("istMedia"), istMediaDataTable)
        If (Not (Me.tableistMedia) Is Nothing) Then
            Me.tableistMedia.InitVars()
        End If
        Me.tableistAccomodation = CType(Me.Tables("istAccomodation"), istAccomodationDataTable)
        If (Not (Me.tableistAccomodation) Is Nothing) Then
            Me.tableistAccomodation.InitVars()
        End If
        Me.tableistCenter = CType(Me.Tables("istCenter"), istCenterDataTable)
        If (Not (Me.tableistCenter) Is Nothing) Then
            Me.tableistCenter.InitVars()
        End If
        Me.tableistReservationTurn = CType(Me.Tables("istReservationTurn"), istReservationTurnDataTable)
        If (Not (Me.tableistReservationTurn) Is Nothing) Then
            Me.tableistReservationTurn.InitVars()
        End If
        Me.tableistReservationPassengerTurn = CType(Me.Tables("istReservationPassengerTurn"), istReservationPassengerTurnDataTable)
        If (Not (Me.tableistReservationPassengerTurn) Is Nothing) Then
            Me.tableistReservationPassengerTurn.InitVars()
        End If
        Me.tableistTransportType = CType(Me.Tables("istTransportType"), istTransportTypeDataTable)
        If (Not (Me.tableistTransportType) Is Nothing) Then
            Me.tableistTransportType.InitVars()
        End If
        Me.tableistAccomodationSupplyType = CType(Me.Tables("istAccomodationSupplyType"), istAccomodationSupplyTypeDataTable)
        If (Not (Me.tableistAccomodationSupplyType) Is Nothing) Then
            Me.tableistAccomodationSupplyType.InitVars()
        End If
        Me.tableistAccomodationRoomType = CType(Me.Tables("istAccomodationRoomType"), istAccomodationRoomTypeDataTable)
        If (Not (Me.tableistAccomodationRoomType) Is Nothing) Then
            Me.tableistAccomodationRoomType.InitVars()
        End If
        Me.tableistUnitType = CType(Me.Tables("istUnitType"), istUnitTypeDataTable)
        If (Not (Me.tableistUnitType) Is Nothing) Then
            Me.tableistUnitType.InitVars()
        End If
        Me.tableistAccomContAccom = CType(Me.Tables("istAccomContAccom"), istAccomContAccomDataTable)
        If (Not (Me.tableistAccomContAccom) Is Nothing) Then
            Me.tableistAccomContAccom.InitVars()
        End If
        Me.tableistAccomContRoom = CType(Me.Tables("istAccomContRoom"), istAccomContRoomDataTable)
        If (Not (Me.tableistAccomContRoom) Is Nothing) Then
            Me.tableistAccomContRoom.InitVars()
        End If
        Me.tableistRealizeService = CType(Me.Tables("istRealizeService"), istRealizeServiceDataTable)
        If (Not (Me.tableistRealizeService) Is Nothing) Then
            Me.tableistRealizeService.InitVars()
        End If
        ' This is the last table. Once past it, every field either matches the table of its name
        ' in Tables or is Nothing.
        Me.tableisvResTicket = CType(Me.Tables("isvResTicket"), isvResTicketDataTable)
        If (Not (Me.tableisvResTicket) Is Nothing) Then
            Me.tableisvResTicket.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the default shape of a new set. It applies the set-level settings first, then adds
    ''' one empty typed table per kind, in the same order that ReadXmlSerializable and InitVars walk
    ''' them.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ReservationDS"
        Me.Prefix = ""
        ' The namespace and DataSetName together qualify the elements that WriteXml and
        ' WriteXmlSchema emit. Changing either changes the XML that any reader of this set must
        ' accept.
        Me.Namespace = "http://www.tempuri.org/ReservationDS.xsd"
        ' The hu-HU culture governs string comparison and sorting, for example in Select filters
        ' and DataView sorts, for every table that has not set its own Locale.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With CaseSensitive False, string comparisons in filters, sorts and unique constraints
        ' treat "ABC" and "abc" as equal.
        Me.CaseSensitive = False
        ' With EnforceConstraints True, unique and foreign-key violations throw as rows change
        ' instead of being allowed to accumulate.
        Me.EnforceConstraints = True
        ' Each table is stored in its field before it is added, so the field and the Tables entry
        ' are the same object.
        Me.tableistReservation = New istReservationDataTable()
        Me.Tables.Add(Me.tableistReservation)
        Me.tableistReservationType = New istReservationTypeDataTable()
        Me.Tables.Add(Me.tableistReservationType)
        Me.tableistClient = New istClientDataTable()
        Me.Tables.Add(Me.tableistClient)
        Me.tableistCatalog = New istCatalogDataTable()
        Me.Tables.Add(Me.tableistCatalog)
        Me.tableistCountry = New istCountryDataTable()
        Me.Tables.Add(Me.tableistCountry)
        Me.tableistRegion = New istRegionDataTable()
        Me.Tables.Add(Me.tableistRegion)
        Me.tableistReservationStatus = New istReservationStatusDataTable()
        Me.Tables.Add(Me.tableistReservationStatus)
        Me.tableistCurrency = New istCurrencyDataTable()
        Me.Tables.Add(Me.tableistCurrency)
        Me.tableistOffice = New istOfficeDataTable()
        Me.Tables.Add(Me.tableistOffice)
        Me.tableistUser = New istUserDataTable()
        Me.Tables.Add(Me.tableistUser)
        Me.tableistReservationPassenger = New istReservationPassengerDataTable()
        Me.Tables.Add(Me.tableistReservationPassenger)
        Me.tableistProgram = New istProgramDataTable()
        Me.Tables.Add(Me.tableistProgram)
        Me.tableistPassengerService = New istPassengerServiceDataTable()
        Me.Tables.Add(Me.tableistPassengerService)
        Me.tableistClientAgent = New istClientAgentDataTable()
        Me.Tables.Add(Me.tableistClientAgent)
        Me.tableCashReceipt = New CashReceiptDataTable()
        Me.Tables.Add(Me.tableCashReceipt)
        Me.tableistLanguage = New istLanguageDataTable()
        Me.Tables.Add(Me.tableistLanguage)
        Me.tableistClientSupplier = New istClientSupplierDataTable()
        Me.Tables.Add(Me.tableistClientSupplier)
        Me.tableistTravelCondition = New istTravelConditionDataTable()
        Me.Tables.Add(Me.tableistTravelCondition)
        Me.tableFinance = New FinanceDataTable()
        Me.Tables.Add(Me.tableFinance)
        Me.tableistOrganizationStatus = New istOrganizationStatusDataTable()
        Me.Tables.Add(Me.tableistOrganizationStatus)
        Me.tableistReservationDetailCont = New istReservationDetailContDataTable()
        Me.Tables.Add(Me.tableistReservationDetailCont)
        Me.tableistMister = New istMisterDataTable()
        Me.Tables.Add(Me.tableistMister)
        Me.tableistReservationDetail = New istReservationDetailDataTable()
        Me.Tables.Add(Me.tableistReservationDetail)
        Me.tableistProgramService = New istProgramServiceDataTable()
        Me.Tables.Add(Me.tableistProgramService)
        Me.tableistDateInterval = New istDateIntervalDataTable()
        Me.Tables.Add(Me.tableistDateInterval)
        Me.tableistPositionNumberOption = New istPositionNumberOptionDataTable()
        Me.Tables.Add(Me.tableistPositionNumberOption)
        Me.tableistTransportGroup = New istTransportGroupDataTable()
        Me.Tables.Add(Me.tableistTransportGroup)
        Me.tableisvTransportCont = New isvTransportContDataTable()
        Me.Tables.Add(Me.tableisvTransportCont)
        Me.tableistGroup = New istGroupDataTable()
        Me.Tables.Add(Me.tableistGroup)
        Me.tableistGroups = New istGroupsDataTable()
        Me.Tables.Add(Me.tableistGroups)
        Me.tableistMedia = New istMediaDataTable()
        Me.Tables.Add(Me.tableistMedia)
        Me.tableistAccomodation = New istAccomodationDataTable()
        Me.Tables.Add(Me.tableistAccomodation)
        Me.tableistCenter = New istCenterDataTable()
        Me.Tables.Add(Me.tableistCenter)
        Me.tableistReservationTurn = New istReservationTurnDataTable()
        Me.Tables.Add(Me.tableistReservationTurn)
        Me.tableistReservationPassengerTurn = New istReservationPassengerTurnDataTable()
        Me.Tables.Add(Me.tableistReservationPassengerTurn)
        Me.tableistTransportType = New istTransportTypeDataTable()
        Me.Tables.Add(Me.tableistTransportType)
        Me.tableistAccomodationSupplyType = New istAccomodationSupplyTypeDataTable()
        Me.Tables.Add(Me.tableistAccomodationSupplyType)
        Me.tableistAccomodationRoomType = New istAccomodationRoomTypeDataTable()
        Me.Tables.Add(Me.tableistAccomodationRoomType)
        Me.tableistUnitType = New istUnitTypeDataTable()
        Me.Tables.Add(Me.tableistUnitType)
        Me.tableistAccomContAccom = New istAccomContAccomDataTable()
        Me.Tables.Add(Me.tableistAccomContAccom)
        Me.tableistAccomContRoom = New istAccomContRoomDataTable()
        Me.Tables.Add(Me.tableistAccomContRoom)
        Me.tableistRealizeService = New istRealizeServiceDataTable()
        Me.Tables.Add(Me.tableistRealizeService)
        ' isvResTicket is added last, which ends the fixed list. A table added later has no field
        ' unless its name is also added to InitVars.
        Me.tableisvResTicket = New isvResTicketDataTable()
        Me.Tables.Add(Me.tableisvResTicket)
    End Sub

    ''' <summary>
    ''' Under the component-model ShouldSerialize naming convention, returning False tells designers
    ''' and serializers that the member named by the suffix has no value of its own to persist. The
    ''' tables travel inside the data set's Tables collection instead.
    ''' </summary>
    Private Function ShouldSerializeistReservation() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistReservationType() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistClient() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistCatalog() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistCountry() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistRegion() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistReservationStatus() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistCurrency() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistOffice() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistUser() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistReservationPassenger() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistProgram() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistPassengerService() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistClientAgent() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The same applies to CashReceipt. Every ShouldSerialize method in this class returns the
    ''' constant False, whether or not the table holds rows.
    ''' </summary>
    Private Function ShouldSerializeCashReceipt() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistLanguage() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistClientSupplier() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistTravelCondition() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeFinance() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistOrganizationStatus() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistReservationDetailCont() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistMister() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistReservationDetail() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistProgramService() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistDateInterval() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistPositionNumberOption() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistTransportGroup() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeisvTransportCont() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistGroup() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistGroups() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistMedia() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistAccomodation() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistCenter() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistReservationTurn() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistReservationPassengerTurn() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistTransportType() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistAccomodationSupplyType() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistAccomodationRoomType() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistUnitType() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistAccomContAccom() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistAccomContRoom() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistRealizeService() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' This is the last of these methods. A table added to the set would need a matching method
    ''' here to get the same treatment.
    ''' </summary>
    Private Function ShouldSerializeisvResTicket() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Handles a collection-change notification. Only a Remove rebinds the fields, so a field that
    ''' pointed at a removed table is reset to Nothing instead of holding a table that is no longer
    ''' in Tables.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only Action is compared; the element in e is not inspected, so removing any single table
        ' reruns the rebinding for all fields. Add and Refresh actions do nothing here.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class istReservationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' The Changing/Changed and Deleting/Deleted pairs mirror DataTable's own row events. They
        ''' are typed with istReservationRowChangeEventHandler rather than the base
        ''' DataRowChangeEventHandler.
        ''' </summary>
        Public Event istReservationRowChanging As istReservationRowChangeEventHandler

        ''' <summary>
        ''' In DataTable's event order, the Changed event follows the corresponding Changing event
        ''' once the change has been applied.
        ''' </summary>
        Public Event istReservationRowChanged As istReservationRowChangeEventHandler

        ''' <summary>
        ''' The deleting event comes before the deleted one, matching the order of DataTable's
        ''' RowDeleting and RowDeleted.
        ''' </summary>
        Public Event istReservationRowDeleting As istReservationRowChangeEventHandler

        ''' <summary>
        ''' By the time a row is reported as deleted, its current values can no longer be read; only
        ''' its Original version remains accessible.
        ''' </summary>
        Public Event istReservationRowDeleted As istReservationRowChangeEventHandler

        ''' <summary>
        ''' These column fields hold references only. Declaring them creates no columns, so each
        ''' field is Nothing until something assigns it.
        ''' </summary>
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

        Private columnres_client_TechIdServiceSupplier As Global.System.Data.DataColumn

        Private columnres_ConfirmationPrinted As Global.System.Data.DataColumn

        Private columnres_SubNumber As Global.System.Data.DataColumn

        Private columnres_admin_TechId As Global.System.Data.DataColumn

        Private columnres_orgstatus_UniId As Global.System.Data.DataColumn

        Private columnvoucher_user_Name As Global.System.Data.DataColumn

        Private columnvoucher_office_Name As Global.System.Data.DataColumn

        Private columnres_Several As Global.System.Data.DataColumn

        Private columnres_Accomodation As Global.System.Data.DataColumn

        Private columnres_ResellerAgent As Global.System.Data.DataColumn

        Private columnres_ResellerConsignee As Global.System.Data.DataColumn

        Private columnres_media_UniId As Global.System.Data.DataColumn

        Private columnres_StornoInsurance As Global.System.Data.DataColumn

        Private columnres_OnlyTransport As Global.System.Data.DataColumn

        Private columnFoutasNeve As Global.System.Data.DataColumn

        ''' <summary>
        ''' res_StornoDate ends the column fields. A column added to this table would need its own
        ''' field declared alongside these.
        ''' </summary>
        Private columnres_StornoDate As Global.System.Data.DataColumn

    End Class

End Class
