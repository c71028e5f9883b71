Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Public ReadOnly Property istCurrency() As istCurrencyDataTable
        Get
            Return CType(Me.Tables("istCurrency"), istCurrencyDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvCashReceiptByOfficeCurrency() As isvCashReceiptByOfficeCurrencyDataTable
        Get
            Return CType(Me.Tables("isvCashReceiptByOfficeCurrency"), isvCashReceiptByOfficeCurrencyDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvInvoiceVAT() As isvInvoiceVATDataTable
        Get
            Return CType(Me.Tables("isvInvoiceVAT"), isvInvoiceVATDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvSupplierVAT() As isvSupplierVATDataTable
        Get
            Return CType(Me.Tables("isvSupplierVAT"), isvSupplierVATDataTable)
        End Get
    End Property
    
    Public ReadOnly Property istVAT() As istVATDataTable
        Get
            Return CType(Me.Tables("istVAT"), istVATDataTable)
        End Get
    End Property
    
    Public ReadOnly Property istCurrencyRate() As istCurrencyRateDataTable
        Get
            Return CType(Me.Tables("istCurrencyRate"), istCurrencyRateDataTable)
        End Get
    End Property
    
    Public ReadOnly Property istUser() As istUserDataTable
        Get
            Return CType(Me.Tables("istUser"), istUserDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvInvoiceFlightTicket() As isvInvoiceFlightTicketDataTable
        Get
            Return CType(Me.Tables("isvInvoiceFlightTicket"), isvInvoiceFlightTicketDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvFlightTicket() As isvFlightTicketDataTable
        Get
            Return CType(Me.Tables("isvFlightTicket"), isvFlightTicketDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvStockOwn() As isvStockOwnDataTable
        Get
            Return CType(Me.Tables("isvStockOwn"), isvStockOwnDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvTransportCont() As isvTransportContDataTable
        Get
            Return CType(Me.Tables("isvTransportCont"), isvTransportContDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvStockMove() As isvStockMoveDataTable
        Get
            Return CType(Me.Tables("isvStockMove"), isvStockMoveDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvUserRules() As isvUserRulesDataTable
        Get
            Return CType(Me.Tables("isvUserRules"), isvUserRulesDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvListForm_Client() As isvListForm_ClientDataTable
        Get
            Return CType(Me.Tables("isvListForm_Client"), isvListForm_ClientDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvTokenDetail() As isvTokenDetailDataTable
        Get
            Return CType(Me.Tables("isvTokenDetail"), isvTokenDetailDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvAccountVista_Customer() As isvAccountVista_CustomerDataTable
        Get
            Return CType(Me.Tables("isvAccountVista_Customer"), isvAccountVista_CustomerDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvAccountVista_Supplier() As isvAccountVista_SupplierDataTable
        Get
            Return CType(Me.Tables("isvAccountVista_Supplier"), isvAccountVista_SupplierDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvAccountVista_Program() As isvAccountVista_ProgramDataTable
        Get
            Return CType(Me.Tables("isvAccountVista_Program"), isvAccountVista_ProgramDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvAccountVista_InvoiceDetail() As isvAccountVista_InvoiceDetailDataTable
        Get
            Return CType(Me.Tables("isvAccountVista_InvoiceDetail"), isvAccountVista_InvoiceDetailDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvAccountVista_SupplierDetail() As isvAccountVista_SupplierDetailDataTable
        Get
            Return CType(Me.Tables("isvAccountVista_SupplierDetail"), isvAccountVista_SupplierDetailDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvSupplierOnReservation() As isvSupplierOnReservationDataTable
        Get
            Return CType(Me.Tables("isvSupplierOnReservation"), isvSupplierOnReservationDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvListForm_Reservation() As isvListForm_ReservationDataTable
        Get
            Return CType(Me.Tables("isvListForm_Reservation"), isvListForm_ReservationDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvSupplier() As isvSupplierDataTable
        Get
            Return CType(Me.Tables("isvSupplier"), isvSupplierDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvSupplierMedia() As isvSupplierMediaDataTable
        Get
            Return CType(Me.Tables("isvSupplierMedia"), isvSupplierMediaDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvInvoice() As isvInvoiceDataTable
        Get
            Return CType(Me.Tables("isvInvoice"), isvInvoiceDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvPassengerEmails() As isvPassengerEmailsDataTable
        Get
            Return CType(Me.Tables("isvPassengerEmails"), isvPassengerEmailsDataTable)
        End Get
    End Property
    
    Public ReadOnly Property PassengerList_Passenger() As PassengerList_PassengerDataTable
        Get
            Return CType(Me.Tables("PassengerList_Passenger"), PassengerList_PassengerDataTable)
        End Get
    End Property
    
    Public ReadOnly Property PassengerList_RoomType() As PassengerList_RoomTypeDataTable
        Get
            Return CType(Me.Tables("PassengerList_RoomType"), PassengerList_RoomTypeDataTable)
        End Get
    End Property
    
    Public ReadOnly Property PassengerList_Reservation() As PassengerList_ReservationDataTable
        Get
            Return CType(Me.Tables("PassengerList_Reservation"), PassengerList_ReservationDataTable)
        End Get
    End Property
    
    Public ReadOnly Property istOffice() As istOfficeDataTable
        Get
            Return CType(Me.Tables("istOffice"), istOfficeDataTable)
        End Get
    End Property
    
    Public ReadOnly Property istBookKeepingConfig() As istBookKeepingConfigDataTable
        Get
            Return CType(Me.Tables("istBookKeepingConfig"), istBookKeepingConfigDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvInvoiceItems() As isvInvoiceItemsDataTable
        Get
            Return CType(Me.Tables("isvInvoiceItems"), isvInvoiceItemsDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvPretence() As isvPretenceDataTable
        Get
            Return CType(Me.Tables("isvPretence"), isvPretenceDataTable)
        End Get
    End Property
    
    Public ReadOnly Property istCenter() As istCenterDataTable
        Get
            Return CType(Me.Tables("istCenter"), istCenterDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvInvoicePosition() As isvInvoicePositionDataTable
        Get
            Return CType(Me.Tables("isvInvoicePosition"), isvInvoicePositionDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvContractMonetaryTransactions() As isvContractMonetaryTransactionsDataTable
        Get
            Return CType(Me.Tables("isvContractMonetaryTransactions"), isvContractMonetaryTransactionsDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvReservationWithoutPremiumNotMadeOut() As isvReservationWithoutPremiumNotMadeOutDataTable
        Get
            Return CType(Me.Tables("isvReservationWithoutPremiumNotMadeOut"), isvReservationWithoutPremiumNotMadeOutDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvReservationWithoutPremium() As isvReservationWithoutPremiumDataTable
        Get
            Return CType(Me.Tables("isvReservationWithoutPremium"), isvReservationWithoutPremiumDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvInsuranceInvoice() As isvInsuranceInvoiceDataTable
        Get
            Return CType(Me.Tables("isvInsuranceInvoice"), isvInsuranceInvoiceDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvCashRegister() As isvCashRegisterDataTable
        Get
            Return CType(Me.Tables("isvCashRegister"), isvCashRegisterDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvFlightTicketStat() As isvFlightTicketStatDataTable
        Get
            Return CType(Me.Tables("isvFlightTicketStat"), isvFlightTicketStatDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvReservationWithoutInvoice() As isvReservationWithoutInvoiceDataTable
        Get
            Return CType(Me.Tables("isvReservationWithoutInvoice"), isvReservationWithoutInvoiceDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvSettlement() As isvSettlementDataTable
        Get
            Return CType(Me.Tables("isvSettlement"), isvSettlementDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvActualReceiptsAtLarge() As isvActualReceiptsAtLargeDataTable
        Get
            Return CType(Me.Tables("isvActualReceiptsAtLarge"), isvActualReceiptsAtLargeDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvAirlineSales() As isvAirlineSalesDataTable
        Get
            Return CType(Me.Tables("isvAirlineSales"), isvAirlineSalesDataTable)
        End Get
    End Property
    
    Public ReadOnly Property istReservationPassenger() As istReservationPassengerDataTable
        Get
            Return CType(Me.Tables("istReservationPassenger"), istReservationPassengerDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvAccomodationCont() As isvAccomodationContDataTable
        Get
            Return CType(Me.Tables("isvAccomodationCont"), isvAccomodationContDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvTimeTable() As isvTimeTableDataTable
        Get
            Return CType(Me.Tables("isvTimeTable"), isvTimeTableDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvBSPWithSupplier() As isvBSPWithSupplierDataTable
        Get
            Return CType(Me.Tables("isvBSPWithSupplier"), isvBSPWithSupplierDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvReservationDetail() As isvReservationDetailDataTable
        Get
            Return CType(Me.Tables("isvReservationDetail"), isvReservationDetailDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvStornoInsurance() As isvStornoInsuranceDataTable
        Get
            Return CType(Me.Tables("isvStornoInsurance"), isvStornoInsuranceDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvReservationInsurance() As isvReservationInsuranceDataTable
        Get
            Return CType(Me.Tables("isvReservationInsurance"), isvReservationInsuranceDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvCostType() As isvCostTypeDataTable
        Get
            Return CType(Me.Tables("isvCostType"), isvCostTypeDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvPassengerListSupplier() As isvPassengerListSupplierDataTable
        Get
            Return CType(Me.Tables("isvPassengerListSupplier"), isvPassengerListSupplierDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvReservationCashFlow() As isvReservationCashFlowDataTable
        Get
            Return CType(Me.Tables("isvReservationCashFlow"), isvReservationCashFlowDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvReservationServType() As isvReservationServTypeDataTable
        Get
            Return CType(Me.Tables("isvReservationServType"), isvReservationServTypeDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvReservationWithoutSupplier() As isvReservationWithoutSupplierDataTable
        Get
            Return CType(Me.Tables("isvReservationWithoutSupplier"), isvReservationWithoutSupplierDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvInsuranceOnReservation() As isvInsuranceOnReservationDataTable
        Get
            Return CType(Me.Tables("isvInsuranceOnReservation"), isvInsuranceOnReservationDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvFlightTicketForeign() As isvFlightTicketForeignDataTable
        Get
            Return CType(Me.Tables("isvFlightTicketForeign"), isvFlightTicketForeignDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvInvoiceTopSupplier() As isvInvoiceTopSupplierDataTable
        Get
            Return CType(Me.Tables("isvInvoiceTopSupplier"), isvInvoiceTopSupplierDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvInvoiceTopCustomer() As isvInvoiceTopCustomerDataTable
        Get
            Return CType(Me.Tables("isvInvoiceTopCustomer"), isvInvoiceTopCustomerDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvReservationPassenger() As isvReservationPassengerDataTable
        Get
            Return CType(Me.Tables("isvReservationPassenger"), isvReservationPassengerDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvFlightsPerPartner() As isvFlightsPerPartnerDataTable
        Get
            Return CType(Me.Tables("isvFlightsPerPartner"), isvFlightsPerPartnerDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvReservationDebit() As isvReservationDebitDataTable
        Get
            Return CType(Me.Tables("isvReservationDebit"), isvReservationDebitDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvFapadTicket() As isvFapadTicketDataTable
        Get
            Return CType(Me.Tables("isvFapadTicket"), isvFapadTicketDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvPassengerList() As isvPassengerListDataTable
        Get
            Return CType(Me.Tables("isvPassengerList"), isvPassengerListDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvCashReceipt() As isvCashReceiptDataTable
        Get
            Return CType(Me.Tables("isvCashReceipt"), isvCashReceiptDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvBSP() As isvBSPDataTable
        Get
            Return CType(Me.Tables("isvBSP"), isvBSPDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvBrokerage() As isvBrokerageDataTable
        Get
            Return CType(Me.Tables("isvBrokerage"), isvBrokerageDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvPassengerListWithAvail() As isvPassengerListWithAvailDataTable
        Get
            Return CType(Me.Tables("isvPassengerListWithAvail"), isvPassengerListWithAvailDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvReservation() As isvReservationDataTable
        Get
            Return CType(Me.Tables("isvReservation"), isvReservationDataTable)
        End Get
    End Property
    
    Public ReadOnly Property isvInsurance() As isvInsuranceDataTable
        Get
            Return CType(Me.Tables("isvInsurance"), isvInsuranceDataTable)
        End Get
    End Property
    
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        Me.Reset
        Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
        ds.ReadXml(reader)
        If (Not (ds.Tables("istCurrency")) Is Nothing) Then
            Me.Tables.Add(New istCurrencyDataTable(ds.Tables("istCurrency")))
        End If
        If (Not (ds.Tables("isvCashReceiptByOfficeCurrency")) Is Nothing) Then
            Me.Tables.Add(New isvCashReceiptByOfficeCurrencyDataTable(ds.Tables("isvCashReceiptByOfficeCurrency")))
        End If
        If (Not (ds.Tables("isvInvoiceVAT")) Is Nothing) Then
            Me.Tables.Add(New isvInvoiceVATDataTable(ds.Tables("isvInvoiceVAT")))
        End If
        If (Not (ds.Tables("isvSupplierVAT")) Is Nothing) Then
            Me.Tables.Add(New isvSupplierVATDataTable(ds.Tables("isvSupplierVAT")))
        End If
        If (Not (ds.Tables("istVAT")) Is Nothing) Then
            Me.Tables.Add(New istVATDataTable(ds.Tables("istVAT")))
        End If
        If (Not (ds.Tables("istCurrencyRate")) Is Nothing) Then
            Me.Tables.Add(New istCurrencyRateDataTable(ds.Tables("istCurrencyRate")))
        End If
        If (Not (ds.Tables("istUser")) Is Nothing) Then
            Me.Tables.Add(New istUserDataTable(ds.Tables("istUser")))
        End If
        If (Not (ds.Tables("isvInvoiceFlightTicket")) Is Nothing) Then
            Me.Tables.Add(New isvInvoiceFlightTicketDataTable(ds.Tables("isvInvoiceFlightTicket")))
        End If
        If (Not (ds.Tables("isvFlightTicket")) Is Nothing) Then
            Me.Tables.Add(New isvFlightTicketDataTable(ds.Tables("isvFlightTicket")))
        End If
        If (Not (ds.Tables("isvStockOwn")) Is Nothing) Then
            Me.Tables.Add(New isvStockOwnDataTable(ds.Tables("isvStockOwn")))
        End If
        If (Not (ds.Tables("isvTransportCont")) Is Nothing) Then
            Me.Tables.Add(New isvTransportContDataTable(ds.Tables("isvTransportCont")))
        End If
        If (Not (ds.Tables("isvStockMove")) Is Nothing) Then
            Me.Tables.Add(New isvStockMoveDataTable(ds.Tables("isvStockMove")))
        End If
        If (Not (ds.Tables("isvUserRules")) Is Nothing) Then
            Me.Tables.Add(New isvUserRulesDataTable(ds.Tables("isvUserRules")))
        End If
        If (Not (ds.Tables("isvListForm_Client")) Is Nothing) Then
            Me.Tables.Add(New isvListForm_ClientDataTable(ds.Tables("isvListForm_Client")))
        End If
        If (Not (ds.Tables("isvTokenDetail")) Is Nothing) Then
            Me.Tables.Add(New isvTokenDetailDataTable(ds.Tables("isvTokenDetail")))
        End If
        If (Not (ds.Tables("isvAccountVista_Customer")) Is Nothing) Then
            Me.Tables.Add(New isvAccountVista_CustomerDataTable(ds.Tables("isvAccountVista_Customer")))
        End If
        If (Not (ds.Tables("isvAccountVista_Supplier")) Is Nothing) Then
            Me.Tables.Add(New isvAccountVista_SupplierDataTable(ds.Tables("isvAccountVista_Supplier")))
        End If
        If (Not (ds.Tables("isvAccountVista_Program")) Is Nothing) Then
            Me.Tables.Add(New isvAccountVista_ProgramDataTable(ds.Tables("isvAccountVista_Program")))
        End If
        If (Not (ds.Tables("isvAccountVista_InvoiceDetail")) Is Nothing) Then
            Me.Tables.Add(New isvAccountVista_InvoiceDetailDataTable(ds.Tables("isvAccountVista_InvoiceDetail")))
        End If
        If (Not (ds.Tables("isvAccountVista_SupplierDetail")) Is Nothing) Then
            Me.Tables.Add(New isvAccountVista_SupplierDetailDataTable(ds.Tables("isvAccountVista_SupplierDetail")))
        End If
        If (Not (ds.Tables("isvSupplierOnReservation")) Is Nothing) Then
            Me.Tables.Add(New isvSupplierOnReservationDataTable(ds.Tables("isvSupplierOnReservation")))
        End If
        If (Not (ds.Tables("isvListForm_Reservation")) Is Nothing) Then
            Me.Tables.Add(New isvListForm_ReservationDataTable(ds.Tables("isvListForm_Reservation")))
        End If
        If (Not (ds.Tables("isvSupplier")) Is Nothing) Then
            Me.Tables.Add(New isvSupplierDataTable(ds.Tables("isvSupplier")))
        End If
        If (Not (ds.Tables("isvSupplierMedia")) Is Nothing) Then
            Me.Tables.Add(New isvSupplierMediaDataTable(ds.Tables("isvSupplierMedia")))
        End If
        If (Not (ds.Tables("isvInvoice")) Is Nothing) Then
            Me.Tables.Add(New isvInvoiceDataTable(ds.Tables("isvInvoice")))
        End If
        If (Not (ds.Tables("isvPassengerEmails")) Is Nothing) Then
            Me.Tables.Add(New isvPassengerEmailsDataTable(ds.Tables("isvPassengerEmails")))
        End If
        If (Not (ds.Tables("PassengerList_Passenger")) Is Nothing) Then
            Me.Tables.Add(New PassengerList_PassengerDataTable(ds.Tables("PassengerList_Passenger")))
        End If
        If (Not (ds.Tables("PassengerList_RoomType")) Is Nothing) Then
            Me.Tables.Add(New PassengerList_RoomTypeDataTable(ds.Tables("PassengerList_RoomType")))
        End If
        If (Not (ds.Tables("PassengerList_Reservation")) Is Nothing) Then
            Me.Tables.Add(New PassengerList_ReservationDataTable(ds.Tables("PassengerList_Reservation")))
        End If
        If (Not (ds.Tables("istOffice")) Is Nothing) Then
            Me.Tables.Add(New istOfficeDataTable(ds.Tables("istOffice")))
        End If
        If (Not (ds.Tables("istBookKeepingConfig")) Is Nothing) Then
            Me.Tables.Add(New istBookKeepingConfigDataTable(ds.Tables("istBookKeepingConfig")))
        End If
        If (Not (ds.Tables("isvInvoiceItems")) Is Nothing) Then
            Me.Tables.Add(New isvInvoiceItemsDataTable(ds.Tables("isvInvoiceItems")))
        End If
        If (Not (ds.Tables("isvPretence")) Is Nothing) Then
            Me.Tables.Add(New isvPretenceDataTable(ds.Tables("isvPretence")))
        End If
        If (Not (ds.Tables("istCenter")) Is Nothing) Then
            Me.Tables.Add(New istCenterDataTable(ds.Tables("istCenter")))
        End If
        If (Not (ds.Tables("isvInvoicePosition")) Is Nothing) Then
            Me.Tables.Add(New isvInvoicePositionDataTable(ds.Tables("isvInvoicePosition")))
        End If
        If (Not (ds.Tables("isvContractMonetaryTransactions")) Is Nothing) Then
            Me.Tables.Add(New isvContractMonetaryTransactionsDataTable(ds.Tables("isvContractMonetaryTransactions")))
        End If
        If (Not (ds.Tables("isvReservationWithoutPremiumNotMadeOut")) Is Nothing) Then
            Me.Tables.Add(New isvReservationWithoutPremiumNotMadeOutDataTable(ds.Tables("isvReservationWithoutPremiumNotMadeOut")))
        End If
        If (Not (ds.Tables("isvReservationWithoutPremium")) Is Nothing) Then
            Me.Tables.Add(New isvReservationWithoutPremiumDataTable(ds.Tables("isvReservationWithoutPremium")))
        End If
        If (Not (ds.Tables("isvInsuranceInvoice")) Is Nothing) Then
            Me.Tables.Add(New isvInsuranceInvoiceDataTable(ds.Tables("isvInsuranceInvoice")))
        End If
        If (Not (ds.Tables("isvCashRegister")) Is Nothing) Then
            Me.Tables.Add(New isvCashRegisterDataTable(ds.Tables("isvCashRegister")))
        End If
        If (Not (ds.Tables("isvFlightTicketStat")) Is Nothing) Then
            Me.Tables.Add(New isvFlightTicketStatDataTable(ds.Tables("isvFlightTicketStat")))
        End If
        If (Not (ds.Tables("isvReservationWithoutInvoice")) Is Nothing) Then
            Me.Tables.Add(New isvReservationWithoutInvoiceDataTable(ds.Tables("isvReservationWithoutInvoice")))
        End If
        If (Not (ds.Tables("isvSettlement")) Is Nothing) Then
            Me.Tables.Add(New isvSettlementDataTable(ds.Tables("isvSettlement")))
        End If
        If (Not (ds.Tables("isvActualReceiptsAtLarge")) Is Nothing) Then
            Me.Tables.Add(New isvActualReceiptsAtLargeDataTable(ds.Tables("isvActualReceiptsAtLarge")))
        End If
        If (Not (ds.Tables("isvAirlineSales")) Is Nothing) Then
            Me.Tables.Add(New isvAirlineSalesDataTable(ds.Tables("isvAirlineSales")))
        End If
        If (Not (ds.Tables("istReservationPassenger")) Is Nothing) Then
            Me.Tables.Add(New istReservationPassengerDataTable(ds.Tables("istReservationPassenger")))
        End If
        If (Not (ds.Tables("isvAccomodationCont")) Is Nothing) Then
            Me.Tables.Add(New isvAccomodationContDataTable(ds.Tables("isvAccomodationCont")))
        End If
        If (Not (ds.Tables("isvTimeTable")) Is Nothing) Then
            Me.Tables.Add(New isvTimeTableDataTable(ds.Tables("isvTimeTable")))
        End If
        If (Not (ds.Tables("isvBSPWithSupplier")) Is Nothing) Then
            Me.Tables.Add(New isvBSPWithSupplierDataTable(ds.Tables("isvBSPWithSupplier")))
        End If
        If (Not (ds.Tables("isvReservationDetail")) Is Nothing) Then
            Me.Tables.Add(New isvReservationDetailDataTable(ds.Tables("isvReservationDetail")))
        End If
        If (Not (ds.Tables("isvStornoInsurance")) Is Nothing) Then
            Me.Tables.Add(New isvStornoInsuranceDataTable(ds.Tables("isvStornoInsurance")))
        End If
        If (Not (ds.Tables("isvReservationInsurance")) Is Nothing) Then
            Me.Tables.Add(New isvReservationInsuranceDataTable(ds.Tables("isvReservationInsurance")))
        End If
        If (Not (ds.Tables("isvCostType")) Is Nothing) Then
            Me.Tables.Add(New isvCostTypeDataTable(ds.Tables("isvCostType")))
        End If
        If (Not (ds.Tables("isvPassengerListSupplier")) Is Nothing) Then
            Me.Tables.Add(New isvPassengerListSupplierDataTable(ds.Tables("isvPassengerListSupplier")))
        End If
        If (Not (ds.Tables("isvReservationCashFlow")) Is Nothing) Then
            Me.Tables.Add(New isvReservationCashFlowDataTable(ds.Tables("isvReservationCashFlow")))
        End If
        If (Not (ds.Tables("isvReservationServType")) Is Nothing) Then
            Me.Tables.Add(New isvReservationServTypeDataTable(ds.Tables("isvReservationServType")))
        End If
        If (Not (ds.Tables("isvReservationWithoutSupplier")) Is Nothing) Then
            Me.Tables.Add(New isvReservationWithoutSupplierDataTable(ds.Tables("isvReservationWithoutSupplier")))
        End If
        If (Not (ds.Tables("isvInsuranceOnReservation")) Is Nothing) Then
            Me.Tables.Add(New isvInsuranceOnReservationDataTable(ds.Tables("isvInsuranceOnReservation")))
        End If
        If (Not (ds.Tables("isvFlightTicketForeign")) Is Nothing) Then
            Me.Tables.Add(New isvFlightTicketForeignDataTable(ds.Tables("isvFlightTicketForeign")))
        End If
        If (Not (ds.Tables("isvInvoiceTopSupplier")) Is Nothing) Then
            Me.Tables.Add(New isvInvoiceTopSupplierDataTable(ds.Tables("isvInvoiceTopSupplier")))
        End If
        If (Not (ds.Tables("isvInvoiceTopCustomer")) Is Nothing) Then
            Me.Tables.Add(New isvInvoiceTopCustomerDataTable(ds.Tables("isvInvoiceTopCustomer")))
        End If
        If (Not (ds.Tables("isvReservationPassenger")) Is Nothing) Then
            Me.Tables.Add(New isvReservationPassengerDataTable(ds.Tables("isvReservationPassenger")))
        End If
        If (Not (ds.Tables("isvFlightsPerPartner")) Is Nothing) Then
            Me.Tables.Add(New isvFlightsPerPartnerDataTable(ds.Tables("isvFlightsPerPartner")))
        End If
        If (Not (ds.Tables("isvReservationDebit")) Is Nothing) Then
            Me.Tables.Add(New isvReservationDebitDataTable(ds.Tables("isvReservationDebit")))
        End If
        If (Not (ds.Tables("isvFapadTicket")) Is Nothing) Then
            Me.Tables.Add(New isvFapadTicketDataTable(ds.Tables("isvFapadTicket")))
        End If
        If (Not (ds.Tables("isvPassengerList")) Is Nothing) Then
            Me.Tables.Add(New isvPassengerListDataTable(ds.Tables("isvPassengerList")))
        End If
        If (Not (ds.Tables("isvCashReceipt")) Is Nothing) Then
            Me.Tables.Add(New isvCashReceiptDataTable(ds.Tables("isvCashReceipt")))
        End If
        If (Not (ds.Tables("isvBSP")) Is Nothing) Then
            Me.Tables.Add(New isvBSPDataTable(ds.Tables("isvBSP")))
        End If
        If (Not (ds.Tables("isvBrokerage")) Is Nothing) Then
            Me.Tables.Add(New isvBrokerageDataTable(ds.Tables("isvBrokerage")))
        End If
        If (Not (ds.Tables("isvPassengerListWithAvail")) Is Nothing) Then
            Me.Tables.Add(New isvPassengerListWithAvailDataTable(ds.Tables("isvPassengerListWithAvail")))
        End If
        If (Not (ds.Tables("isvReservation")) Is Nothing) Then
            Me.Tables.Add(New isvReservationDataTable(ds.Tables("isvReservation")))
        End If
        If (Not (ds.Tables("isvInsurance")) Is Nothing) Then
            Me.Tables.Add(New isvInsuranceDataTable(ds.Tables("isvInsurance")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
        Me.InitVars
    End Sub
    
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
End Class
