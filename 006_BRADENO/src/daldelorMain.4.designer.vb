Partial Public Class daldelorMain
    Inherits CaltaVik.MainForm

    Friend WithEvents About_Command As C1.Win.C1Command.C1Command
    Friend WithEvents PassengerRequiredField_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents TripCancelationCondition_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink15 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents InsuranceInvoiceMenu As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandLink14 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents InsuranceInvoice_Menu As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandLink16 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents UniqueTicket_MenuLink As C1.Win.C1Command.C1CommandLink
    Friend WithEvents UniqueTicket_MenuItem As C1.Win.C1Command.C1Command
    Friend WithEvents BSP_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1Command6 As C1.Win.C1Command.C1Command
    Friend WithEvents ListFormSettings_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents ListFormSettings_Command As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink17 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents BookkeepingSending_Command As C1.Win.C1Command.C1Command
    Friend WithEvents ReleaseNotes_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents RealaseNotes_Menu As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink18 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents SetFinance_MenuItem As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink19 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents BSPGenerate As C1.Win.C1Command.C1Command
    Friend WithEvents ClientRequiredField_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents ClientRequiredField_Command As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink20 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents SetBookkeepingInsurance As C1.Win.C1Command.C1Command
    Friend WithEvents Fapados_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Fapados_Command As C1.Win.C1Command.C1Command
    Friend WithEvents CashFlow_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents CashFlow_Command As C1.Win.C1Command.C1Command
    Friend WithEvents InvoiceOppress_CommandMenu As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandLink21 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents UserReport_MenuItem As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink22 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink23 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents FlightTicket_Menu As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents b2xReservation_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents b2xReservation_Menu As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents b2bReservation_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents b2bReseration_Command As C1.Win.C1Command.C1Command
    Friend WithEvents b2cReservation_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents b2cReservation_Command As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink24 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents TemplateText_MenuItem As C1.Win.C1Command.C1Command
End Class
