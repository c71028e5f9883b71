Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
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
