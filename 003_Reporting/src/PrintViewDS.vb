Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits System.Data.DataSet
    
    ''' <summary>
    ''' Points each typed table field at the table of the same name now in MyBase.Tables, so the
    ''' fields follow whatever set of tables the dataset holds at this point. The lookup is by name
    ''' string, so each string here must equal the name the matching table actually carries. A
    ''' mismatch does not fail here; it leaves that field Nothing.
    ''' </summary>
    Friend Overloads Sub InitVars()
        ' Tables(name) returns Nothing when no table has that name, and CType lets Nothing pass
        ' through. A table with that name but of another type makes CType throw
        ' InvalidCastException instead.
        Me.tableistCurrency = CType(MyBase.Tables("istCurrency"),istCurrencyDataTable)
        ' A missing table is tolerated. The field stays Nothing and the table's own InitVars is
        ' skipped, so any later use of this field has to expect Nothing.
        If (Not (Me.tableistCurrency) Is Nothing) Then
            ' The call comes after the field has been reassigned, so it runs on the instance that
            ' Tables holds now, not on any table the field pointed to before this method started.
            Me.tableistCurrency.InitVars
        End If
        ' Each following block repeats the same three steps for one table: look up by name, cast,
        ' and call InitVars only when the table was found. A block reads only its own name and
        ' writes only its own field, so moving blocks around changes no field's final value. The
        ' order mirrors the Add order in InitClass.
        Me.tableisvCashReceiptByOfficeCurrency = CType(MyBase.Tables("isvCashReceiptByOfficeCurrency"),isvCashReceiptByOfficeCurrencyDataTable)
        If (Not (Me.tableisvCashReceiptByOfficeCurrency) Is Nothing) Then
            ' This check only ever sees Nothing or a table of the right class. A table of the
            ' wrong class has already thrown at the cast above, so the check guards against a
            ' missing name and nothing else.
            Me.tableisvCashReceiptByOfficeCurrency.InitVars
        End If
        ' CType here is a reference conversion with a runtime type check, not a copy, so the field
        ' and Tables end up holding the same object. A table whose class derives from
        ' isvInvoiceVATDataTable also passes the check, while a table of any unrelated class
        ' throws.
        Me.tableisvInvoiceVAT = CType(MyBase.Tables("isvInvoiceVAT"),isvInvoiceVATDataTable)
        If (Not (Me.tableisvInvoiceVAT) Is Nothing) Then
            Me.tableisvInvoiceVAT.InitVars
        End If
        Me.tableisvSupplierVAT = CType(MyBase.Tables("isvSupplierVAT"),isvSupplierVATDataTable)
        If (Not (Me.tableisvSupplierVAT) Is Nothing) Then
            Me.tableisvSupplierVAT.InitVars
        End If
        ' A field that held a table before this call is overwritten even when the lookup now
        ' fails. If istVAT was removed from Tables, the field becomes Nothing. Any other variable
        ' still holding the old table keeps that detached instance.
        Me.tableistVAT = CType(MyBase.Tables("istVAT"),istVATDataTable)
        If (Not (Me.tableistVAT) Is Nothing) Then
            Me.tableistVAT.InitVars
        End If
        ' istCurrencyRate and istCurrency are looked up independently, and finding one says
        ' nothing about the other. Code that uses both must test each field for Nothing on its
        ' own.
        Me.tableistCurrencyRate = CType(MyBase.Tables("istCurrencyRate"),istCurrencyRateDataTable)
        If (Not (Me.tableistCurrencyRate) Is Nothing) Then
            Me.tableistCurrencyRate.InitVars
        End If
        Me.tableistUser = CType(MyBase.Tables("istUser"),istUserDataTable)
        If (Not (Me.tableistUser) Is Nothing) Then
            Me.tableistUser.InitVars
        End If
        Me.tableisvInvoiceFlightTicket = CType(MyBase.Tables("isvInvoiceFlightTicket"),isvInvoiceFlightTicketDataTable)
        If (Not (Me.tableisvInvoiceFlightTicket) Is Nothing) Then
            Me.tableisvInvoiceFlightTicket.InitVars
        End If
        Me.tableisvFlightTicket = CType(MyBase.Tables("isvFlightTicket"),isvFlightTicketDataTable)
        If (Not (Me.tableisvFlightTicket) Is Nothing) Then
            Me.tableisvFlightTicket.InitVars
        End If
        Me.tableisvStockOwn = CType(MyBase.Tables("isvStockOwn"),isvStockOwnDataTable)
        If (Not (Me.tableisvStockOwn) Is Nothing) Then
            Me.tableisvStockOwn.InitVars
        End If
        Me.tableisvTransportCont = CType(MyBase.Tables("isvTransportCont"),isvTransportContDataTable)
        If (Not (Me.tableisvTransportCont) Is Nothing) Then
            Me.tableisvTransportCont.InitVars
        End If
        Me.tableisvStockMove = CType(MyBase.Tables("isvStockMove"),isvStockMoveDataTable)
        If (Not (Me.tableisvStockMove) Is Nothing) Then
            Me.tableisvStockMove.InitVars
        End If
        Me.tableisvUserRules = CType(MyBase.Tables("isvUserRules"),isvUserRulesDataTable)
        If (Not (Me.tableisvUserRules) Is Nothing) Then
            Me.tableisvUserRules.InitVars
        End If
        ' isvListForm_Client and isvListForm_Reservation differ only after the underscore. If this
        ' string were mistyped as the other name while that table exists, the lookup would find a
        ' table of the other class and CType would throw.
        Me.tableisvListForm_Client = CType(MyBase.Tables("isvListForm_Client"),isvListForm_ClientDataTable)
        If (Not (Me.tableisvListForm_Client) Is Nothing) Then
            Me.tableisvListForm_Client.InitVars
        End If
        Me.tableisvTokenDetail = CType(MyBase.Tables("isvTokenDetail"),isvTokenDetailDataTable)
        If (Not (Me.tableisvTokenDetail) Is Nothing) Then
            Me.tableisvTokenDetail.InitVars
        End If
        ' The five isvAccountVista_ lookups share a stem but are five separate keys. The
        ' underscore and the full suffix must match, so isvAccountVista_Supplier and
        ' isvAccountVista_SupplierDetail never resolve to each other.
        Me.tableisvAccountVista_Customer = CType(MyBase.Tables("isvAccountVista_Customer"),isvAccountVista_CustomerDataTable)
        If (Not (Me.tableisvAccountVista_Customer) Is Nothing) Then
            Me.tableisvAccountVista_Customer.InitVars
        End If
        Me.tableisvAccountVista_Supplier = CType(MyBase.Tables("isvAccountVista_Supplier"),isvAccountVista_SupplierDataTable)
        If (Not (Me.tableisvAccountVista_Supplier) Is Nothing) Then
            Me.tableisvAccountVista_Supplier.InitVars
        End If
        Me.tableisvAccountVista_Program = CType(MyBase.Tables("isvAccountVista_Program"),isvAccountVista_ProgramDataTable)
        If (Not (Me.tableisvAccountVista_Program) Is Nothing) Then
            Me.tableisvAccountVista_Program.InitVars
        End If
        Me.tableisvAccountVista_InvoiceDetail = CType(MyBase.Tables("isvAccountVista_InvoiceDetail"),isvAccountVista_InvoiceDetailDataTable)
        If (Not (Me.tableisvAccountVista_InvoiceDetail) Is Nothing) Then
            Me.tableisvAccountVista_InvoiceDetail.InitVars
        End If
        Me.tableisvAccountVista_SupplierDetail = CType(MyBase.Tables("isvAccountVista_SupplierDetail"),isvAccountVista_SupplierDetailDataTable)
        If (Not (Me.tableisvAccountVista_SupplierDetail) Is Nothing) Then
            Me.tableisvAccountVista_SupplierDetail.InitVars
        End If
        Me.tableisvSupplierOnReservation = CType(MyBase.Tables("isvSupplierOnReservation"),isvSupplierOnReservationDataTable)
        If (Not (Me.tableisvSupplierOnReservation) Is Nothing) Then
            Me.tableisvSupplierOnReservation.InitVars
        End If
        Me.tableisvListForm_Reservation = CType(MyBase.Tables("isvListForm_Reservation"),isvListForm_ReservationDataTable)
        If (Not (Me.tableisvListForm_Reservation) Is Nothing) Then
            Me.tableisvListForm_Reservation.InitVars
        End If
        Me.tableisvSupplier = CType(MyBase.Tables("isvSupplier"),isvSupplierDataTable)
        If (Not (Me.tableisvSupplier) Is Nothing) Then
            Me.tableisvSupplier.InitVars
        End If
        Me.tableisvSupplierMedia = CType(MyBase.Tables("isvSupplierMedia"),isvSupplierMediaDataTable)
        If (Not (Me.tableisvSupplierMedia) Is Nothing) Then
            Me.tableisvSupplierMedia.InitVars
        End If
        ' isvInvoice is the leading part of isvInvoiceVAT, isvInvoiceItems, isvInvoicePosition and
        ' several other names, but Tables(name) compares whole names. This lookup binds only a
        ' table named exactly isvInvoice. When that table is absent it returns Nothing and does
        ' not pick a longer-named table.
        Me.tableisvInvoice = CType(MyBase.Tables("isvInvoice"),isvInvoiceDataTable)
        If (Not (Me.tableisvInvoice) Is Nothing) Then
            Me.tableisvInvoice.InitVars
        End If
        Me.tableisvPassengerEmails = CType(MyBase.Tables("isvPassengerEmails"),isvPassengerEmailsDataTable)
        If (Not (Me.tableisvPassengerEmails) Is Nothing) Then
            Me.tableisvPassengerEmails.InitVars
        End If
        Me.tablePassengerList_Passenger = CType(MyBase.Tables("PassengerList_Passenger"),PassengerList_PassengerDataTable)
        If (Not (Me.tablePassengerList_Passenger) Is Nothing) Then
            Me.tablePassengerList_Passenger.InitVars
        End If
        Me.tablePassengerList_RoomType = CType(MyBase.Tables("PassengerList_RoomType"),PassengerList_RoomTypeDataTable)
        If (Not (Me.tablePassengerList_RoomType) Is Nothing) Then
            Me.tablePassengerList_RoomType.InitVars
        End If
        Me.tablePassengerList_Reservation = CType(MyBase.Tables("PassengerList_Reservation"),PassengerList_ReservationDataTable)
        If (Not (Me.tablePassengerList_Reservation) Is Nothing) Then
            Me.tablePassengerList_Reservation.InitVars
        End If
        Me.tableistOffice = CType(MyBase.Tables("istOffice"),istOfficeDataTable)
        If (Not (Me.tableistOffice) Is Nothing) Then
            Me.tableistOffice.InitVars
        End If
        Me.tableistBookKeepingConfig = CType(MyBase.Tables("istBookKeepingConfig"),istBookKeepingConfigDataTable)
        If (Not (Me.tableistBookKeepingConfig) Is Nothing) Then
            Me.tableistBookKeepingConfig.InitVars
        End If
        ' isvInvoiceItems is bound independently of isvInvoice. If only one of the two tables is
        ' present, exactly one of the two fields is set and the other is Nothing.
        Me.tableisvInvoiceItems = CType(MyBase.Tables("isvInvoiceItems"),isvInvoiceItemsDataTable)
        If (Not (Me.tableisvInvoiceItems) Is Nothing) Then
            Me.tableisvInvoiceItems.InitVars
        End If
        Me.tableisvPretence = CType(MyBase.Tables("isvPretence"),isvPretenceDataTable)
        If (Not (Me.tableisvPretence) Is Nothing) Then
            Me.tableisvPretence.InitVars
        End If
        Me.tableistCenter = CType(MyBase.Tables("istCenter"),istCenterDataTable)
        If (Not (Me.tableistCenter) Is Nothing) Then
            Me.tableistCenter.InitVars
        End If
        Me.tableisvInvoicePosition = CType(MyBase.Tables("isvInvoicePosition"),isvInvoicePositionDataTable)
        If (Not (Me.tableisvInvoicePosition) Is Nothing) Then
            Me.tableisvInvoicePosition.InitVars
        End If
        Me.tableisvContractMonetaryTransactions = CType(MyBase.Tables("isvContractMonetaryTransactions"),isvContractMonetaryTransactionsDataTable)
        If (Not (Me.tableisvContractMonetaryTransactions) Is Nothing) Then
            Me.tableisvContractMonetaryTransactions.InitVars
        End If
        ' isvReservationWithoutPremiumNotMadeOut begins with the full name used in the next block.
        ' Because names match only whole, a dataset holding only this longer table leaves
        ' tableisvReservationWithoutPremium as Nothing; that field never borrows this table.
        Me.tableisvReservationWithoutPremiumNotMadeOut = CType(MyBase.Tables("isvReservationWithoutPremiumNotMadeOut"),isvReservationWithoutPremiumNotMadeOutDataTable)
        If (Not (Me.tableisvReservationWithoutPremiumNotMadeOut) Is Nothing) Then
            Me.tableisvReservationWithoutPremiumNotMadeOut.InitVars
        End If
        Me.tableisvReservationWithoutPremium = CType(MyBase.Tables("isvReservationWithoutPremium"),isvReservationWithoutPremiumDataTable)
        If (Not (Me.tableisvReservationWithoutPremium) Is Nothing) Then
            Me.tableisvReservationWithoutPremium.InitVars
        End If
        Me.tableisvInsuranceInvoice = CType(MyBase.Tables("isvInsuranceInvoice"),isvInsuranceInvoiceDataTable)
        If (Not (Me.tableisvInsuranceInvoice) Is Nothing) Then
            Me.tableisvInsuranceInvoice.InitVars
        End If
        Me.tableisvCashRegister = CType(MyBase.Tables("isvCashRegister"),isvCashRegisterDataTable)
        If (Not (Me.tableisvCashRegister) Is Nothing) Then
            Me.tableisvCashRegister.InitVars
        End If
        Me.tableisvFlightTicketStat = CType(MyBase.Tables("isvFlightTicketStat"),isvFlightTicketStatDataTable)
        If (Not (Me.tableisvFlightTicketStat) Is Nothing) Then
            Me.tableisvFlightTicketStat.InitVars
        End If
        Me.tableisvReservationWithoutInvoice = CType(MyBase.Tables("isvReservationWithoutInvoice"),isvReservationWithoutInvoiceDataTable)
        If (Not (Me.tableisvReservationWithoutInvoice) Is Nothing) Then
            Me.tableisvReservationWithoutInvoice.InitVars
        End If
        Me.tableisvSettlement = CType(MyBase.Tables("isvSettlement"),isvSettlementDataTable)
        If (Not (Me.tableisvSettlement) Is Nothing) Then
            Me.tableisvSettlement.InitVars
        End If
        Me.tableisvActualReceiptsAtLarge = CType(MyBase.Tables("isvActualReceiptsAtLarge"),isvActualReceiptsAtLargeDataTable)
        If (Not (Me.tableisvActualReceiptsAtLarge) Is Nothing) Then
            Me.tableisvActualReceiptsAtLarge.InitVars
        End If
        Me.tableisvAirlineSales = CType(MyBase.Tables("isvAirlineSales"),isvAirlineSalesDataTable)
        If (Not (Me.tableisvAirlineSales) Is Nothing) Then
            Me.tableisvAirlineSales.InitVars
        End If
        ' istReservationPassenger and the later isvReservationPassenger lookup differ in one
        ' letter and cast to different classes. If the two strings were swapped, each lookup would
        ' find the other's table and CType would throw InvalidCastException. The mistake would
        ' show as an error, not as a field that is silently Nothing.
        Me.tableistReservationPassenger = CType(MyBase.Tables("istReservationPassenger"),istReservationPassengerDataTable)
        If (Not (Me.tableistReservationPassenger) Is Nothing) Then
            Me.tableistReservationPassenger.InitVars
        End If
        Me.tableisvAccomodationCont = CType(MyBase.Tables("isvAccomodationCont"),isvAccomodationContDataTable)
        If (Not (Me.tableisvAccomodationCont) Is Nothing) Then
            Me.tableisvAccomodationCont.InitVars
        End If
        Me.tableisvTimeTable = CType(MyBase.Tables("isvTimeTable"),isvTimeTableDataTable)
        If (Not (Me.tableisvTimeTable) Is Nothing) Then
            Me.tableisvTimeTable.InitVars
        End If
        Me.tableisvBSPWithSupplier = CType(MyBase.Tables("isvBSPWithSupplier"),isvBSPWithSupplierDataTable)
        If (Not (Me.tableisvBSPWithSupplier) Is Nothing) Then
            Me.tableisvBSPWithSupplier.InitVars
        End If
        Me.tableisvReservationDetail = CType(MyBase.Tables("isvReservationDetail"),isvReservationDetailDataTable)
        If (Not (Me.tableisvReservationDetail) Is Nothing) Then
            Me.tableisvReservationDetail.InitVars
        End If
        Me.tableisvStornoInsurance = CType(MyBase.Tables("isvStornoInsurance"),isvStornoInsuranceDataTable)
        If (Not (Me.tableisvStornoInsurance) Is Nothing) Then
            Me.tableisvStornoInsurance.InitVars
        End If
        Me.tableisvReservationInsurance = CType(MyBase.Tables("isvReservationInsurance"),isvReservationInsuranceDataTable)
        If (Not (Me.tableisvReservationInsurance) Is Nothing) Then
            Me.tableisvReservationInsurance.InitVars
        End If
        Me.tableisvCostType = CType(MyBase.Tables("isvCostType"),isvCostTypeDataTable)
        If (Not (Me.tableisvCostType) Is Nothing) Then
            Me.tableisvCostType.InitVars
        End If
        Me.tableisvPassengerListSupplier = CType(MyBase.Tables("isvPassengerListSupplier"),isvPassengerListSupplierDataTable)
        If (Not (Me.tableisvPassengerListSupplier) Is Nothing) Then
            Me.tableisvPassengerListSupplier.InitVars
        End If
        Me.tableisvReservationCashFlow = CType(MyBase.Tables("isvReservationCashFlow"),isvReservationCashFlowDataTable)
        If (Not (Me.tableisvReservationCashFlow) Is Nothing) Then
            Me.tableisvReservationCashFlow.InitVars
        End If
        Me.tableisvReservationServType = CType(MyBase.Tables("isvReservationServType"),isvReservationServTypeDataTable)
        If (Not (Me.tableisvReservationServType) Is Nothing) Then
            Me.tableisvReservationServType.InitVars
        End If
        Me.tableisvReservationWithoutSupplier = CType(MyBase.Tables("isvReservationWithoutSupplier"),isvReservationWithoutSupplierDataTable)
        If (Not (Me.tableisvReservationWithoutSupplier) Is Nothing) Then
            Me.tableisvReservationWithoutSupplier.InitVars
        End If
        Me.tableisvInsuranceOnReservation = CType(MyBase.Tables("isvInsuranceOnReservation"),isvInsuranceOnReservationDataTable)
        If (Not (Me.tableisvInsuranceOnReservation) Is Nothing) Then
            Me.tableisvInsuranceOnReservation.InitVars
        End If
        ' isvFlightTicketForeign, isvFlightTicketStat and isvFlightTicket are three distinct
        ' tables. Each string names only its own table, and each cast is to that table's own
        ' class.
        Me.tableisvFlightTicketForeign = CType(MyBase.Tables("isvFlightTicketForeign"),isvFlightTicketForeignDataTable)
        If (Not (Me.tableisvFlightTicketForeign) Is Nothing) Then
            Me.tableisvFlightTicketForeign.InitVars
        End If
        Me.tableisvInvoiceTopSupplier = CType(MyBase.Tables("isvInvoiceTopSupplier"),isvInvoiceTopSupplierDataTable)
        If (Not (Me.tableisvInvoiceTopSupplier) Is Nothing) Then
            Me.tableisvInvoiceTopSupplier.InitVars
        End If
        Me.tableisvInvoiceTopCustomer = CType(MyBase.Tables("isvInvoiceTopCustomer"),isvInvoiceTopCustomerDataTable)
        If (Not (Me.tableisvInvoiceTopCustomer) Is Nothing) Then
            Me.tableisvInvoiceTopCustomer.InitVars
        End If
        Me.tableisvReservationPassenger = CType(MyBase.Tables("isvReservationPassenger"),isvReservationPassengerDataTable)
        If (Not (Me.tableisvReservationPassenger) Is Nothing) Then
            Me.tableisvReservationPassenger.InitVars
        End If
        Me.tableisvFlightsPerPartner = CType(MyBase.Tables("isvFlightsPerPartner"),isvFlightsPerPartnerDataTable)
        If (Not (Me.tableisvFlightsPerPartner) Is Nothing) Then
            Me.tableisvFlightsPerPartner.InitVars
        End If
        Me.tableisvReservationDebit = CType(MyBase.Tables("isvReservationDebit"),isvReservationDebitDataTable)
        If (Not (Me.tableisvReservationDebit) Is Nothing) Then
            Me.tableisvReservationDebit.InitVars
        End If
        Me.tableisvFapadTicket = CType(MyBase.Tables("isvFapadTicket"),isvFapadTicketDataTable)
        If (Not (Me.tableisvFapadTicket) Is Nothing) Then
            Me.tableisvFapadTicket.InitVars
        End If
        Me.tableisvPassengerList = CType(MyBase.Tables("isvPassengerList"),isvPassengerListDataTable)
        If (Not (Me.tableisvPassengerList) Is Nothing) Then
            Me.tableisvPassengerList.InitVars
        End If
        Me.tableisvCashReceipt = CType(MyBase.Tables("isvCashReceipt"),isvCashReceiptDataTable)
        If (Not (Me.tableisvCashReceipt) Is Nothing) Then
            Me.tableisvCashReceipt.InitVars
        End If
        ' isvBSP and isvBSPWithSupplier are separate entries. A dataset holding only
        ' isvBSPWithSupplier leaves this field Nothing.
        Me.tableisvBSP = CType(MyBase.Tables("isvBSP"),isvBSPDataTable)
        If (Not (Me.tableisvBSP) Is Nothing) Then
            Me.tableisvBSP.InitVars
        End If
        Me.tableisvBrokerage = CType(MyBase.Tables("isvBrokerage"),isvBrokerageDataTable)
        If (Not (Me.tableisvBrokerage) Is Nothing) Then
            Me.tableisvBrokerage.InitVars
        End If
        Me.tableisvPassengerListWithAvail = CType(MyBase.Tables("isvPassengerListWithAvail"),isvPassengerListWithAvailDataTable)
        If (Not (Me.tableisvPassengerListWithAvail) Is Nothing) Then
            Me.tableisvPassengerListWithAvail.InitVars
        End If
        Me.tableisvReservation = CType(MyBase.Tables("isvReservation"),isvReservationDataTable)
        If (Not (Me.tableisvReservation) Is Nothing) Then
            Me.tableisvReservation.InitVars
        End If
        ' After this final block, each of the 72 fields assigned in this method is either the
        ' table Tables holds under that exact name or Nothing, and none points at a table no
        ' longer in the collection. The exception is a cast that threw partway, which leaves every
        ' field after it with its old value.
        Me.tableisvInsurance = CType(MyBase.Tables("isvInsurance"),isvInsuranceDataTable)
        If (Not (Me.tableisvInsurance) Is Nothing) Then
            Me.tableisvInsurance.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the empty dataset by setting the dataset-wide options and then creating and adding
    ''' one instance of each typed table. It is meant to run once on a fresh dataset. A second run
    ''' would add tables whose names are already in the collection, and Tables.Add throws
    ''' DuplicateNameException for that.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName is the root element name in the XML produced by WriteXml and GetXml.
        ' Changing it changes that XML, so output written before the change no longer has the same
        ' root.
        Me.DataSetName = "PrintViewDS"
        ' An empty Prefix writes the namespace as the default namespace, with no prefix on element
        ' names.
        Me.Prefix = ""
        ' XML written by this dataset carries this namespace together with DataSetName. XML or
        ' schemas written with a different value name different elements and do not line up with
        ' these tables.
        Me.Namespace = "http://www.tempuri.org/PrintViewDS.xsd"
        ' The hu-HU culture governs string comparison, sorting and filtering (Select, DataView
        ' Sort and RowFilter) in every table that does not set its own Locale. Accented Hungarian
        ' letters therefore sort by Hungarian rules, not by invariant-culture order.
        Me.Locale = New System.Globalization.CultureInfo("hu-HU")
        ' Comparisons in Select, sorting, filtering and unique constraints ignore case. For
        ' example, "Kiss" and "KISS" count as equal, so a unique column rejects the second value.
        Me.CaseSensitive = false
        ' With constraints on, adding or loading a row that breaks a unique, non-null or relation
        ' rule throws instead of storing the row. Turning this off would let such rows in without
        ' any error.
        Me.EnforceConstraints = true
        ' Tables are added in this order, and that order is their index in Tables. Code that
        ' reaches a table by position rather than by name depends on it. Each field is assigned
        ' before its Add, so the field and the collection hold the same instance.
        Me.tableistCurrency = New istCurrencyDataTable()
        ' Adding a table that already belongs to another dataset would throw ArgumentException.
        ' Only newly created tables are added here, so that case does not arise.
        MyBase.Tables.Add(Me.tableistCurrency)
        ' istCurrency took index 0, so this table becomes Tables(1). Each following Add takes the
        ' next free index.
        Me.tableisvCashReceiptByOfficeCurrency = New isvCashReceiptByOfficeCurrencyDataTable()
        ' If an Add throws, nothing is undone. Tables added before it stay in Tables, the field
        ' just assigned holds a table that never got in, and the fields further down keep whatever
        ' they held before.
        MyBase.Tables.Add(Me.tableisvCashReceiptByOfficeCurrency)
        Me.tableisvInvoiceVAT = New isvInvoiceVATDataTable()
        MyBase.Tables.Add(Me.tableisvInvoiceVAT)
        Me.tableisvSupplierVAT = New isvSupplierVATDataTable()
        MyBase.Tables.Add(Me.tableisvSupplierVAT)
        Me.tableistVAT = New istVATDataTable()
        MyBase.Tables.Add(Me.tableistVAT)
        Me.tableistCurrencyRate = New istCurrencyRateDataTable()
        MyBase.Tables.Add(Me.tableistCurrencyRate)
        Me.tableistUser = New istUserDataTable()
        MyBase.Tables.Add(Me.tableistUser)
        Me.tableisvInvoiceFlightTicket = New isvInvoiceFlightTicketDataTable()
        MyBase.Tables.Add(Me.tableisvInvoiceFlightTicket)
        Me.tableisvFlightTicket = New isvFlightTicketDataTable()
        MyBase.Tables.Add(Me.tableisvFlightTicket)
        Me.tableisvStockOwn = New isvStockOwnDataTable()
        MyBase.Tables.Add(Me.tableisvStockOwn)
        Me.tableisvTransportCont = New isvTransportContDataTable()
        MyBase.Tables.Add(Me.tableisvTransportCont)
        Me.tableisvStockMove = New isvStockMoveDataTable()
        MyBase.Tables.Add(Me.tableisvStockMove)
        Me.tableisvUserRules = New isvUserRulesDataTable()
        MyBase.Tables.Add(Me.tableisvUserRules)
        Me.tableisvListForm_Client = New isvListForm_ClientDataTable()
        MyBase.Tables.Add(Me.tableisvListForm_Client)
        Me.tableisvTokenDetail = New isvTokenDetailDataTable()
        MyBase.Tables.Add(Me.tableisvTokenDetail)
        ' The five isvAccountVista_ tables take consecutive indices 15 through 19, Customer first
        ' and SupplierDetail last.
        Me.tableisvAccountVista_Customer = New isvAccountVista_CustomerDataTable()
        MyBase.Tables.Add(Me.tableisvAccountVista_Customer)
        Me.tableisvAccountVista_Supplier = New isvAccountVista_SupplierDataTable()
        MyBase.Tables.Add(Me.tableisvAccountVista_Supplier)
        Me.tableisvAccountVista_Program = New isvAccountVista_ProgramDataTable()
        MyBase.Tables.Add(Me.tableisvAccountVista_Program)
        Me.tableisvAccountVista_InvoiceDetail = New isvAccountVista_InvoiceDetailDataTable()
        MyBase.Tables.Add(Me.tableisvAccountVista_InvoiceDetail)
        Me.tableisvAccountVista_SupplierDetail = New isvAccountVista_SupplierDetailDataTable()
        MyBase.Tables.Add(Me.tableisvAccountVista_SupplierDetail)
        Me.tableisvSupplierOnReservation = New isvSupplierOnReservationDataTable()
        MyBase.Tables.Add(Me.tableisvSupplierOnReservation)
        Me.tableisvListForm_Reservation = New isvListForm_ReservationDataTable()
        MyBase.Tables.Add(Me.tableisvListForm_Reservation)
        Me.tableisvSupplier = New isvSupplierDataTable()
        MyBase.Tables.Add(Me.tableisvSupplier)
        Me.tableisvSupplierMedia = New isvSupplierMediaDataTable()
        MyBase.Tables.Add(Me.tableisvSupplierMedia)
        ' isvInvoice goes in at index 24, while isvInvoiceVAT is already at 2, so index order does
        ' not follow name order.
        Me.tableisvInvoice = New isvInvoiceDataTable()
        MyBase.Tables.Add(Me.tableisvInvoice)
        Me.tableisvPassengerEmails = New isvPassengerEmailsDataTable()
        MyBase.Tables.Add(Me.tableisvPassengerEmails)
        ' These three tables have no ist or isv prefix. Their names must still match the strings
        ' used for them in InitVars exactly.
        Me.tablePassengerList_Passenger = New PassengerList_PassengerDataTable()
        ' With 26 tables already added at indices 0 through 25, PassengerList_Passenger lands at
        ' index 26, RoomType at 27 and Reservation at 28.
        MyBase.Tables.Add(Me.tablePassengerList_Passenger)
        Me.tablePassengerList_RoomType = New PassengerList_RoomTypeDataTable()
        MyBase.Tables.Add(Me.tablePassengerList_RoomType)
        Me.tablePassengerList_Reservation = New PassengerList_ReservationDataTable()
        MyBase.Tables.Add(Me.tablePassengerList_Reservation)
        ' istOffice is added between isv tables. The ist and isv tables are interleaved rather
        ' than grouped, so index order does not separate the two kinds.
        Me.tableistOffice = New istOfficeDataTable()
        MyBase.Tables.Add(Me.tableistOffice)
        Me.tableistBookKeepingConfig = New istBookKeepingConfigDataTable()
        MyBase.Tables.Add(Me.tableistBookKeepingConfig)
        Me.tableisvInvoiceItems = New isvInvoiceItemsDataTable()
        MyBase.Tables.Add(Me.tableisvInvoiceItems)
        Me.tableisvPretence = New isvPretenceDataTable()
        MyBase.Tables.Add(Me.tableisvPretence)
        Me.tableistCenter = New istCenterDataTable()
        MyBase.Tables.Add(Me.tableistCenter)
        Me.tableisvInvoicePosition = New isvInvoicePositionDataTable()
        MyBase.Tables.Add(Me.tableisvInvoicePosition)
        Me.tableisvContractMonetaryTransactions = New isvContractMonetaryTransactionsDataTable()
        MyBase.Tables.Add(Me.tableisvContractMonetaryTransactions)
        ' isvReservationWithoutPremiumNotMadeOut takes index 36 and isvReservationWithoutPremium
        ' index 37. They are two tables with two fields, and each must carry a distinct TableName,
        ' or the second Add throws DuplicateNameException.
        Me.tableisvReservationWithoutPremiumNotMadeOut = New isvReservationWithoutPremiumNotMadeOutDataTable()
        MyBase.Tables.Add(Me.tableisvReservationWithoutPremiumNotMadeOut)
        Me.tableisvReservationWithoutPremium = New isvReservationWithoutPremiumDataTable()
        MyBase.Tables.Add(Me.tableisvReservationWithoutPremium)
        Me.tableisvInsuranceInvoice = New isvInsuranceInvoiceDataTable()
        MyBase.Tables.Add(Me.tableisvInsuranceInvoice)
        Me.tableisvCashRegister = New isvCashRegisterDataTable()
        MyBase.Tables.Add(Me.tableisvCashRegister)
        Me.tableisvFlightTicketStat = New isvFlightTicketStatDataTable()
        MyBase.Tables.Add(Me.tableisvFlightTicketStat)
        Me.tableisvReservationWithoutInvoice = New isvReservationWithoutInvoiceDataTable()
        MyBase.Tables.Add(Me.tableisvReservationWithoutInvoice)
        Me.tableisvSettlement = New isvSettlementDataTable()
        MyBase.Tables.Add(Me.tableisvSettlement)
        Me.tableisvActualReceiptsAtLarge = New isvActualReceiptsAtLargeDataTable()
        MyBase.Tables.Add(Me.tableisvActualReceiptsAtLarge)
        Me.tableisvAirlineSales = New isvAirlineSalesDataTable()
        MyBase.Tables.Add(Me.tableisvAirlineSales)
        ' istReservationPassenger is added at index 45, well before isvReservationPassenger at 61.
        ' Code that picks tables by position must use those numbers, not the similar names.
        Me.tableistReservationPassenger = New istReservationPassengerDataTable()
        MyBase.Tables.Add(Me.tableistReservationPassenger)
        Me.tableisvAccomodationCont = New isvAccomodationContDataTable()
        MyBase.Tables.Add(Me.tableisvAccomodationCont)
        Me.tableisvTimeTable = New isvTimeTableDataTable()
        MyBase.Tables.Add(Me.tableisvTimeTable)
        ' isvBSPWithSupplier is added at index 48, long before isvBSP at 67. Here the longer name
        ' comes first, the reverse of the isvReservationWithoutPremium pair.
        Me.tableisvBSPWithSupplier = New isvBSPWithSupplierDataTable()
        MyBase.Tables.Add(Me.tableisvBSPWithSupplier)
        Me.tableisvReservationDetail = New isvReservationDetailDataTable()
        MyBase.Tables.Add(Me.tableisvReservationDetail)
        Me.tableisvStornoInsurance = New isvStornoInsuranceDataTable()
        MyBase.Tables.Add(Me.tableisvStornoInsurance)
        Me.tableisvReservationInsurance = New isvReservationInsuranceDataTable()
        MyBase.Tables.Add(Me.tableisvReservationInsurance)
        Me.tableisvCostType = New isvCostTypeDataTable()
        MyBase.Tables.Add(Me.tableisvCostType)
        Me.tableisvPassengerListSupplier = New isvPassengerListSupplierDataTable()
        MyBase.Tables.Add(Me.tableisvPassengerListSupplier)
        Me.tableisvReservationCashFlow = New isvReservationCashFlowDataTable()
        MyBase.Tables.Add(Me.tableisvReservationCashFlow)
        Me.tableisvReservationServType = New isvReservationServTypeDataTable()
        MyBase.Tables.Add(Me.tableisvReservationServType)
        Me.tableisvReservationWithoutSupplier = New isvReservationWithoutSupplierDataTable()
        MyBase.Tables.Add(Me.tableisvReservationWithoutSupplier)
        Me.tableisvInsuranceOnReservation = New isvInsuranceOnReservationDataTable()
        MyBase.Tables.Add(Me.tableisvInsuranceOnReservation)
        Me.tableisvFlightTicketForeign = New isvFlightTicketForeignDataTable()
        MyBase.Tables.Add(Me.tableisvFlightTicketForeign)
        Me.tableisvInvoiceTopSupplier = New isvInvoiceTopSupplierDataTable()
        MyBase.Tables.Add(Me.tableisvInvoiceTopSupplier)
        Me.tableisvInvoiceTopCustomer = New isvInvoiceTopCustomerDataTable()
        MyBase.Tables.Add(Me.tableisvInvoiceTopCustomer)
        Me.tableisvReservationPassenger = New isvReservationPassengerDataTable()
        MyBase.Tables.Add(Me.tableisvReservationPassenger)
        Me.tableisvFlightsPerPartner = New isvFlightsPerPartnerDataTable()
        MyBase.Tables.Add(Me.tableisvFlightsPerPartner)
        Me.tableisvReservationDebit = New isvReservationDebitDataTable()
        MyBase.Tables.Add(Me.tableisvReservationDebit)
        Me.tableisvFapadTicket = New isvFapadTicketDataTable()
        MyBase.Tables.Add(Me.tableisvFapadTicket)
        Me.tableisvPassengerList = New isvPassengerListDataTable()
        MyBase.Tables.Add(Me.tableisvPassengerList)
        Me.tableisvCashReceipt = New isvCashReceiptDataTable()
        MyBase.Tables.Add(Me.tableisvCashReceipt)
        Me.tableisvBSP = New isvBSPDataTable()
        MyBase.Tables.Add(Me.tableisvBSP)
        Me.tableisvBrokerage = New isvBrokerageDataTable()
        MyBase.Tables.Add(Me.tableisvBrokerage)
        Me.tableisvPassengerListWithAvail = New isvPassengerListWithAvailDataTable()
        MyBase.Tables.Add(Me.tableisvPassengerListWithAvail)
        ' isvReservation is added at 70, after every table whose name extends it, such as
        ' isvReservationDetail at 49 and isvReservationPassenger at 61.
        Me.tableisvReservation = New isvReservationDataTable()
        MyBase.Tables.Add(Me.tableisvReservation)
        ' isvInsurance is the last table created. When InitClass starts on an empty Tables, the
        ' Add below brings the count to 72, with this table at index 71.
        Me.tableisvInsurance = New isvInsuranceDataTable()
        ' A new table needs three things: an Add here, a matching name lookup in InitVars, and, if
        ' it follows the pattern below, its own ShouldSerialize function. Without the InitVars
        ' entry, its field stays Nothing once the table set has been replaced.
        MyBase.Tables.Add(Me.tableisvInsurance)
    End Sub
    
    ''' <summary>
    ''' Under the System.ComponentModel ShouldSerialize naming convention, this pairs with a
    ''' property named istCurrency. Returning false tells designer serialization not to write that
    ''' property out. The pairing is found by name only, so renaming the property without renaming
    ''' this function makes the function silently ignored.
    ''' </summary>
    Private Function ShouldSerializeistCurrency() As Boolean
        ' The function takes no arguments and returns Boolean, the shape the convention looks for;
        ' a parameter or another return type would stop it from being recognised. Private access
        ' does not hide it, because the lookup uses reflection that includes non-public members.
        Return false
    End Function
    
    ''' <summary>
    ''' The same convention applies to every ShouldSerialize function here: each returns false, and
    ''' each must keep exactly the name of its table property to stay paired with it.
    ''' </summary>
    Private Function ShouldSerializeisvCashReceiptByOfficeCurrency() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning false affects only property-level serialization such as designer code generation.
    ''' WriteXml and GetXml walk Tables directly, so the isvInvoiceVAT table and its rows still
    ''' appear in their output.
    ''' </summary>
    Private Function ShouldSerializeisvInvoiceVAT() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeisvSupplierVAT() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeistVAT() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeistCurrencyRate() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The result is a constant, so an empty istUser table and one full of rows get the same
    ''' answer. Nothing in the table's state is read.
    ''' </summary>
    Private Function ShouldSerializeistUser() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeisvInvoiceFlightTicket() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' This function is separate from the one for isvInvoiceFlightTicket above. The convention
    ''' matches the full text after ShouldSerialize, not a suffix of it.
    ''' </summary>
    Private Function ShouldSerializeisvFlightTicket() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeisvStockOwn() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeisvTransportCont() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeisvStockMove() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeisvUserRules() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeisvListForm_Client() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeisvTokenDetail() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The underscore in isvAccountVista_Customer is part of the property name, so it must also
    ''' appear after the ShouldSerialize prefix. Dropping or moving it would break the pairing.
    ''' </summary>
    Private Function ShouldSerializeisvAccountVista_Customer() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeisvAccountVista_Supplier() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeisvAccountVista_Program() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeisvAccountVista_InvoiceDetail() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' isvAccountVista_SupplierDetail and isvAccountVista_Supplier each have their own function.
    ''' The shorter name does not cover the longer property by prefix.
    ''' </summary>
    Private Function ShouldSerializeisvAccountVista_SupplierDetail() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeisvSupplierOnReservation() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Both isvListForm_ properties have a function of their own. Renaming either property means
    ''' renaming exactly one of these functions to match.
    ''' </summary>
    Private Function ShouldSerializeisvListForm_Reservation() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeisvSupplier() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeisvSupplierMedia() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' This pairs only with a property named exactly isvInvoice. Properties such as isvInvoiceVAT
    ''' rely on their own full-name functions, like the one for isvInvoiceVAT above.
    ''' </summary>
    Private Function ShouldSerializeisvInvoice() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The last function shown follows the same rule. Its name must track the isvPassengerEmails
    ''' property, or the default serialization decision applies to that property instead.
    ''' </summary>
    Private Function ShouldSerializeisvPassengerEmails() As Boolean
        ' No field is read before returning, so the answer is the same before and after InitClass
        ' and InitVars run, and whether or not tableisvPassengerEmails is Nothing.
        Return false
    End Function
End Class
