Partial Public Class daldelorMain
    Inherits CaltaVik.MainForm

#Region " Windows Form Designer generated code "

#Region "Menu design"

    Friend WithEvents BrokerageZoneName_Command As C1.Win.C1Command.C1Command
    Friend WithEvents CashReceiptCashIn_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents CashReceiptCashOut_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents CashReceiptCashOut_Command As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1Command1 As C1.Win.C1Command.C1Command
    Friend WithEvents CashReceiptCashIn_Command As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents CashStatement_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents CashStatement_Command As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents InvoiceCustomer_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents InvoiceCustomer_Command As C1.Win.C1Command.C1Command
    Friend WithEvents HeadCont_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents HeadCont_Command As C1.Win.C1Command.C1Command
    Friend WithEvents AccomodationCont_Command As C1.Win.C1Command.C1Command
    Friend WithEvents TransportCont_Command As C1.Win.C1Command.C1Command
    Friend WithEvents Accomodation_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Accomodation_Command As C1.Win.C1Command.C1Command
    Friend WithEvents InvoiceAdvance_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents InvoiceAdvance_Command As C1.Win.C1Command.C1Command
    Friend WithEvents InvoiceOppress_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents InvoicePaymentrequest_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents InvoicePaymentrequest_Command As C1.Win.C1Command.C1Command
    Friend WithEvents SetReport_Menu As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents Report_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Report_Command As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandMenu1 As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents MakeReport_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents MakeReport_Command As C1.Win.C1Command.C1Command
    Friend WithEvents InvoiceSupplier_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents InvoiceSupplier_Command As C1.Win.C1Command.C1Command
    Friend WithEvents InvoiceSettlement_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents InvoiceSettlement_Command As C1.Win.C1Command.C1Command
    Friend WithEvents ReservationRegister_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents ReservationRegister_Command As C1.Win.C1Command.C1Command
    Friend WithEvents UniqueReport_Command As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents UniqueReportOrder_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents UniqueReportOrder_Command As C1.Win.C1Command.C1Command
    Friend WithEvents UniqueReportOrderForm_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents UniqueReportOrderForm_Command As C1.Win.C1Command.C1Command
    Friend WithEvents UniqueReportVoucher_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents UniqueReportVoucher_Command As C1.Win.C1Command.C1Command
    Friend WithEvents UniqueReportConfirmation_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents UniqueReportConfirmation_Command As C1.Win.C1Command.C1Command
    Friend WithEvents UniqueReportRequest_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents UniqueReportRequest_Command As C1.Win.C1Command.C1Command
    Friend WithEvents ReservationStorno_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents ReservationStorno_Command As C1.Win.C1Command.C1Command
    Friend WithEvents CashReceiptCreditCard_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents CashReceiptCreditCardQUALARA_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents CashReceiptCreditCardDiscountAirline_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents CashReceiptBank_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandMenu2 As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1Command2 As C1.Win.C1Command.C1Command
    Friend WithEvents CashReceiptToken_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents CashReceiptToken_Command As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents CashReceiptBank_Command As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents CashReceiptCreditCard_Command As C1.Win.C1Command.C1CommandMenu
#End Region


#End Region

End Class
