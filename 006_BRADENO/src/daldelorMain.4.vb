Imports CaltaVik
Imports CaltaVik.Lib
Imports CaltaVik.MainForm

Imports System.Data.SqlClient
Imports System.Windows.Forms

Imports System.Drawing.Bitmap
Imports System.Drawing.Graphics

Imports C1.Win.C1Command

Partial Public Class daldelorMain
  Inherits CaltaVik.MainForm

#Region " Windows Form Designer generated code "

  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
      Me.components = New System.ComponentModel.Container
      Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorMain))
      Me.System_Menu = New C1.Win.C1Command.C1CommandMenu
      Me.ChangeFinaceYear_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.ChangeFinaceYear_Command = New C1.Win.C1Command.C1Command
      Me.ChangeOffice_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.ChangeOffice_Command = New C1.Win.C1Command.C1Command
      Me.ChangePassword_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.ChangePassword_Command = New C1.Win.C1Command.C1Command
      Me.C1CommandLink4 = New C1.Win.C1Command.C1CommandLink
      Me.C1CommandMenu3 = New C1.Win.C1Command.C1CommandMenu
      Me.C1CommandLink6 = New C1.Win.C1Command.C1CommandLink
      Me.EngMI = New C1.Win.C1Command.C1Command
      Me.C1CommandLink7 = New C1.Win.C1Command.C1CommandLink
      Me.HunMI = New C1.Win.C1Command.C1Command
      Me.Logoff_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.ChangeUser_Command = New C1.Win.C1Command.C1Command
      Me.Exit_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Exit_Command = New C1.Win.C1Command.C1Command
      Me.EngLang_MenuItem = New C1.Win.C1Command.C1Command
      Me.HunLang_MenuItem = New C1.Win.C1Command.C1Command
      Me.LangChange_MenuItem = New C1.Win.C1Command.C1Command
      Me.C1Command4 = New C1.Win.C1Command.C1Command
      Me.Reservation_Menu = New C1.Win.C1Command.C1CommandMenu
      Me.ReservationRegister_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.ReservationRegister_Command = New C1.Win.C1Command.C1Command
      Me.TravelOut_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.TravelOut_Command = New C1.Win.C1Command.C1Command
      Me.Interior_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Interior_Command = New C1.Win.C1Command.C1Command
      Me.TravelIn_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.TravelIn_Command = New C1.Win.C1Command.C1Command
      Me.b2xReservation_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.b2xReservation_Menu = New C1.Win.C1Command.C1CommandMenu
      Me.b2bReservation_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.b2bReseration_Command = New C1.Win.C1Command.C1Command
      Me.b2cReservation_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.b2cReservation_Command = New C1.Win.C1Command.C1Command
      Me.ReservationStorno_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.ReservationStorno_Command = New C1.Win.C1Command.C1Command
      Me.UniqueReport_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.UniqueReport_Command = New C1.Win.C1Command.C1CommandMenu
      Me.UniqueReportRequest_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.UniqueReportRequest_Command = New C1.Win.C1Command.C1Command
      Me.UniqueTicket_MenuLink = New C1.Win.C1Command.C1CommandLink
      Me.UniqueTicket_MenuItem = New C1.Win.C1Command.C1Command
      Me.UniqueReportOrder_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.UniqueReportOrder_Command = New C1.Win.C1Command.C1Command
      Me.UniqueReportOrderForm_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.UniqueReportOrderForm_Command = New C1.Win.C1Command.C1Command
      Me.UniqueReportConfirmation_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.UniqueReportConfirmation_Command = New C1.Win.C1Command.C1Command
      Me.UniqueReportVoucher_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.UniqueReportVoucher_Command = New C1.Win.C1Command.C1Command
      Me.C1CommandLink22 = New C1.Win.C1Command.C1CommandLink
      Me.FlightTicket_Menu = New C1.Win.C1Command.C1CommandMenu
      Me.C1CommandLink23 = New C1.Win.C1Command.C1CommandLink
      Me.Fapados_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Fapados_Command = New C1.Win.C1Command.C1Command
      Me.BSP_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.BSP_Command = New C1.Win.C1Command.C1Command
      Me.Complaint_Command = New C1.Win.C1Command.C1Command
      Me.Register_Menu = New C1.Win.C1Command.C1CommandMenu
      Me.Passenger_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Passenger_Command = New C1.Win.C1Command.C1Command
      Me.Partner_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Partner_Command = New C1.Win.C1Command.C1Command
      Me.Customer_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Customer_Command = New C1.Win.C1Command.C1Command
      Me.Supplier_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Supplier_Command = New C1.Win.C1Command.C1Command
      Me.Guide_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Guide_Command = New C1.Win.C1Command.C1Command
      Me.BusDriver_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.BusDriver_Command = New C1.Win.C1Command.C1Command
      Me.Stock_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Stock_Command = New C1.Win.C1Command.C1Command
      Me.StockMove_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.StockMove_Command = New C1.Win.C1Command.C1Command
      Me.Token_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Token_Command = New C1.Win.C1Command.C1Command
      Me.TokenModify_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.TokenModify_Command = New C1.Win.C1Command.C1Command
      Me.Complaint_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.TimeTableBeosztas_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.TimeTableBeosztas_Command = New C1.Win.C1Command.C1Command
      Me.TimeTableJelenlet_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.TimeTableJelenlet_Command = New C1.Win.C1Command.C1Command
      Me.TokenListForm_Command = New C1.Win.C1Command.C1Command
      Me.CertificateRange_Command = New C1.Win.C1Command.C1Command
      Me.Organization_Menu = New C1.Win.C1Command.C1CommandMenu
      Me.Program_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Program_Command = New C1.Win.C1Command.C1Command
      Me.Accomodation_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Accomodation_Command = New C1.Win.C1Command.C1Command
      Me.TransportLine_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.TransportLine_Command = New C1.Win.C1Command.C1Command
      Me.TransGroup_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.TransGroup_Command = New C1.Win.C1Command.C1Command
      Me.HeadCont_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.HeadCont_Command = New C1.Win.C1Command.C1Command
      Me.PostCosting_Menu = New C1.Win.C1Command.C1CommandMenu
      Me.PostCosting_TravelOut_Command = New C1.Win.C1Command.C1Command
      Me.PostCosting_TravelIn_Command = New C1.Win.C1Command.C1Command
      Me.PostCosting_Interior_Command = New C1.Win.C1Command.C1Command
      Me.AccomodationCont_Command = New C1.Win.C1Command.C1Command
      Me.TransportCont_Command = New C1.Win.C1Command.C1Command
      Me.Finance_Menu = New C1.Win.C1Command.C1CommandMenu
      Me.InvoiceCustomer_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.C1CommandMenu7 = New C1.Win.C1Command.C1CommandMenu
      Me.InvoiceCustomerInterior_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.InvoiceCustomerInterior_Command = New C1.Win.C1Command.C1Command
      Me.InvoiceCustomerExterior_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.InvoiceCustomerExterior_Command = New C1.Win.C1Command.C1Command
      Me.InvoiceAdvance_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.C1CommandMenu8 = New C1.Win.C1Command.C1CommandMenu
      Me.InvoiceAdvanceInterior_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.InvoiceAdvanceInterior_Command = New C1.Win.C1Command.C1Command
      Me.InvoiceAdvanceExterior_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.InvoiceAdvanceExterior_Command = New C1.Win.C1Command.C1Command
      Me.InvoicePaymentrequest_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.C1CommandMenu9 = New C1.Win.C1Command.C1CommandMenu
      Me.InvoicePaymentrequestInterior_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.InvoicePaymentrequestInterior_Command = New C1.Win.C1Command.C1Command
      Me.InvoicePaymentrequestExterior_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.InvoicePaymentrequestExterior_Command = New C1.Win.C1Command.C1Command
      Me.InvoiceOppress_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.InvoiceOppress_CommandMenu = New C1.Win.C1Command.C1CommandMenu
      Me.InvoiceOppressInterior_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.InvoiceOppressInterior_Command = New C1.Win.C1Command.C1Command
      Me.InvoiceOppressExterior_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.InvoiceOppressExterior_Command = New C1.Win.C1Command.C1Command
      Me.InvoiceSupplier_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.C1CommandMenu5 = New C1.Win.C1Command.C1CommandMenu
      Me.InvoiceSupplierInterior_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.InvoiceSupplierInterior_Command = New C1.Win.C1Command.C1Command
      Me.InvoiceSupplierExterior_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.InvoiceSupplierExterior_Command = New C1.Win.C1Command.C1Command
      Me.InvoiceSettlement_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.C1CommandMenu6 = New C1.Win.C1Command.C1CommandMenu
      Me.InvoiceSettlementInterior_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.InvoiceSettlementInterior_Command = New C1.Win.C1Command.C1Command
      Me.InvoiceSettlementExterior_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.InvoiceSettlementExteri_Command = New C1.Win.C1Command.C1Command
      Me.CashReceiptCashIn_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.CashReceiptCashIn_Command = New C1.Win.C1Command.C1CommandMenu
      Me.CashReceiptCashOut_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.CashReceiptCashOut_Command = New C1.Win.C1Command.C1CommandMenu
      Me.CashStatement_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.CashStatement_Command = New C1.Win.C1Command.C1CommandMenu
      Me.CashReceiptToken_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.CashReceiptToken_Command = New C1.Win.C1Command.C1CommandMenu
      Me.CashReceiptCreditCard_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.CashReceiptCreditCard_Command = New C1.Win.C1Command.C1CommandMenu
      Me.CashReceiptCreditCardQUALARA_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.CashReceiptCreditCardQUALARA_Command = New C1.Win.C1Command.C1CommandMenu
      Me.CashReceiptCreditCardDiscountAirline_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.CashReceiptCreditCardDiscountAirline_Command = New C1.Win.C1Command.C1CommandMenu
      Me.CashReceiptBank_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.CashReceiptBank_Command = New C1.Win.C1Command.C1CommandMenu
      Me.GenerateInvoice_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.GenerateInvoice_Command = New C1.Win.C1Command.C1Command
      Me.GenerateAdvanceInvoice_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.GenerateAdvanceInvoice_Command = New C1.Win.C1Command.C1Command
      Me.PayPrompt_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.C1CommandMenu4 = New C1.Win.C1Command.C1CommandMenu
      Me.C1CommandLink8 = New C1.Win.C1Command.C1CommandLink
      Me.PayPromptCustomerInvoice_Command = New C1.Win.C1Command.C1Command
      Me.C1CommandLink10 = New C1.Win.C1Command.C1CommandLink
      Me.PayPromptAdvanceInvoice_Command = New C1.Win.C1Command.C1Command
      Me.C1CommandLink9 = New C1.Win.C1Command.C1CommandLink
      Me.PayPromptPaymentrequestInvoice_Command = New C1.Win.C1Command.C1Command
      Me.C1CommandLink17 = New C1.Win.C1Command.C1CommandLink
      Me.BookkeepingSending_Command = New C1.Win.C1Command.C1Command
      Me.C1CommandLink19 = New C1.Win.C1Command.C1CommandLink
      Me.BSPGenerate = New C1.Win.C1Command.C1Command
      Me.InvoiceListForm_Command = New C1.Win.C1Command.C1Command
      Me.SupplierListForm_Command = New C1.Win.C1Command.C1Command
      Me.InvoiceCustomer_Command = New C1.Win.C1Command.C1Command
      Me.InvoiceAdvance_Command = New C1.Win.C1Command.C1Command
      Me.InvoicePaymentrequest_Command = New C1.Win.C1Command.C1Command
      Me.InvoiceSettlement_Command = New C1.Win.C1Command.C1Command
      Me.InvoiceSupplier_Command = New C1.Win.C1Command.C1Command
      Me.PayPrompt_Command = New C1.Win.C1Command.C1Command
      Me.C1Command2 = New C1.Win.C1Command.C1Command
      Me.C1CommandMenu2 = New C1.Win.C1Command.C1CommandMenu
      Me.C1Command1 = New C1.Win.C1Command.C1Command
      Me.Insurance_Menu = New C1.Win.C1Command.C1CommandMenu
      Me.InsurancePolicy_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.InsurancePolicy_Menu = New C1.Win.C1Command.C1CommandMenu
      Me.C1CommandLink1 = New C1.Win.C1Command.C1CommandLink
      Me.InsurancePolicyManual_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.InsurancePolicyManual_Menu = New C1.Win.C1Command.C1CommandMenu
      Me.C1CommandLink2 = New C1.Win.C1Command.C1CommandLink
      Me.C1CommandLink14 = New C1.Win.C1Command.C1CommandLink
      Me.InsuranceInvoice_Menu = New C1.Win.C1Command.C1CommandMenu
      Me.C1CommandLink16 = New C1.Win.C1Command.C1CommandLink
      Me.InsuranceInvoiceMenu = New C1.Win.C1Command.C1CommandMenu
      Me.C1CommandLink15 = New C1.Win.C1Command.C1CommandLink
      Me.Tool_Menu = New C1.Win.C1Command.C1CommandMenu
      Me.SystemData_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.SystemData_Menu = New C1.Win.C1Command.C1CommandMenu
      Me.Center_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Center_Command = New C1.Win.C1Command.C1Command
      Me.Office_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Office_Command = New C1.Win.C1Command.C1Command
      Me.User_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.User_Command = New C1.Win.C1Command.C1Command
      Me.Permission_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Permission_Command = New C1.Win.C1Command.C1Command
      Me.C1CommandLink18 = New C1.Win.C1Command.C1CommandLink
      Me.SetFinance_MenuItem = New C1.Win.C1Command.C1Command
      Me.C1CommandLink24 = New C1.Win.C1Command.C1CommandLink
      Me.TemplateText_MenuItem = New C1.Win.C1Command.C1Command
      Me.BaseData_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.BaseData_Menu = New C1.Win.C1Command.C1CommandMenu
      Me.TravelAgency_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.TravelAgency_Command = New C1.Win.C1Command.C1Command
      Me.Airline_CommandLink = New C1.Win.C1Command.C1CommandLink
      Me.Airline_MenuItem = New C1.Win.C1Command.C1Command
      Me.Country_CommandLink = New C1.Win.C1Command.C1CommandLink
      Me.Country_MenuItem = New C1.Win.C1Command.C1Command
      Me.Region_CommandLink = New C1.Win.C1Command.C1CommandLink
      Me.Region_MenuItem = New C1.Win.C1Command.C1Command
      Me.C1CommandLink11 = New C1.Win.C1Command.C1CommandLink
      Me.Airport_MenuItem = New C1.Win.C1Command.C1Command
      Me.City_CommandLink = New C1.Win.C1Command.C1CommandLink
      Me.City_MenuItem = New C1.Win.C1Command.C1Command
      Me.Tool_Finance_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Tool_Finance_Menu = New C1.Win.C1Command.C1CommandMenu
      Me.RealizeService_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.RealizeService_Command = New C1.Win.C1Command.C1Command
      Me.Pretence_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Pretence_Command = New C1.Win.C1Command.C1Command
      Me.BookKeepingSetting_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.BookKeepingSetting_Command = New C1.Win.C1Command.C1Command
      Me.C1CommandLink20 = New C1.Win.C1Command.C1CommandLink
      Me.SetBookkeepingInsurance = New C1.Win.C1Command.C1Command
      Me.CurrencyRate_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.CurrencyRate_Command = New C1.Win.C1Command.C1Command
      Me.TokenType_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.TokenType_Command = New C1.Win.C1Command.C1Command
      Me.CashRegister_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.CashRegister_Command = New C1.Win.C1Command.C1Command
      Me.ListFormSettings_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.ListFormSettings_Command = New C1.Win.C1Command.C1Command
      Me.C1CommandLink21 = New C1.Win.C1Command.C1CommandLink
      Me.UserReport_MenuItem = New C1.Win.C1Command.C1Command
      Me.Tool_Organization_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Tool_Organization_Menu = New C1.Win.C1Command.C1CommandMenu
      Me.Catalog_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Catalog_Command = New C1.Win.C1Command.C1Command
      Me.BusSeatPolicy_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.BusSeatPolicy_Command = New C1.Win.C1Command.C1Command
      Me.BusSeatPolicyType_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.BusSeatPolicyType_Command = New C1.Win.C1Command.C1Command
      Me.BrokerageZoneName_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.BrokerageZoneName_Command = New C1.Win.C1Command.C1Command
      Me.DiscountType_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.DiscountType_Command = New C1.Win.C1Command.C1Command
      Me.PositionNumberOption_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.PositionNumberOption_Command = New C1.Win.C1Command.C1Command
      Me.ClientRequiredField_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.ClientRequiredField_Command = New C1.Win.C1Command.C1Command
      Me.PassengerRequiredField_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.PassengerRequiredField_Command = New C1.Win.C1Command.C1Command
      Me.ReservationStornoOption_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.ReservationStornoOption_Command = New C1.Win.C1Command.C1Command
      Me.TripCancelationCondition_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.TripCancelationCondition_Command = New C1.Win.C1Command.C1Command
      Me.Other_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Other_Menu = New C1.Win.C1Command.C1CommandMenu
      Me.Media_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Media_Command = New C1.Win.C1Command.C1Command
      Me.PartnerType_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.PartnerType_Command = New C1.Win.C1Command.C1Command
      Me.PassengerProfile_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.PassengerProfile_Command = New C1.Win.C1Command.C1Command
      Me.StockItem_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.StockItem_Command = New C1.Win.C1Command.C1Command
      Me.EventLog_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.EventLog_Command = New C1.Win.C1Command.C1Command
      Me.Tool_Insurance_Menu = New C1.Win.C1Command.C1CommandMenu
      Me.InsuranceCardRange_Command = New C1.Win.C1Command.C1Command
      Me.InsuranceCompany_Command = New C1.Win.C1Command.C1Command
      Me.WorkFlow_Command = New C1.Win.C1Command.C1Command
      Me.WhishList_Command = New C1.Win.C1Command.C1Command
      Me.InsuranceProduct_Command = New C1.Win.C1Command.C1Command
      Me.InsurancePrice_Command = New C1.Win.C1Command.C1Command
      Me.InsuranceAddition_Command = New C1.Win.C1Command.C1Command
      Me.InsuranceGeo_Command = New C1.Win.C1Command.C1Command
      Me.Tool_Stock_Menu = New C1.Win.C1Command.C1CommandMenu
      Me.WorkStatus_Command = New C1.Win.C1Command.C1Command
      Me.PaidHoliday_Command = New C1.Win.C1Command.C1Command
      Me.TriubleType_Command = New C1.Win.C1Command.C1Command
      Me.Faulty_Command = New C1.Win.C1Command.C1Command
      Me.ComplaintStatus_Command = New C1.Win.C1Command.C1Command
      Me.PaymentGroup_Command = New C1.Win.C1Command.C1Command
      Me.BookKeepingSettingType_Command = New C1.Win.C1Command.C1Command
      Me.SetBookKeeper_Command = New C1.Win.C1Command.C1Command
      Me.CancelationCondition_Command = New C1.Win.C1Command.C1Command
      Me.PositionNumberSetting_Command = New C1.Win.C1Command.C1Command
      Me.BrokerageZone_Command = New C1.Win.C1Command.C1Command
      Me.StockMoveType_Command = New C1.Win.C1Command.C1Command
      Me.SetReport_Menu = New C1.Win.C1Command.C1CommandMenu
      Me.Report_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Report_Command = New C1.Win.C1Command.C1Command
      Me.ServiceName_Command = New C1.Win.C1Command.C1Command
      Me.ServiceType_Command = New C1.Win.C1Command.C1Command
      Me.Region_Command = New C1.Win.C1Command.C1Command
      Me.Country_Command = New C1.Win.C1Command.C1Command
      Me.County_Command = New C1.Win.C1Command.C1Command
      Me.City_Command = New C1.Win.C1Command.C1Command
      Me.TransportType_Command = New C1.Win.C1Command.C1Command
      Me.ProgramType_Command = New C1.Win.C1Command.C1Command
      Me.AccommodationCategory_Command = New C1.Win.C1Command.C1Command
      Me.AccommodationType_Command = New C1.Win.C1Command.C1Command
      Me.ResortCharacteristic_Command = New C1.Win.C1Command.C1Command
      Me.Supply_Command = New C1.Win.C1Command.C1Command
      Me.RoomType_Command = New C1.Win.C1Command.C1Command
      Me.UnitType_Command = New C1.Win.C1Command.C1Command
      Me.AirLine_Command = New C1.Win.C1Command.C1Command
      Me.Language_Command = New C1.Win.C1Command.C1Command
      Me.NamePrefix_Command = New C1.Win.C1Command.C1Command
      Me.VAT_Command = New C1.Win.C1Command.C1Command
      Me.Payment_Command = New C1.Win.C1Command.C1Command
      Me.Currency_Command = New C1.Win.C1Command.C1Command
      Me.ClosingFinanceYear_Command = New C1.Win.C1Command.C1Command
      Me.BankAccountNumber_Command = New C1.Win.C1Command.C1Command
      Me.Info_Command = New C1.Win.C1Command.C1Command
      Me.Statement_Command = New C1.Win.C1Command.C1Command
      Me.System_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Reservation_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Register_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Organization_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Finance_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Insurance_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Statement_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.C1CommandMenu1 = New C1.Win.C1Command.C1CommandMenu
      Me.MakeReport_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.MakeReport_Command = New C1.Win.C1Command.C1Command
      Me.ResultStatement_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.ResultStatement_Command = New C1.Win.C1Command.C1Command
      Me.PostCosting_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.PostCosting_Command = New C1.Win.C1Command.C1Command
      Me.CashFlow_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.CashFlow_Command = New C1.Win.C1Command.C1Command
      Me.Tool_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Info_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.C1CommandMenu12 = New C1.Win.C1Command.C1CommandMenu
      Me.Help_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.Help_Command = New C1.Win.C1Command.C1Command
      Me.ReleaseNotes_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.RealaseNotes_Menu = New C1.Win.C1Command.C1Command
      Me.About_MenuItem = New C1.Win.C1Command.C1CommandLink
      Me.About_Command = New C1.Win.C1Command.C1Command
      Me._CommandHolder = New C1.Win.C1Command.C1CommandHolder
      Me.C1ContextMenu1 = New C1.Win.C1Command.C1ContextMenu
      Me.C1CommandLink5 = New C1.Win.C1Command.C1CommandLink
      Me.C1Command3 = New C1.Win.C1Command.C1Command
      Me.C1Command5 = New C1.Win.C1Command.C1Command
      Me.C1CommandMenu11 = New C1.Win.C1Command.C1CommandMenu
      Me.C1CommandLink13 = New C1.Win.C1Command.C1CommandLink
      Me.C1Command6 = New C1.Win.C1Command.C1Command
      Me._ImageList = New System.Windows.Forms.ImageList(Me.components)
      Me._MainMenu = New C1.Win.C1Command.C1MainMenu
      Me._StatusBar = New System.Windows.Forms.StatusBar
      Me.LoggedUser_Panel = New System.Windows.Forms.StatusBarPanel
      Me.ViewOffice_Panel = New System.Windows.Forms.StatusBarPanel
      Me.UpdateTimer = New System.Windows.Forms.Timer(Me.components)
      Me.DateTimeCheckTimer = New System.Windows.Forms.Timer(Me.components)
      Me.C1ToolBar1 = New C1.Win.C1Command.C1ToolBar
      Me.C1CommandLink12 = New C1.Win.C1Command.C1CommandLink
      CType(Me.C1CommandDock1, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.C1CommandDock1.SuspendLayout()
      CType(Me._CommandHolder, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LoggedUser_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.ViewOffice_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.SuspendLayout()
      '
      'Navigator
      '
      Me.Navigator.Location = New System.Drawing.Point(0, 0)
      Me.Navigator.Name = "Navigator"
      Me.Navigator.Size = New System.Drawing.Size(640, 40)
      '
      'C1CommandDock1
      '
      Me.C1CommandDock1.Controls.Add(Me.C1ToolBar1)
      Me.C1CommandDock1.Location = New System.Drawing.Point(0, 22)
      Me.C1CommandDock1.Name = "C1CommandDock1"
      Me.C1CommandDock1.Size = New System.Drawing.Size(892, 40)
      Me.C1CommandDock1.Controls.SetChildIndex(Me.C1ToolBar1, 0)
      Me.C1CommandDock1.Controls.SetChildIndex(Me.Navigator, 0)
      '
      'System_Menu
      '
      Me.System_Menu.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.ChangeFinaceYear_MenuItem, Me.ChangeOffice_MenuItem, Me.ChangePassword_MenuItem, Me.C1CommandLink4, Me.Logoff_MenuItem, Me.Exit_MenuItem})
      Me.System_Menu.Name = "System_Menu"
      Me.System_Menu.ShowTextAsToolTip = False
      Me.System_Menu.Text = "&System"
      '
      'ChangeFinaceYear_MenuItem
      '
      Me.ChangeFinaceYear_MenuItem.Command = Me.ChangeFinaceYear_Command
      Me.ChangeFinaceYear_MenuItem.Text = "Időszakváltás"
      '
      'ChangeFinaceYear_Command
      '
      Me.ChangeFinaceYear_Command.ImageIndex = 5
      Me.ChangeFinaceYear_Command.Name = "ChangeFinaceYear_Command"
      Me.ChangeFinaceYear_Command.Text = "Időszakváltás"
      '
      'ChangeOffice_MenuItem
      '
      Me.ChangeOffice_MenuItem.Command = Me.ChangeOffice_Command
      Me.ChangeOffice_MenuItem.Text = "Irodaváltás"
      '
      'ChangeOffice_Command
      '
      Me.ChangeOffice_Command.ImageIndex = 7
      Me.ChangeOffice_Command.Name = "ChangeOffice_Command"
      Me.ChangeOffice_Command.Text = "Irodaváltás"
      Me.ChangeOffice_Command.UserData = "80"
      '
      'ChangePassword_MenuItem
      '
      Me.ChangePassword_MenuItem.Command = Me.ChangePassword_Command
      Me.ChangePassword_MenuItem.Delimiter = True
      Me.ChangePassword_MenuItem.Text = "Jelszómódosítás"
      '
      'ChangePassword_Command
      '
      Me.ChangePassword_Command.ImageIndex = 8
      Me.ChangePassword_Command.Name = "ChangePassword_Command"
      Me.ChangePassword_Command.Text = "Jelszómódosítás"
      '
      'C1CommandLink4
      '
      Me.C1CommandLink4.Command = Me.C1CommandMenu3
      Me.C1CommandLink4.Text = "Nyelvválasztás"
      '
      'C1CommandMenu3
      '
      Me.C1CommandMenu3.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.C1CommandLink6, Me.C1CommandLink7})
      Me.C1CommandMenu3.Enabled = False
      Me.C1CommandMenu3.Image = CType(resources.GetObject("C1CommandMenu3.Image"), System.Drawing.Image)
      Me.C1CommandMenu3.Name = "C1CommandMenu3"
      Me.C1CommandMenu3.Text = "Nyelvválasztás"
      '
      'C1CommandLink6
      '
      Me.C1CommandLink6.Command = Me.EngMI
      Me.C1CommandLink6.Text = "Angol"
      '
      'EngMI
      '
      Me.EngMI.Image = CType(resources.GetObject("EngMI.Image"), System.Drawing.Image)
      Me.EngMI.Name = "EngMI"
      Me.EngMI.Text = "Angol"
      '
      'C1CommandLink7
      '
      Me.C1CommandLink7.Command = Me.HunMI
      Me.C1CommandLink7.Text = "Magyar"
      '
      'HunMI
      '
      Me.HunMI.Image = CType(resources.GetObject("HunMI.Image"), System.Drawing.Image)
      Me.HunMI.Name = "HunMI"
      Me.HunMI.Text = "Magyar"
      '
      'Logoff_MenuItem
      '
      Me.Logoff_MenuItem.Command = Me.ChangeUser_Command
      Me.Logoff_MenuItem.Delimiter = True
      Me.Logoff_MenuItem.Text = "Kijelentkezés"
      '
      'ChangeUser_Command
      '
      Me.ChangeUser_Command.ImageIndex = 10
      Me.ChangeUser_Command.Name = "ChangeUser_Command"
      Me.ChangeUser_Command.Text = "Kijelentkezés"
      '
      'Exit_MenuItem
      '
      Me.Exit_MenuItem.Command = Me.Exit_Command
      Me.Exit_MenuItem.Text = "Kilépés"
      '
      'Exit_Command
      '
      Me.Exit_Command.ImageIndex = 0
      Me.Exit_Command.Name = "Exit_Command"
      Me.Exit_Command.Text = "Kilépés"
      '
      'EngLang_MenuItem
      '
      Me.EngLang_MenuItem.Image = CType(resources.GetObject("EngLang_MenuItem.Image"), System.Drawing.Image)
      Me.EngLang_MenuItem.Name = "EngLang_MenuItem"
      Me.EngLang_MenuItem.Text = "Angol"
      '
      'HunLang_MenuItem
      '
      Me.HunLang_MenuItem.Image = CType(resources.GetObject("HunLang_MenuItem.Image"), System.Drawing.Image)
      Me.HunLang_MenuItem.Name = "HunLang_MenuItem"
      Me.HunLang_MenuItem.Text = "Magyar"
      '
      'LangChange_MenuItem
      '
      Me.LangChange_MenuItem.Image = CType(resources.GetObject("LangChange_MenuItem.Image"), System.Drawing.Image)
      Me.LangChange_MenuItem.Name = "LangChange_MenuItem"
      Me.LangChange_MenuItem.Text = "Magyar"
      '
      'C1Command4
      '
      Me.C1Command4.Image = CType(resources.GetObject("C1Command4.Image"), System.Drawing.Image)
      Me.C1Command4.Name = "C1Command4"
      Me.C1Command4.Text = "Nyelv választás"
      '
      'Reservation_Menu
      '
      Me.Reservation_Menu.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.ReservationRegister_MenuItem, Me.TravelOut_MenuItem, Me.Interior_MenuItem, Me.TravelIn_MenuItem, Me.b2xReservation_MenuItem, Me.ReservationStorno_MenuItem, Me.UniqueReport_MenuItem, Me.C1CommandLink22, Me.Fapados_MenuItem, Me.BSP_MenuItem})
      Me.Reservation_Menu.Name = "Reservation_Menu"
      Me.Reservation_Menu.Text = "Foglalás"
      '
      'ReservationRegister_MenuItem
      '
      Me.ReservationRegister_MenuItem.Command = Me.ReservationRegister_Command
      Me.ReservationRegister_MenuItem.Text = "Foglalások"
      '
      'ReservationRegister_Command
      '
      Me.ReservationRegister_Command.Name = "ReservationRegister_Command"
      Me.ReservationRegister_Command.Text = "Foglalások"
      Me.ReservationRegister_Command.UserData = "16"
      '
      'TravelOut_MenuItem
      '
      Me.TravelOut_MenuItem.Command = Me.TravelOut_Command
      Me.TravelOut_MenuItem.Delimiter = True
      Me.TravelOut_MenuItem.Text = "Foglalás saját"
      '
      'TravelOut_Command
      '
      Me.TravelOut_Command.ImageIndex = 11
      Me.TravelOut_Command.Name = "TravelOut_Command"
      Me.TravelOut_Command.Text = "Foglalás saját"
      Me.TravelOut_Command.UserData = "17"
      Me.TravelOut_Command.Visible = False
      '
      'Interior_MenuItem
      '
      Me.Interior_MenuItem.Command = Me.Interior_Command
      Me.Interior_MenuItem.Delimiter = True
      Me.Interior_MenuItem.Text = "Foglalás készítése"
      '
      'Interior_Command
      '
      Me.Interior_Command.Name = "Interior_Command"
      Me.Interior_Command.Text = "Foglalás készítése"
      Me.Interior_Command.UserData = "22"
      '
      'TravelIn_MenuItem
      '
      Me.TravelIn_MenuItem.Command = Me.TravelIn_Command
      Me.TravelIn_MenuItem.Text = "Foglalás lekérés"
      '
      'TravelIn_Command
      '
      Me.TravelIn_Command.Name = "TravelIn_Command"
      Me.TravelIn_Command.Text = "Foglalás lekérés"
      Me.TravelIn_Command.UserData = "19"
      '
      'b2xReservation_MenuItem
      '
      Me.b2xReservation_MenuItem.Command = Me.b2xReservation_Menu
      Me.b2xReservation_Menu.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.b2bReservation_MenuItem, Me.b2cReservation_MenuItem})
      Me.b2xReservation_Menu.Name = "b2xReservation_Menu"
      Me.b2xReservation_Menu.Text = "B2x foglalások"
      '
      'b2bReservation_MenuItem
      '
      Me.b2bReservation_MenuItem.Command = Me.b2bReseration_Command
      '
      'b2bReseration_Command
      '
      Me.b2bReseration_Command.Name = "b2bReseration_Command"
      Me.b2bReseration_Command.Text = "B2B foglalások"
      Me.b2bReseration_Command.UserData = "19"
      '
      'b2cReservation_MenuItem
      '
      Me.b2cReservation_MenuItem.Command = Me.b2cReservation_Command
      '
      'b2cReservation_Command
      '
      Me.b2cReservation_Command.Name = "b2cReservation_Command"
      Me.b2cReservation_Command.Text = "B2C foglalások"
      Me.b2cReservation_Command.UserData = "129"
      '
      'ReservationStorno_MenuItem
      '
      Me.ReservationStorno_MenuItem.Command = Me.ReservationStorno_Command
      Me.ReservationStorno_MenuItem.Delimiter = True
      Me.ReservationStorno_MenuItem.Text = "Törölt foglalások"
      '
      'ReservationStorno_Command
      '
      Me.ReservationStorno_Command.ImageIndex = 11
      Me.ReservationStorno_Command.Name = "ReservationStorno_Command"
      Me.ReservationStorno_Command.Text = "Törölt foglalások"
      Me.ReservationStorno_Command.Visible = False
      '
      'UniqueReport_MenuItem
      '
      Me.UniqueReport_MenuItem.Command = Me.UniqueReport_Command
      Me.UniqueReport_MenuItem.Delimiter = True
      Me.UniqueReport_MenuItem.Text = "Egyedi nyomtatványok"
      '
      'UniqueReport_Command
      '
      Me.UniqueReport_Command.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.UniqueReportRequest_MenuItem, Me.UniqueTicket_MenuLink, Me.UniqueReportOrder_MenuItem, Me.UniqueReportOrderForm_MenuItem, Me.UniqueReportConfirmation_MenuItem, Me.UniqueReportVoucher_MenuItem})
      Me.UniqueReport_Command.Name = "UniqueReport_Command"
      Me.UniqueReport_Command.Text = "Egyedi nyomtatványok"
      '
      'UniqueReportRequest_MenuItem
      '
      Me.UniqueReportRequest_MenuItem.Command = Me.UniqueReportRequest_Command
      Me.UniqueReportRequest_MenuItem.Text = "Egyedi ajánlatkérés"
      '
      'UniqueReportRequest_Command
      '
      Me.UniqueReportRequest_Command.Name = "UniqueReportRequest_Command"
      Me.UniqueReportRequest_Command.Text = "Egyedi ajánlatkérés"
      '
      'UniqueTicket_MenuLink
      '
      Me.UniqueTicket_MenuLink.Command = Me.UniqueTicket_MenuItem
      '
      'UniqueTicket_MenuItem
      '
      Me.UniqueTicket_MenuItem.Name = "UniqueTicket_MenuItem"
      Me.UniqueTicket_MenuItem.Text = "Egyedi buszjegy"
      '
      'UniqueReportOrder_MenuItem
      '
      Me.UniqueReportOrder_MenuItem.Command = Me.UniqueReportOrder_Command
      Me.UniqueReportOrder_MenuItem.Text = "Egyedi megrendelő"
      '
      'UniqueReportOrder_Command
      '
      Me.UniqueReportOrder_Command.Name = "UniqueReportOrder_Command"
      Me.UniqueReportOrder_Command.Text = "Egyedi megrendelő"
      '
      'UniqueReportOrderForm_MenuItem
      '
      Me.UniqueReportOrderForm_MenuItem.Command = Me.UniqueReportOrderForm_Command
      Me.UniqueReportOrderForm_MenuItem.Text = "Egyedi megrendelőlap"
      '
      'UniqueReportOrderForm_Command
      '
      Me.UniqueReportOrderForm_Command.Name = "UniqueReportOrderForm_Command"
      Me.UniqueReportOrderForm_Command.Text = "Megrendelőlap"
      '
      'UniqueReportConfirmation_MenuItem
      '
      Me.UniqueReportConfirmation_MenuItem.Command = Me.UniqueReportConfirmation_Command
      Me.UniqueReportConfirmation_MenuItem.Text = "Egyedi visszaigazolás"
      '
      'UniqueReportConfirmation_Command
      '
      Me.UniqueReportConfirmation_Command.Name = "UniqueReportConfirmation_Command"
      Me.UniqueReportConfirmation_Command.Text = "Egyedi visszaigazolás"
      '
      'UniqueReportVoucher_MenuItem
      '
      Me.UniqueReportVoucher_MenuItem.Command = Me.UniqueReportVoucher_Command
      Me.UniqueReportVoucher_MenuItem.Text = "Egyedi voucher"
      '
      'UniqueReportVoucher_Command
      '
      Me.UniqueReportVoucher_Command.Name = "UniqueReportVoucher_Command"
      Me.UniqueReportVoucher_Command.Text = "Egyedi voucher"
      '
      'C1CommandLink22
      '
      Me.C1CommandLink22.Command = Me.FlightTicket_Menu
      Me.C1CommandLink22.Delimiter = True
      '
      'FlightTicket_Menu
      '
      Me.FlightTicket_Menu.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.C1CommandLink23})
      Me.FlightTicket_Menu.Name = "FlightTicket_Menu"
      Me.FlightTicket_Menu.Text = "Repülőjegyek"
      '
      'C1CommandLink23
      '
      Me.C1CommandLink23.Delimiter = True
      Me.C1CommandLink23.Text = "New Command"
      '
      'Fapados_MenuItem
      '
      Me.Fapados_MenuItem.Command = Me.Fapados_Command
      '
      'Fapados_Command
      '
      Me.Fapados_Command.Name = "Fapados_Command"
      Me.Fapados_Command.Text = "Fapados foglalások"
      '
      'BSP_MenuItem
      '
      Me.BSP_MenuItem.Command = Me.BSP_Command
      '
      'BSP_Command
      '
      Me.BSP_Command.Name = "BSP_Command"
      Me.BSP_Command.Text = "BSP"
      '
      'Complaint_Command
      '
      Me.Complaint_Command.Name = "Complaint_Command"
      Me.Complaint_Command.Text = "Reklamáció"
      Me.Complaint_Command.Visible = False
      '
      'Register_Menu
      '
      Me.Register_Menu.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.Passenger_MenuItem, Me.Partner_MenuItem, Me.Customer_MenuItem, Me.Supplier_MenuItem, Me.Guide_MenuItem, Me.BusDriver_MenuItem, Me.Stock_MenuItem, Me.StockMove_MenuItem, Me.Token_MenuItem, Me.TokenModify_MenuItem, Me.Complaint_MenuItem, Me.TimeTableBeosztas_MenuItem, Me.TimeTableJelenlet_MenuItem})
      Me.Register_Menu.Name = "Register_Menu"
      Me.Register_Menu.Text = "Nyilvántartás"
      '
      'Passenger_MenuItem
      '
      Me.Passenger_MenuItem.Command = Me.Passenger_Command
      Me.Passenger_MenuItem.Text = "Utasok"
      '
      'Passenger_Command
      '
      Me.Passenger_Command.ImageIndex = 11
      Me.Passenger_Command.Name = "Passenger_Command"
      Me.Passenger_Command.Text = "Utasok"
      '
      'Partner_MenuItem
      '
      Me.Partner_MenuItem.Command = Me.Partner_Command
      Me.Partner_MenuItem.Delimiter = True
      Me.Partner_MenuItem.Text = "Partnerek"
      '
      'Partner_Command
      '
      Me.Partner_Command.ImageIndex = 11
      Me.Partner_Command.Name = "Partner_Command"
      Me.Partner_Command.Text = "Partnerek"
      '
      'Customer_MenuItem
      '
      Me.Customer_MenuItem.Command = Me.Customer_Command
      Me.Customer_MenuItem.Text = "Vevők"
      '
      'Customer_Command
      '
      Me.Customer_Command.ImageIndex = 11
      Me.Customer_Command.Name = "Customer_Command"
      Me.Customer_Command.Text = "Vevők"
      '
      'Supplier_MenuItem
      '
      Me.Supplier_MenuItem.Command = Me.Supplier_Command
      Me.Supplier_MenuItem.Text = "Szállítók"
      '
      'Supplier_Command
      '
      Me.Supplier_Command.ImageIndex = 11
      Me.Supplier_Command.Name = "Supplier_Command"
      Me.Supplier_Command.Text = "Szállítók"
      '
      'Guide_MenuItem
      '
      Me.Guide_MenuItem.Command = Me.Guide_Command
      Me.Guide_MenuItem.Delimiter = True
      Me.Guide_MenuItem.Text = "Idegenvezetők"
      '
      'Guide_Command
      '
      Me.Guide_Command.Name = "Guide_Command"
      Me.Guide_Command.Text = "Idegenvezetők"
      Me.Guide_Command.Visible = False
      '
      'BusDriver_MenuItem
      '
      Me.BusDriver_MenuItem.Command = Me.BusDriver_Command
      Me.BusDriver_MenuItem.Text = "Buszvezetők"
      '
      'BusDriver_Command
      '
      Me.BusDriver_Command.Name = "BusDriver_Command"
      Me.BusDriver_Command.Text = "Buszvezetők"
      Me.BusDriver_Command.Visible = False
      '
      'Stock_MenuItem
      '
      Me.Stock_MenuItem.Command = Me.Stock_Command
      Me.Stock_MenuItem.Delimiter = True
      Me.Stock_MenuItem.Text = "Készlet"
      '
      'Stock_Command
      '
      Me.Stock_Command.ImageIndex = 11
      Me.Stock_Command.Name = "Stock_Command"
      Me.Stock_Command.Text = "Készlet"
      Me.Stock_Command.UserData = "54"
      '
      'StockMove_MenuItem
      '
      Me.StockMove_MenuItem.Command = Me.StockMove_Command
      Me.StockMove_MenuItem.Text = "Készlet mozgás"
      '
      'StockMove_Command
      '
      Me.StockMove_Command.ImageIndex = 11
      Me.StockMove_Command.Name = "StockMove_Command"
      Me.StockMove_Command.Text = "Készlet mozgás"
      Me.StockMove_Command.UserData = "54"
      '
      'Token_MenuItem
      '
      Me.Token_MenuItem.Command = Me.Token_Command
      Me.Token_MenuItem.Delimiter = True
      Me.Token_MenuItem.Text = "Utazási utalvány"
      '
      'Token_Command
      '
      Me.Token_Command.ImageIndex = 11
      Me.Token_Command.Name = "Token_Command"
      Me.Token_Command.Text = "Utazási utalvány"
      Me.Token_Command.UserData = "89"
      '
      'TokenModify_MenuItem
      '
      Me.TokenModify_MenuItem.Command = Me.TokenModify_Command
      Me.TokenModify_MenuItem.Text = "Utalványok módosítása"
      '
      'TokenModify_Command
      '
      Me.TokenModify_Command.ImageIndex = 11
      Me.TokenModify_Command.Name = "TokenModify_Command"
      Me.TokenModify_Command.Text = "New Command"
      '
      'Complaint_MenuItem
      '
      Me.Complaint_MenuItem.Command = Me.Complaint_Command
      Me.Complaint_MenuItem.Delimiter = True
      Me.Complaint_MenuItem.Text = "Reklamáció"
      '
      'TimeTableBeosztas_MenuItem
      '
      Me.TimeTableBeosztas_MenuItem.Command = Me.TimeTableBeosztas_Command
      Me.TimeTableBeosztas_MenuItem.Delimiter = True
      Me.TimeTableBeosztas_MenuItem.Text = "Beosztás"
      '
      'TimeTableBeosztas_Command
      '
      Me.TimeTableBeosztas_Command.ImageIndex = 11
      Me.TimeTableBeosztas_Command.Name = "TimeTableBeosztas_Command"
      Me.TimeTableBeosztas_Command.Text = "Beosztás"
      Me.TimeTableBeosztas_Command.UserData = "107"
      '
      'TimeTableJelenlet_MenuItem
      '
      Me.TimeTableJelenlet_MenuItem.Command = Me.TimeTableJelenlet_Command
      Me.TimeTableJelenlet_MenuItem.Delimiter = True
      '
      'TimeTableJelenlet_Command
      '
      Me.TimeTableJelenlet_Command.ImageIndex = 11
      Me.TimeTableJelenlet_Command.Name = "TimeTableJelenlet_Command"
      Me.TimeTableJelenlet_Command.Text = "Jelenlét"
      Me.TimeTableJelenlet_Command.UserData = "108"
      '
      'TokenListForm_Command
      '
      Me.TokenListForm_Command.ImageIndex = 11
      Me.TokenListForm_Command.Name = "TokenListForm_Command"
      Me.TokenListForm_Command.Text = "Utazási utalvány lista"
      '
      'CertificateRange_Command
      '
      Me.CertificateRange_Command.Name = "CertificateRange_Command"
      Me.CertificateRange_Command.Text = "Szigórú számadású tartományok"
      '
      'Organization_Menu
      '
      Me.Organization_Menu.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.Program_MenuItem, Me.Accomodation_MenuItem, Me.TransportLine_MenuItem, Me.TransGroup_MenuItem, Me.HeadCont_MenuItem})
      Me.Organization_Menu.Name = "Organization_Menu"
      Me.Organization_Menu.Text = "Szervezés"
      Me.Organization_Menu.UserData = "26"
      '
      'Program_MenuItem
      '
      Me.Program_MenuItem.Command = Me.Program_Command
      Me.Program_MenuItem.Text = "Programok"
      '
      'Program_Command
      '
      Me.Program_Command.ImageIndex = 11
      Me.Program_Command.Name = "Program_Command"
      Me.Program_Command.Text = "Programok"
      '
      'Accomodation_MenuItem
      '
      Me.Accomodation_MenuItem.Command = Me.Accomodation_Command
      Me.Accomodation_MenuItem.Delimiter = True
      Me.Accomodation_MenuItem.Text = "Szállások"
      '
      'Accomodation_Command
      '
      Me.Accomodation_Command.ImageIndex = 11
      Me.Accomodation_Command.Name = "Accomodation_Command"
      Me.Accomodation_Command.Text = "Szállások"
      '
      'TransportLine_MenuItem
      '
      Me.TransportLine_MenuItem.Command = Me.TransportLine_Command
      Me.TransportLine_MenuItem.Delimiter = True
      Me.TransportLine_MenuItem.Text = "Közlekedés"
      '
      'TransportLine_Command
      '
      Me.TransportLine_Command.ImageIndex = 11
      Me.TransportLine_Command.Name = "TransportLine_Command"
      Me.TransportLine_Command.Text = "Közlekedés"
      '
      'TransGroup_MenuItem
      '
      Me.TransGroup_MenuItem.Command = Me.TransGroup_Command
      Me.TransGroup_MenuItem.Text = "Közlekedési csoportok"
      '
      'TransGroup_Command
      '
      Me.TransGroup_Command.ImageIndex = 11
      Me.TransGroup_Command.Name = "TransGroup_Command"
      Me.TransGroup_Command.Text = "Közlekedési csoportok"
      '
      'HeadCont_MenuItem
      '
      Me.HeadCont_MenuItem.Command = Me.HeadCont_Command
      Me.HeadCont_MenuItem.Delimiter = True
      Me.HeadCont_MenuItem.Text = "Létszám kontingens"
      '
      'HeadCont_Command
      '
      Me.HeadCont_Command.ImageIndex = 11
      Me.HeadCont_Command.Name = "HeadCont_Command"
      Me.HeadCont_Command.Text = "Létszám kontingens"
      '
      'PostCosting_Menu
      '
      Me.PostCosting_Menu.Name = "PostCosting_Menu"
      Me.PostCosting_Menu.Text = "Utókalkuláció"
      '
      'PostCosting_TravelOut_Command
      '
      Me.PostCosting_TravelOut_Command.Name = "PostCosting_TravelOut_Command"
      Me.PostCosting_TravelOut_Command.Text = "Kiutazás"
      '
      'PostCosting_TravelIn_Command
      '
      Me.PostCosting_TravelIn_Command.Name = "PostCosting_TravelIn_Command"
      Me.PostCosting_TravelIn_Command.Text = "Beutazás"
      '
      'PostCosting_Interior_Command
      '
      Me.PostCosting_Interior_Command.Name = "PostCosting_Interior_Command"
      Me.PostCosting_Interior_Command.Text = "Belföld"
      '
      'AccomodationCont_Command
      '
      Me.AccomodationCont_Command.Name = "AccomodationCont_Command"
      Me.AccomodationCont_Command.Text = "Szállás-kontingens"
      '
      'TransportCont_Command
      '
      Me.TransportCont_Command.Name = "TransportCont_Command"
      Me.TransportCont_Command.Text = "Közlekedés-kontingens"
      '
      'Finance_Menu
      '
      Me.Finance_Menu.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.InvoiceCustomer_MenuItem, Me.InvoiceAdvance_MenuItem, Me.InvoicePaymentrequest_MenuItem, Me.InvoiceOppress_MenuItem, Me.InvoiceSupplier_MenuItem, Me.InvoiceSettlement_MenuItem, Me.CashReceiptCashIn_MenuItem, Me.CashReceiptCashOut_MenuItem, Me.CashStatement_MenuItem, Me.CashReceiptToken_MenuItem, Me.CashReceiptCreditCard_MenuItem, Me.CashReceiptCreditCardQUALARA_MenuItem, Me.CashReceiptCreditCardDiscountAirline_MenuItem, Me.CashReceiptBank_MenuItem, Me.GenerateInvoice_MenuItem, Me.GenerateAdvanceInvoice_MenuItem, Me.PayPrompt_MenuItem, Me.C1CommandLink17, Me.C1CommandLink19})
      Me.Finance_Menu.Name = "Finance_Menu"
      Me.Finance_Menu.Text = "Pénzügy"
      '
      'InvoiceCustomer_MenuItem
      '
      Me.InvoiceCustomer_MenuItem.Command = Me.C1CommandMenu7
      Me.InvoiceCustomer_MenuItem.Text = "Vevői számlák"
      '
      'C1CommandMenu7
      '
      Me.C1CommandMenu7.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.InvoiceCustomerInterior_MenuItem, Me.InvoiceCustomerExterior_MenuItem})
      Me.C1CommandMenu7.ImageIndex = 11
      Me.C1CommandMenu7.Name = "C1CommandMenu7"
      Me.C1CommandMenu7.Text = "Vevői számlák"
      '
      'InvoiceCustomerInterior_MenuItem
      '
      Me.InvoiceCustomerInterior_MenuItem.Command = Me.InvoiceCustomerInterior_Command
      '
      'InvoiceCustomerInterior_Command
      '
      Me.InvoiceCustomerInterior_Command.Name = "InvoiceCustomerInterior_Command"
      Me.InvoiceCustomerInterior_Command.Text = "Belföldi"
      '
      'InvoiceCustomerExterior_MenuItem
      '
      Me.InvoiceCustomerExterior_MenuItem.Command = Me.InvoiceCustomerExterior_Command
      '
      'InvoiceCustomerExterior_Command
      '
      Me.InvoiceCustomerExterior_Command.Name = "InvoiceCustomerExterior_Command"
      Me.InvoiceCustomerExterior_Command.Text = "Külföldi"
      '
      'InvoiceAdvance_MenuItem
      '
      Me.InvoiceAdvance_MenuItem.Command = Me.C1CommandMenu8
      Me.InvoiceAdvance_MenuItem.Text = "Előlegszámlák"
      '
      'C1CommandMenu8
      '
      Me.C1CommandMenu8.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.InvoiceAdvanceInterior_MenuItem, Me.InvoiceAdvanceExterior_MenuItem})
      Me.C1CommandMenu8.ImageIndex = 11
      Me.C1CommandMenu8.Name = "C1CommandMenu8"
      Me.C1CommandMenu8.Text = "Előlegszámlák"
      '
      'InvoiceAdvanceInterior_MenuItem
      '
      Me.InvoiceAdvanceInterior_MenuItem.Command = Me.InvoiceAdvanceInterior_Command
      '
      'InvoiceAdvanceInterior_Command
      '
      Me.InvoiceAdvanceInterior_Command.Name = "InvoiceAdvanceInterior_Command"
      Me.InvoiceAdvanceInterior_Command.Text = "Belföldi"
      '
      'InvoiceAdvanceExterior_MenuItem
      '
      Me.InvoiceAdvanceExterior_MenuItem.Command = Me.InvoiceAdvanceExterior_Command
      '
      'InvoiceAdvanceExterior_Command
      '
      Me.InvoiceAdvanceExterior_Command.Name = "InvoiceAdvanceExterior_Command"
      Me.InvoiceAdvanceExterior_Command.Text = "Külföldi"
      '
      'InvoicePaymentrequest_MenuItem
      '
      Me.InvoicePaymentrequest_MenuItem.Command = Me.C1CommandMenu9
      Me.InvoicePaymentrequest_MenuItem.Text = "Fizetésbekérők"
      '
      'C1CommandMenu9
      '
      Me.C1CommandMenu9.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.InvoicePaymentrequestInterior_MenuItem, Me.InvoicePaymentrequestExterior_MenuItem})
      Me.C1CommandMenu9.ImageIndex = 11
      Me.C1CommandMenu9.Name = "C1CommandMenu9"
      Me.C1CommandMenu9.Text = "Fizetésbekérők"
      '
      'InvoicePaymentrequestInterior_MenuItem
      '
      Me.InvoicePaymentrequestInterior_MenuItem.Command = Me.InvoicePaymentrequestInterior_Command
      '
      'InvoicePaymentrequestInterior_Command
      '
      Me.InvoicePaymentrequestInterior_Command.Name = "InvoicePaymentrequestInterior_Command"
      Me.InvoicePaymentrequestInterior_Command.Text = "Belföldi"
      '
      'InvoicePaymentrequestExterior_MenuItem
      '
      Me.InvoicePaymentrequestExterior_MenuItem.Command = Me.InvoicePaymentrequestExterior_Command
      '
      'InvoicePaymentrequestExterior_Command
      '
      Me.InvoicePaymentrequestExterior_Command.Name = "InvoicePaymentrequestExterior_Command"
      Me.InvoicePaymentrequestExterior_Command.Text = "Külföldi"
      '
      'InvoiceOppress_MenuItem
      '
      Me.InvoiceOppress_MenuItem.Command = Me.InvoiceOppress_CommandMenu
      Me.InvoiceOppress_MenuItem.Text = "Átterhelő számlák"
      '
      'InvoiceOppress_CommandMenu
      '
      Me.InvoiceOppress_CommandMenu.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.InvoiceOppressInterior_MenuItem, Me.InvoiceOppressExterior_MenuItem})
      Me.InvoiceOppress_CommandMenu.ImageIndex = 11
      Me.InvoiceOppress_CommandMenu.Name = "InvoiceOppress_CommandMenu"
      Me.InvoiceOppress_CommandMenu.Text = "Átterhelő számlák"
      '
      'InvoiceOppressInterior_MenuItem
      '
      Me.InvoiceOppressInterior_MenuItem.Command = Me.InvoiceOppressInterior_Command
      '
      'InvoiceOppressInterior_Command
      '
      Me.InvoiceOppressInterior_Command.Name = "InvoiceOppressInterior_Command"
      Me.InvoiceOppressInterior_Command.Text = "Belföldi"
      '
      'InvoiceOppressExterior_MenuItem
      '
      Me.InvoiceOppressExterior_MenuItem.Command = Me.InvoiceOppressExterior_Command
      '
      'InvoiceOppressExterior_Command
      '
      Me.InvoiceOppressExterior_Command.Name = "InvoiceOppressExterior_Command"
      Me.InvoiceOppressExterior_Command.Text = "Külföldi"
      '
      'InvoiceSupplier_MenuItem
      '
      Me.InvoiceSupplier_MenuItem.Command = Me.C1CommandMenu5
      Me.InvoiceSupplier_MenuItem.Delimiter = True
      Me.InvoiceSupplier_MenuItem.Text = "Szállítói számlák"
      '
      'C1CommandMenu5
      '
      Me.C1CommandMenu5.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.InvoiceSupplierInterior_MenuItem, Me.InvoiceSupplierExterior_MenuItem})
      Me.C1CommandMenu5.ImageIndex = 11
      Me.C1CommandMenu5.Name = "C1CommandMenu5"
      Me.C1CommandMenu5.Text = "Szállítói számlák"
      '
      'InvoiceSupplierInterior_MenuItem
      '
      Me.InvoiceSupplierInterior_MenuItem.Command = Me.InvoiceSupplierInterior_Command
      Me.InvoiceSupplierInterior_MenuItem.Text = "Belföldi"
      '
      'InvoiceSupplierInterior_Command
      '
      Me.InvoiceSupplierInterior_Command.Name = "InvoiceSupplierInterior_Command"
      Me.InvoiceSupplierInterior_Command.Text = "Belföldi"
      '
      'InvoiceSupplierExterior_MenuItem
      '
      Me.InvoiceSupplierExterior_MenuItem.Command = Me.InvoiceSupplierExterior_Command
      '
      'InvoiceSupplierExterior_Command
      '
      Me.InvoiceSupplierExterior_Command.Name = "InvoiceSupplierExterior_Command"
      Me.InvoiceSupplierExterior_Command.Text = "Külföldi"
      '
      'InvoiceSettlement_MenuItem
      '
      Me.InvoiceSettlement_MenuItem.Command = Me.C1CommandMenu6
      Me.InvoiceSettlement_MenuItem.Text = "Pénzügyi elszámolás"
      '
      'C1CommandMenu6
      '
      Me.C1CommandMenu6.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.InvoiceSettlementInterior_MenuItem, Me.InvoiceSettlementExterior_MenuItem})
      Me.C1CommandMenu6.ImageIndex = 11
      Me.C1CommandMenu6.Name = "C1CommandMenu6"
      Me.C1CommandMenu6.Text = "Pénzügyi elszámolás"
      '
      'InvoiceSettlementInterior_MenuItem
      '
      Me.InvoiceSettlementInterior_MenuItem.Command = Me.InvoiceSettlementInterior_Command
      '
      'InvoiceSettlementInterior_Command
      '
      Me.InvoiceSettlementInterior_Command.Name = "InvoiceSettlementInterior_Command"
      Me.InvoiceSettlementInterior_Command.Text = "Belföldi"
      '
      'InvoiceSettlementExterior_MenuItem
      '
      Me.InvoiceSettlementExterior_MenuItem.Command = Me.InvoiceSettlementExteri_Command
      '
      'InvoiceSettlementExteri_Command
      '
      Me.InvoiceSettlementExteri_Command.Name = "InvoiceSettlementExteri_Command"
      Me.InvoiceSettlementExteri_Command.Text = "Külföldi"
      '
      'CashReceiptCashIn_MenuItem
      '
      Me.CashReceiptCashIn_MenuItem.Command = Me.CashReceiptCashIn_Command
      Me.CashReceiptCashIn_MenuItem.Delimiter = True
      Me.CashReceiptCashIn_MenuItem.Text = "Bevételi pénztárbizonylat"
      '
      'CashReceiptCashIn_Command
      '
      Me.CashReceiptCashIn_Command.ImageIndex = 11
      Me.CashReceiptCashIn_Command.Name = "CashReceiptCashIn_Command"
      Me.CashReceiptCashIn_Command.Text = "Bevételi pénztárbizonylat"
      Me.CashReceiptCashIn_Command.UserData = "7"
      '
      'CashReceiptCashOut_MenuItem
      '
      Me.CashReceiptCashOut_MenuItem.Command = Me.CashReceiptCashOut_Command
      Me.CashReceiptCashOut_MenuItem.Text = "Kiadási pénztárbizonylat"
      '
      'CashReceiptCashOut_Command
      '
      Me.CashReceiptCashOut_Command.ImageIndex = 11
      Me.CashReceiptCashOut_Command.Name = "CashReceiptCashOut_Command"
      Me.CashReceiptCashOut_Command.Text = "Kiadási pénztárbizonylat"
      Me.CashReceiptCashOut_Command.UserData = "7"
      '
      'CashStatement_MenuItem
      '
      Me.CashStatement_MenuItem.Command = Me.CashStatement_Command
      Me.CashStatement_MenuItem.Text = "Pénztárjelentés"
      '
      'CashStatement_Command
      '
      Me.CashStatement_Command.ImageIndex = 11
      Me.CashStatement_Command.Name = "CashStatement_Command"
      Me.CashStatement_Command.Text = "Pénztárjelentés"
      '
      'CashReceiptToken_MenuItem
      '
      Me.CashReceiptToken_MenuItem.Command = Me.CashReceiptToken_Command
      Me.CashReceiptToken_MenuItem.Delimiter = True
      Me.CashReceiptToken_MenuItem.Text = "Utalványos bizonylatok"
      '
      'CashReceiptToken_Command
      '
      Me.CashReceiptToken_Command.ImageIndex = 11
      Me.CashReceiptToken_Command.Name = "CashReceiptToken_Command"
      Me.CashReceiptToken_Command.Text = "Utalványos bizonylatok"
      Me.CashReceiptToken_Command.UserData = "10"
      '
      'CashReceiptCreditCard_MenuItem
      '
      Me.CashReceiptCreditCard_MenuItem.Command = Me.CashReceiptCreditCard_Command
      Me.CashReceiptCreditCard_MenuItem.Text = "Hitelkártya bizonylatok"
      '
      'CashReceiptCreditCard_Command
      '
      Me.CashReceiptCreditCard_Command.ImageIndex = 11
      Me.CashReceiptCreditCard_Command.Name = "CashReceiptCreditCard_Command"
      Me.CashReceiptCreditCard_Command.Text = "Hitelkártya bizonylatok"
      Me.CashReceiptCreditCard_Command.UserData = "9"
      '
      'CashReceiptCreditCardQUALARA_MenuItem
      '
      Me.CashReceiptCreditCardQUALARA_MenuItem.Command = Me.CashReceiptCreditCardQUALARA_Command
      Me.CashReceiptCreditCardQUALARA_MenuItem.Text = "Hitelkártya QUALARA bizonylatok"
      '
      'CashReceiptCreditCardQUALARA_Command
      '
      Me.CashReceiptCreditCardQUALARA_Command.ImageIndex = 11
      Me.CashReceiptCreditCardQUALARA_Command.Name = "CashReceiptCreditCardQUALARA_Command"
      Me.CashReceiptCreditCardQUALARA_Command.Text = "Hitelkártya QUALARA bizonylatok"
      '
      'CashReceiptCreditCardDiscountAirline_MenuItem
      '
      Me.CashReceiptCreditCardDiscountAirline_MenuItem.Command = Me.CashReceiptCreditCardDiscountAirline_Command
      Me.CashReceiptCreditCardDiscountAirline_MenuItem.Text = "Hitelkártya fapad bizonylatok"
      '
      'CashReceiptCreditCardDiscountAirline_Command
      '
      Me.CashReceiptCreditCardDiscountAirline_Command.ImageIndex = 11
      Me.CashReceiptCreditCardDiscountAirline_Command.Name = "CashReceiptCreditCardDiscountAirline_Command"
      Me.CashReceiptCreditCardDiscountAirline_Command.Text = "Hitelkártya fapad bizonylatok"
      '
      'CashReceiptBank_MenuItem
      '
      Me.CashReceiptBank_MenuItem.Command = Me.CashReceiptBank_Command
      Me.CashReceiptBank_MenuItem.Text = "Banki bizonylatok"
      '
      'CashReceiptBank_Command
      '
      Me.CashReceiptBank_Command.ImageIndex = 11
      Me.CashReceiptBank_Command.Name = "CashReceiptBank_Command"
      Me.CashReceiptBank_Command.Text = "Banki bizonylatok"
      Me.CashReceiptBank_Command.UserData = ""
      '
      'GenerateInvoice_MenuItem
      '
      Me.GenerateInvoice_MenuItem.Command = Me.GenerateInvoice_Command
      Me.GenerateInvoice_MenuItem.Delimiter = True
      Me.GenerateInvoice_MenuItem.Text = "Automatikus számlagenerálás"
      '
      'GenerateInvoice_Command
      '
      Me.GenerateInvoice_Command.ImageIndex = 11
      Me.GenerateInvoice_Command.Name = "GenerateInvoice_Command"
      Me.GenerateInvoice_Command.Text = "Automatikus számlagenerálás"
      Me.GenerateInvoice_Command.UserData = "68"
      '
      'GenerateAdvanceInvoice_MenuItem
      '
      Me.GenerateAdvanceInvoice_MenuItem.Command = Me.GenerateAdvanceInvoice_Command
      Me.GenerateAdvanceInvoice_MenuItem.Delimiter = True
      Me.GenerateAdvanceInvoice_MenuItem.Text = "Automatikus előlegszámla generálás"
      '
      'GenerateAdvanceInvoice_Command
      '
      Me.GenerateAdvanceInvoice_Command.ImageIndex = 11
      Me.GenerateAdvanceInvoice_Command.Name = "GenerateAdvanceInvoice_Command"
      Me.GenerateAdvanceInvoice_Command.Text = "Automatikus előlegszámla generálás"
      Me.GenerateAdvanceInvoice_Command.UserData = "109"
      '
      'PayPrompt_MenuItem
      '
      Me.PayPrompt_MenuItem.Command = Me.C1CommandMenu4
      Me.PayPrompt_MenuItem.Delimiter = True
      Me.PayPrompt_MenuItem.Text = "Fizetési felszólítás"
      '
      'C1CommandMenu4
      '
      Me.C1CommandMenu4.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.C1CommandLink8, Me.C1CommandLink10, Me.C1CommandLink9})
      Me.C1CommandMenu4.ImageIndex = 11
      Me.C1CommandMenu4.Name = "C1CommandMenu4"
      Me.C1CommandMenu4.Text = "Fizetési felszólítás"
      '
      'C1CommandLink8
      '
      Me.C1CommandLink8.Command = Me.PayPromptCustomerInvoice_Command
      Me.C1CommandLink8.Text = "Vevői számlák"
      '
      'PayPromptCustomerInvoice_Command
      '
      Me.PayPromptCustomerInvoice_Command.Name = "PayPromptCustomerInvoice_Command"
      Me.PayPromptCustomerInvoice_Command.Text = "Vevői számlák"
      '
      'C1CommandLink10
      '
      Me.C1CommandLink10.Command = Me.PayPromptAdvanceInvoice_Command
      Me.C1CommandLink10.Text = "Előlegszámlák"
      '
      'PayPromptAdvanceInvoice_Command
      '
      Me.PayPromptAdvanceInvoice_Command.Name = "PayPromptAdvanceInvoice_Command"
      Me.PayPromptAdvanceInvoice_Command.Text = "Előlegszámlák"
      '
      'C1CommandLink9
      '
      Me.C1CommandLink9.Command = Me.PayPromptPaymentrequestInvoice_Command
      Me.C1CommandLink9.Text = "Fizetésbekérők"
      '
      'PayPromptPaymentrequestInvoice_Command
      '
      Me.PayPromptPaymentrequestInvoice_Command.Name = "PayPromptPaymentrequestInvoice_Command"
      Me.PayPromptPaymentrequestInvoice_Command.Text = "Fizetésbekérők"
      '
      'C1CommandLink17
      '
      Me.C1CommandLink17.Command = Me.BookkeepingSending_Command
      Me.C1CommandLink17.Text = "Könyvelés feladás előkészítése"
      '
      'BookkeepingSending_Command
      '
      Me.BookkeepingSending_Command.Name = "BookkeepingSending_Command"
      Me.BookkeepingSending_Command.Text = "Könyvelés feladás"
      '
      'C1CommandLink19
      '
      Me.C1CommandLink19.Command = Me.BSPGenerate
      Me.C1CommandLink19.Text = "BSP-ből szállítói számla generálás"
      '
      'BSPGenerate
      '
      Me.BSPGenerate.Name = "BSPGenerate"
      Me.BSPGenerate.Text = "BSP feldolgozás"
      Me.BSPGenerate.UserData = "115"
      '
      'InvoiceListForm_Command
      '
      Me.InvoiceListForm_Command.ImageIndex = 11
      Me.InvoiceListForm_Command.Name = "InvoiceListForm_Command"
      Me.InvoiceListForm_Command.Text = "New Command"
      '
      'SupplierListForm_Command
      '
      Me.SupplierListForm_Command.ImageIndex = 11
      Me.SupplierListForm_Command.Name = "SupplierListForm_Command"
      Me.SupplierListForm_Command.Text = "Szállítók lista"
      '
      'InvoiceCustomer_Command
      '
      Me.InvoiceCustomer_Command.ImageIndex = 11
      Me.InvoiceCustomer_Command.Name = "InvoiceCustomer_Command"
      Me.InvoiceCustomer_Command.Text = "Vevői számlák"
      Me.InvoiceCustomer_Command.UserData = "5"
      '
      'InvoiceAdvance_Command
      '
      Me.InvoiceAdvance_Command.ImageIndex = 11
      Me.InvoiceAdvance_Command.Name = "InvoiceAdvance_Command"
      Me.InvoiceAdvance_Command.Text = "Előlegszámlák"
      '
      'InvoicePaymentrequest_Command
      '
      Me.InvoicePaymentrequest_Command.ImageIndex = 11
      Me.InvoicePaymentrequest_Command.Name = "InvoicePaymentrequest_Command"
      Me.InvoicePaymentrequest_Command.Text = "Fizetésbekérők"
      '
      'InvoiceSettlement_Command
      '
      Me.InvoiceSettlement_Command.ImageIndex = 11
      Me.InvoiceSettlement_Command.Name = "InvoiceSettlement_Command"
      Me.InvoiceSettlement_Command.Text = "Pénzügyi elszámolás"
      '
      'InvoiceSupplier_Command
      '
      Me.InvoiceSupplier_Command.ImageIndex = 11
      Me.InvoiceSupplier_Command.Name = "InvoiceSupplier_Command"
      Me.InvoiceSupplier_Command.Text = "Szállítói számlák"
      Me.InvoiceSupplier_Command.UserData = "6"
      '
      'PayPrompt_Command
      '
      Me.PayPrompt_Command.ImageIndex = 11
      Me.PayPrompt_Command.Name = "PayPrompt_Command"
      Me.PayPrompt_Command.Text = "Fizetési felszólítás"
      '
      'C1Command2
      '
      Me.C1Command2.Name = "C1Command2"
      Me.C1Command2.Text = "Utalványos bizonylatok"
      '
      'C1CommandMenu2
      '
      Me.C1CommandMenu2.Name = "C1CommandMenu2"
      Me.C1CommandMenu2.Text = "Utalványos bizonylatok"
      '
      'C1Command1
      '
      Me.C1Command1.Name = "C1Command1"
      '
      'Insurance_Menu
      '
      Me.Insurance_Menu.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.InsurancePolicy_MenuItem, Me.InsurancePolicyManual_MenuItem, Me.C1CommandLink14})
      Me.Insurance_Menu.Name = "Insurance_Menu"
      Me.Insurance_Menu.Text = "Biztosítás"
      Me.Insurance_Menu.UserData = "21"
      '
      'InsurancePolicy_MenuItem
      '
      Me.InsurancePolicy_MenuItem.Command = Me.InsurancePolicy_Menu
      Me.InsurancePolicy_MenuItem.Text = "Gépi kötvények"
      '
      'InsurancePolicy_Menu
      '
      Me.InsurancePolicy_Menu.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.C1CommandLink1})
      Me.InsurancePolicy_Menu.Name = "InsurancePolicy_Menu"
      Me.InsurancePolicy_Menu.Text = "Gépi kötvények"
      '
      'C1CommandLink1
      '
      Me.C1CommandLink1.Text = "New Command"
      '
      'InsurancePolicyManual_MenuItem
      '
      Me.InsurancePolicyManual_MenuItem.Command = Me.InsurancePolicyManual_Menu
      Me.InsurancePolicyManual_MenuItem.Text = "Kézi kötvények"
      '
      'InsurancePolicyManual_Menu
      '
      Me.InsurancePolicyManual_Menu.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.C1CommandLink2})
      Me.InsurancePolicyManual_Menu.Name = "InsurancePolicyManual_Menu"
      Me.InsurancePolicyManual_Menu.Text = "Kézi kötvények"
      '
      'C1CommandLink2
      '
      Me.C1CommandLink2.Text = "New Command"
      '
      'C1CommandLink14
      '
      Me.C1CommandLink14.Command = Me.InsuranceInvoice_Menu
      '
      'InsuranceInvoice_Menu
      '
      Me.InsuranceInvoice_Menu.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.C1CommandLink16})
      Me.InsuranceInvoice_Menu.Name = "InsuranceInvoice_Menu"
      Me.InsuranceInvoice_Menu.Text = "Számlák"
      '
      'C1CommandLink16
      '
      Me.C1CommandLink16.Text = "New Command"
      '
      'InsuranceInvoiceMenu
      '
      Me.InsuranceInvoiceMenu.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.C1CommandLink15})
      Me.InsuranceInvoiceMenu.Name = "InsuranceInvoiceMenu"
      Me.InsuranceInvoiceMenu.Text = "Számlák"
      '
      'C1CommandLink15
      '
      Me.C1CommandLink15.Text = "New Command"
      '
      'Tool_Menu
      '
      Me.Tool_Menu.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.SystemData_MenuItem, Me.BaseData_MenuItem, Me.Tool_Finance_MenuItem, Me.Tool_Organization_MenuItem, Me.Other_MenuItem})
      Me.Tool_Menu.Name = "Tool_Menu"
      Me.Tool_Menu.Text = "Eszköz"
      '
      'SystemData_MenuItem
      '
      Me.SystemData_MenuItem.Command = Me.SystemData_Menu
      Me.SystemData_MenuItem.Text = "Rendszeradatok"
      '
      'SystemData_Menu
      '
      Me.SystemData_Menu.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.Center_MenuItem, Me.Office_MenuItem, Me.User_MenuItem, Me.Permission_MenuItem, Me.C1CommandLink18, Me.C1CommandLink24})
      Me.SystemData_Menu.Name = "SystemData_Menu"
      Me.SystemData_Menu.Text = "Rendszeradatok"
      '
      'Center_MenuItem
      '
      Me.Center_MenuItem.Command = Me.Center_Command
      Me.Center_MenuItem.Text = "Központ"
      '
      'Center_Command
      '
      Me.Center_Command.ImageIndex = 4
      Me.Center_Command.Name = "Center_Command"
      Me.Center_Command.Text = "Központok"
      Me.Center_Command.UserData = "37"
      '
      'Office_MenuItem
      '
      Me.Office_MenuItem.Command = Me.Office_Command
      Me.Office_MenuItem.Text = "Irodák"
      '
      'Office_Command
      '
      Me.Office_Command.ImageIndex = 7
      Me.Office_Command.Name = "Office_Command"
      Me.Office_Command.Text = "Irodák"
      Me.Office_Command.UserData = "38"
      '
      'User_MenuItem
      '
      Me.User_MenuItem.Command = Me.User_Command
      Me.User_MenuItem.Text = "Felhasználók"
      '
      'User_Command
      '
      Me.User_Command.ImageIndex = 9
      Me.User_Command.Name = "User_Command"
      Me.User_Command.Text = "Felhasználók"
      Me.User_Command.UserData = "39"
      '
      'Permission_MenuItem
      '
      Me.Permission_MenuItem.Command = Me.Permission_Command
      Me.Permission_MenuItem.Text = "Jogosultság csoportok"
      '
      'Permission_Command
      '
      Me.Permission_Command.ImageIndex = 12
      Me.Permission_Command.Name = "Permission_Command"
      Me.Permission_Command.Text = "Jogosultság csoportok"
      Me.Permission_Command.UserData = "40"
      '
      'C1CommandLink18
      '
      Me.C1CommandLink18.Command = Me.SetFinance_MenuItem
      '
      'SetFinance_MenuItem
      '
      Me.SetFinance_MenuItem.Image = CType(resources.GetObject("SetFinance_MenuItem.Image"), System.Drawing.Image)
      Me.SetFinance_MenuItem.Name = "SetFinance_MenuItem"
      Me.SetFinance_MenuItem.Text = "Beállítások"
      '
      'C1CommandLink24
      '
      Me.C1CommandLink24.Command = Me.TemplateText_MenuItem
      '
      'TemplateText_MenuItem
      '
      Me.TemplateText_MenuItem.Name = "TemplateText_MenuItem"
      Me.TemplateText_MenuItem.Text = "Sablonszövegek"
      '
      'BaseData_MenuItem
      '
      Me.BaseData_MenuItem.Command = Me.BaseData_Menu
      Me.BaseData_MenuItem.Delimiter = True
      Me.BaseData_MenuItem.Text = "Alapadatok"
      '
      'BaseData_Menu
      '
      Me.BaseData_Menu.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.TravelAgency_MenuItem, Me.Airline_CommandLink, Me.Country_CommandLink, Me.Region_CommandLink, Me.C1CommandLink11, Me.City_CommandLink})
      Me.BaseData_Menu.Name = "BaseData_Menu"
      Me.BaseData_Menu.Text = "Alapadatok"
      '
      'TravelAgency_MenuItem
      '
      Me.TravelAgency_MenuItem.Command = Me.TravelAgency_Command
      Me.TravelAgency_MenuItem.Text = "Utazási irodák"
      '
      'TravelAgency_Command
      '
      Me.TravelAgency_Command.ImageIndex = 11
      Me.TravelAgency_Command.Name = "TravelAgency_Command"
      Me.TravelAgency_Command.Text = "Utazási irodák"
      '
      'Airline_CommandLink
      '
      Me.Airline_CommandLink.Command = Me.Airline_MenuItem
      '
      'Airline_MenuItem
      '
      Me.Airline_MenuItem.ImageIndex = 11
      Me.Airline_MenuItem.Name = "Airline_MenuItem"
      Me.Airline_MenuItem.Text = "Légitársaságok"
      '
      'Country_CommandLink
      '
      Me.Country_CommandLink.Command = Me.Country_MenuItem
      '
      'Country_MenuItem
      '
      Me.Country_MenuItem.ImageIndex = 11
      Me.Country_MenuItem.Name = "Country_MenuItem"
      Me.Country_MenuItem.Text = "Országok"
      '
      'Region_CommandLink
      '
      Me.Region_CommandLink.Command = Me.Region_MenuItem
      '
      'Region_MenuItem
      '
      Me.Region_MenuItem.ImageIndex = 11
      Me.Region_MenuItem.Name = "Region_MenuItem"
      Me.Region_MenuItem.Text = "Régiók"
      '
      'C1CommandLink11
      '
      Me.C1CommandLink11.Command = Me.Airport_MenuItem
      '
      'Airport_MenuItem
      '
      Me.Airport_MenuItem.ImageIndex = 11
      Me.Airport_MenuItem.Name = "Airport_MenuItem"
      Me.Airport_MenuItem.Text = "Repterek"
      '
      'City_CommandLink
      '
      Me.City_CommandLink.Command = Me.City_MenuItem
      '
      'City_MenuItem
      '
      Me.City_MenuItem.ImageIndex = 11
      Me.City_MenuItem.Name = "City_MenuItem"
      Me.City_MenuItem.Text = "Települések"
      '
      'Tool_Finance_MenuItem
      '
      Me.Tool_Finance_MenuItem.Command = Me.Tool_Finance_Menu
      Me.Tool_Finance_MenuItem.Delimiter = True
      Me.Tool_Finance_MenuItem.Text = "Pénzügy"
      '
      'Tool_Finance_Menu
      '
      Me.Tool_Finance_Menu.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.RealizeService_MenuItem, Me.Pretence_MenuItem, Me.BookKeepingSetting_MenuItem, Me.C1CommandLink20, Me.CurrencyRate_MenuItem, Me.TokenType_MenuItem, Me.CashRegister_MenuItem, Me.ListFormSettings_MenuItem, Me.C1CommandLink21})
      Me.Tool_Finance_Menu.Name = "Tool_Finance_Menu"
      Me.Tool_Finance_Menu.Text = "Pénzügy"
      Me.Tool_Finance_Menu.UserData = "48"
      '
      'RealizeService_MenuItem
      '
      Me.RealizeService_MenuItem.Command = Me.RealizeService_Command
      Me.RealizeService_MenuItem.Text = "Számlaelemek"
      '
      'RealizeService_Command
      '
      Me.RealizeService_Command.ImageIndex = 11
      Me.RealizeService_Command.Name = "RealizeService_Command"
      Me.RealizeService_Command.Text = "Számlaelemek"
      Me.RealizeService_Command.UserData = "110"
      '
      'Pretence_MenuItem
      '
      Me.Pretence_MenuItem.Command = Me.Pretence_Command
      Me.Pretence_MenuItem.Text = "Jogcímek"
      '
      'Pretence_Command
      '
      Me.Pretence_Command.ImageIndex = 11
      Me.Pretence_Command.Name = "Pretence_Command"
      Me.Pretence_Command.Text = "Jogcímek"
      Me.Pretence_Command.UserData = "111"
      '
      'BookKeepingSetting_MenuItem
      '
      Me.BookKeepingSetting_MenuItem.Command = Me.BookKeepingSetting_Command
      Me.BookKeepingSetting_MenuItem.Delimiter = True
      Me.BookKeepingSetting_MenuItem.Text = "Könyvelési beállítások"
      '
      'BookKeepingSetting_Command
      '
      Me.BookKeepingSetting_Command.ImageIndex = 11
      Me.BookKeepingSetting_Command.Name = "BookKeepingSetting_Command"
      Me.BookKeepingSetting_Command.Text = "Könyvelési beállítások"
      Me.BookKeepingSetting_Command.UserData = "79"
      '
      'C1CommandLink20
      '
      Me.C1CommandLink20.Command = Me.SetBookkeepingInsurance
      '
      'SetBookkeepingInsurance
      '
      Me.SetBookkeepingInsurance.Name = "SetBookkeepingInsurance"
      Me.SetBookkeepingInsurance.Text = "Biztosítók könyvelési beállításai"
      '
      'CurrencyRate_MenuItem
      '
      Me.CurrencyRate_MenuItem.Command = Me.CurrencyRate_Command
      Me.CurrencyRate_MenuItem.Delimiter = True
      Me.CurrencyRate_MenuItem.Text = "Valutaárfolyamok"
      '
      'CurrencyRate_Command
      '
      Me.CurrencyRate_Command.ImageIndex = 11
      Me.CurrencyRate_Command.Name = "CurrencyRate_Command"
      Me.CurrencyRate_Command.Text = "Valutaárfolyamok"
      '
      'TokenType_MenuItem
      '
      Me.TokenType_MenuItem.Command = Me.TokenType_Command
      Me.TokenType_MenuItem.Delimiter = True
      Me.TokenType_MenuItem.Text = "Utalványtípusok"
      '
      'TokenType_Command
      '
      Me.TokenType_Command.ImageIndex = 11
      Me.TokenType_Command.Name = "TokenType_Command"
      Me.TokenType_Command.Text = "Utalványtípusok"
      '
      'CashRegister_MenuItem
      '
      Me.CashRegister_MenuItem.Command = Me.CashRegister_Command
      Me.CashRegister_MenuItem.Delimiter = True
      Me.CashRegister_MenuItem.Text = "Pénztárak"
      '
      'CashRegister_Command
      '
      Me.CashRegister_Command.ImageIndex = 11
      Me.CashRegister_Command.Name = "CashRegister_Command"
      Me.CashRegister_Command.Text = "Pénztárak"
      Me.CashRegister_Command.UserData = "78"
      '
      'ListFormSettings_MenuItem
      '
      Me.ListFormSettings_MenuItem.Command = Me.ListFormSettings_Command
      Me.ListFormSettings_MenuItem.Delimiter = True
      '
      'ListFormSettings_Command
      '
      Me.ListFormSettings_Command.ImageIndex = 11
      Me.ListFormSettings_Command.Name = "ListFormSettings_Command"
      Me.ListFormSettings_Command.Text = "Listaképernyők beállításai"
      Me.ListFormSettings_Command.UserData = "99"
      '
      'C1CommandLink21
      '
      Me.C1CommandLink21.Command = Me.UserReport_MenuItem
      '
      'UserReport_MenuItem
      '
      Me.UserReport_MenuItem.Name = "UserReport_MenuItem"
      Me.UserReport_MenuItem.Text = "Kedvenc kimutatások"
      '
      'Tool_Organization_MenuItem
      '
      Me.Tool_Organization_MenuItem.Command = Me.Tool_Organization_Menu
      Me.Tool_Organization_MenuItem.Delimiter = True
      Me.Tool_Organization_MenuItem.Text = "Szervezés"
      '
      'Tool_Organization_Menu
      '
      Me.Tool_Organization_Menu.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.Catalog_MenuItem, Me.BusSeatPolicy_MenuItem, Me.BusSeatPolicyType_MenuItem, Me.BrokerageZoneName_MenuItem, Me.DiscountType_MenuItem, Me.PositionNumberOption_MenuItem, Me.ClientRequiredField_MenuItem, Me.PassengerRequiredField_MenuItem, Me.ReservationStornoOption_MenuItem, Me.TripCancelationCondition_MenuItem})
      Me.Tool_Organization_Menu.Name = "Tool_Organization_Menu"
      Me.Tool_Organization_Menu.Text = "Szervezés"
      '
      'Catalog_MenuItem
      '
      Me.Catalog_MenuItem.Command = Me.Catalog_Command
      Me.Catalog_MenuItem.Text = "Katalógusok"
      '
      'Catalog_Command
      '
      Me.Catalog_Command.ImageIndex = 11
      Me.Catalog_Command.Name = "Catalog_Command"
      Me.Catalog_Command.Text = "Katalógusok"
      Me.Catalog_Command.UserData = "49"
      '
      'BusSeatPolicy_MenuItem
      '
      Me.BusSeatPolicy_MenuItem.Command = Me.BusSeatPolicy_Command
      Me.BusSeatPolicy_MenuItem.Text = "Buszülésrendek"
      '
      'BusSeatPolicy_Command
      '
      Me.BusSeatPolicy_Command.Name = "BusSeatPolicy_Command"
      Me.BusSeatPolicy_Command.Text = "Buszülésrendek"
      Me.BusSeatPolicy_Command.Visible = False
      '
      'BusSeatPolicyType_MenuItem
      '
      Me.BusSeatPolicyType_MenuItem.Command = Me.BusSeatPolicyType_Command
      Me.BusSeatPolicyType_MenuItem.Text = "Buszülésrend típusok"
      '
      'BusSeatPolicyType_Command
      '
      Me.BusSeatPolicyType_Command.Name = "BusSeatPolicyType_Command"
      Me.BusSeatPolicyType_Command.Text = "Buszülésrend típusok"
      Me.BusSeatPolicyType_Command.Visible = False
      '
      'BrokerageZoneName_MenuItem
      '
      Me.BrokerageZoneName_MenuItem.Command = Me.BrokerageZoneName_Command
      Me.BrokerageZoneName_MenuItem.Delimiter = True
      Me.BrokerageZoneName_MenuItem.Text = "Jutaléksáv-megnevezések"
      '
      'BrokerageZoneName_Command
      '
      Me.BrokerageZoneName_Command.ImageIndex = 11
      Me.BrokerageZoneName_Command.Name = "BrokerageZoneName_Command"
      Me.BrokerageZoneName_Command.Text = "Jutaléksáv-megnevezések"
      Me.BrokerageZoneName_Command.UserData = "50"
      '
      'DiscountType_MenuItem
      '
      Me.DiscountType_MenuItem.Command = Me.DiscountType_Command
      Me.DiscountType_MenuItem.Delimiter = True
      Me.DiscountType_MenuItem.Text = "Kedvezménytípusok"
      '
      'DiscountType_Command
      '
      Me.DiscountType_Command.ImageIndex = 11
      Me.DiscountType_Command.Name = "DiscountType_Command"
      Me.DiscountType_Command.Text = "Kedvezménytípusok"
      Me.DiscountType_Command.UserData = "51"
      '
      'PositionNumberOption_MenuItem
      '
      Me.PositionNumberOption_MenuItem.Command = Me.PositionNumberOption_Command
      Me.PositionNumberOption_MenuItem.Delimiter = True
      Me.PositionNumberOption_MenuItem.Text = "Pozíciószám beállítás"
      '
      'PositionNumberOption_Command
      '
      Me.PositionNumberOption_Command.ImageIndex = 11
      Me.PositionNumberOption_Command.Name = "PositionNumberOption_Command"
      Me.PositionNumberOption_Command.Text = "Pozíciószám beállítás"
      Me.PositionNumberOption_Command.UserData = "47"
      '
      'ClientRequiredField_MenuItem
      '
      Me.ClientRequiredField_MenuItem.Command = Me.ClientRequiredField_Command
      '
      'ClientRequiredField_Command
      '
      Me.ClientRequiredField_Command.ImageIndex = 11
      Me.ClientRequiredField_Command.Name = "ClientRequiredField_Command"
      Me.ClientRequiredField_Command.Text = "Partnertörzsben kötelező mezők"
      '
      'PassengerRequiredField_MenuItem
      '
      Me.PassengerRequiredField_MenuItem.Command = Me.PassengerRequiredField_Command
      '
      'PassengerRequiredField_Command
      '
      Me.PassengerRequiredField_Command.ImageIndex = 11
      Me.PassengerRequiredField_Command.Name = "PassengerRequiredField_Command"
      Me.PassengerRequiredField_Command.Text = "Utastörzsben kötelező mezők"
      Me.PassengerRequiredField_Command.UserData = "43"
      '
      'ReservationStornoOption_MenuItem
      '
      Me.ReservationStornoOption_MenuItem.Command = Me.ReservationStornoOption_Command
      Me.ReservationStornoOption_MenuItem.Delimiter = True
      Me.ReservationStornoOption_MenuItem.Text = "Foglaláslemondási feltételek"
      '
      'ReservationStornoOption_Command
      '
      Me.ReservationStornoOption_Command.ImageIndex = 11
      Me.ReservationStornoOption_Command.Name = "ReservationStornoOption_Command"
      Me.ReservationStornoOption_Command.Text = "Foglaláslemondási feltételek"
      Me.ReservationStornoOption_Command.UserData = "46"
      '
      'TripCancelationCondition_MenuItem
      '
      Me.TripCancelationCondition_MenuItem.Command = Me.TripCancelationCondition_Command
      '
      'TripCancelationCondition_Command
      '
      Me.TripCancelationCondition_Command.ImageIndex = 11
      Me.TripCancelationCondition_Command.Name = "TripCancelationCondition_Command"
      Me.TripCancelationCondition_Command.Text = "Utazási, útlemondási feltételek"
      Me.TripCancelationCondition_Command.UserData = "45"
      '
      'Other_MenuItem
      '
      Me.Other_MenuItem.Command = Me.Other_Menu
      Me.Other_MenuItem.Delimiter = True
      Me.Other_MenuItem.Text = "Egyéb"
      '
      'Other_Menu
      '
      Me.Other_Menu.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.Media_MenuItem, Me.PartnerType_MenuItem, Me.PassengerProfile_MenuItem, Me.StockItem_MenuItem, Me.EventLog_MenuItem})
      Me.Other_Menu.Name = "Other_Menu"
      Me.Other_Menu.Text = "Egyéb"
      '
      'Media_MenuItem
      '
      Me.Media_MenuItem.Command = Me.Media_Command
      Me.Media_MenuItem.Text = "Média"
      '
      'Media_Command
      '
      Me.Media_Command.ImageIndex = 11
      Me.Media_Command.Name = "Media_Command"
      Me.Media_Command.Text = "Média"
      Me.Media_Command.UserData = "56"
      '
      'PartnerType_MenuItem
      '
      Me.PartnerType_MenuItem.Command = Me.PartnerType_Command
      Me.PartnerType_MenuItem.Text = "Partnertípusok"
      '
      'PartnerType_Command
      '
      Me.PartnerType_Command.ImageIndex = 11
      Me.PartnerType_Command.Name = "PartnerType_Command"
      Me.PartnerType_Command.Text = "Partnertípusok"
      Me.PartnerType_Command.UserData = "57"
      '
      'PassengerProfile_MenuItem
      '
      Me.PassengerProfile_MenuItem.Command = Me.PassengerProfile_Command
      Me.PassengerProfile_MenuItem.Text = "Utasprofilok"
      '
      'PassengerProfile_Command
      '
      Me.PassengerProfile_Command.ImageIndex = 11
      Me.PassengerProfile_Command.Name = "PassengerProfile_Command"
      Me.PassengerProfile_Command.Text = "Utasprofilok"
      Me.PassengerProfile_Command.UserData = "58"
      '
      'StockItem_MenuItem
      '
      Me.StockItem_MenuItem.Command = Me.StockItem_Command
      Me.StockItem_MenuItem.Text = "Készletelemek"
      '
      'StockItem_Command
      '
      Me.StockItem_Command.ImageIndex = 11
      Me.StockItem_Command.Name = "StockItem_Command"
      Me.StockItem_Command.Text = "Készletelemek"
      Me.StockItem_Command.UserData = "53"
      '
      'EventLog_MenuItem
      '
      Me.EventLog_MenuItem.Command = Me.EventLog_Command
      Me.EventLog_MenuItem.Delimiter = True
      Me.EventLog_MenuItem.Text = "Eseménynapló"
      '
      'EventLog_Command
      '
      Me.EventLog_Command.ImageIndex = 11
      Me.EventLog_Command.Name = "EventLog_Command"
      Me.EventLog_Command.Text = "Eseménynapló"
      '
      'Tool_Insurance_Menu
      '
      Me.Tool_Insurance_Menu.Name = "Tool_Insurance_Menu"
      Me.Tool_Insurance_Menu.Text = "Biztosítás"
      Me.Tool_Insurance_Menu.UserData = "52"
      '
      'InsuranceCardRange_Command
      '
      Me.InsuranceCardRange_Command.Name = "InsuranceCardRange_Command"
      Me.InsuranceCardRange_Command.Text = "Kötvényszámtartományok"
      '
      'InsuranceCompany_Command
      '
      Me.InsuranceCompany_Command.Name = "InsuranceCompany_Command"
      Me.InsuranceCompany_Command.Text = "Biztosítók"
      '
      'WorkFlow_Command
      '
      Me.WorkFlow_Command.ImageIndex = 11
      Me.WorkFlow_Command.Name = "WorkFlow_Command"
      Me.WorkFlow_Command.Text = "Pénzügyi beállítások"
      Me.WorkFlow_Command.UserData = "42"
      '
      'WhishList_Command
      '
      Me.WhishList_Command.Name = "WhishList_Command"
      Me.WhishList_Command.Text = "Kívánságok"
      '
      'InsuranceProduct_Command
      '
      Me.InsuranceProduct_Command.Name = "InsuranceProduct_Command"
      Me.InsuranceProduct_Command.Text = "Módozatok"
      '
      'InsurancePrice_Command
      '
      Me.InsurancePrice_Command.Name = "InsurancePrice_Command"
      Me.InsurancePrice_Command.Text = "Térítési díjak"
      '
      'InsuranceAddition_Command
      '
      Me.InsuranceAddition_Command.Name = "InsuranceAddition_Command"
      Me.InsuranceAddition_Command.Text = "Kedvezmények, pótdíjak"
      '
      'InsuranceGeo_Command
      '
      Me.InsuranceGeo_Command.Name = "InsuranceGeo_Command"
      Me.InsuranceGeo_Command.Text = "Biztosítási körzetek"
      '
      'Tool_Stock_Menu
      '
      Me.Tool_Stock_Menu.Name = "Tool_Stock_Menu"
      Me.Tool_Stock_Menu.Text = "Készlet"
      Me.Tool_Stock_Menu.UserData = "53"
      '
      'WorkStatus_Command
      '
      Me.WorkStatus_Command.Name = "WorkStatus_Command"
      Me.WorkStatus_Command.Text = "Státuszok"
      '
      'PaidHoliday_Command
      '
      Me.PaidHoliday_Command.Name = "PaidHoliday_Command"
      Me.PaidHoliday_Command.Text = "Fizetett ünnepnapok"
      '
      'TriubleType_Command
      '
      Me.TriubleType_Command.Name = "TriubleType_Command"
      Me.TriubleType_Command.Text = "Panasztípusok"
      '
      'Faulty_Command
      '
      Me.Faulty_Command.Name = "Faulty_Command"
      Me.Faulty_Command.Text = "Hibás fél"
      '
      'ComplaintStatus_Command
      '
      Me.ComplaintStatus_Command.Name = "ComplaintStatus_Command"
      Me.ComplaintStatus_Command.Text = "Státusz"
      '
      'PaymentGroup_Command
      '
      Me.PaymentGroup_Command.Name = "PaymentGroup_Command"
      Me.PaymentGroup_Command.Text = "Fizetésmód csoportok"
      '
      'BookKeepingSettingType_Command
      '
      Me.BookKeepingSettingType_Command.Name = "BookKeepingSettingType_Command"
      Me.BookKeepingSettingType_Command.Text = "Könyvelési beállítástípusok"
      '
      'SetBookKeeper_Command
      '
      Me.SetBookKeeper_Command.Name = "SetBookKeeper_Command"
      Me.SetBookKeeper_Command.Text = "Könyvelés beállítás"
      '
      'CancelationCondition_Command
      '
      Me.CancelationCondition_Command.Name = "CancelationCondition_Command"
      Me.CancelationCondition_Command.Text = "Lemondási feltételek"
      '
      'PositionNumberSetting_Command
      '
      Me.PositionNumberSetting_Command.Name = "PositionNumberSetting_Command"
      Me.PositionNumberSetting_Command.Text = "Pozíciószám formátum"
      '
      'BrokerageZone_Command
      '
      Me.BrokerageZone_Command.ImageIndex = 11
      Me.BrokerageZone_Command.Name = "BrokerageZone_Command"
      Me.BrokerageZone_Command.Text = "Jutaléksávok"
      '
      'StockMoveType_Command
      '
      Me.StockMoveType_Command.Name = "StockMoveType_Command"
      Me.StockMoveType_Command.Text = "Mozgástípusok"
      '
      'SetReport_Menu
      '
      Me.SetReport_Menu.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.Report_MenuItem})
      Me.SetReport_Menu.Name = "SetReport_Menu"
      Me.SetReport_Menu.Text = "Kimutatások"
      '
      'Report_MenuItem
      '
      Me.Report_MenuItem.Command = Me.Report_Command
      Me.Report_MenuItem.Text = "Beállítás"
      '
      'Report_Command
      '
      Me.Report_Command.Name = "Report_Command"
      Me.Report_Command.Text = "Beállítások"
      '
      'ServiceName_Command
      '
      Me.ServiceName_Command.Name = "ServiceName_Command"
      Me.ServiceName_Command.Text = "Szolgáltatások megnevezései"
      '
      'ServiceType_Command
      '
      Me.ServiceType_Command.Name = "ServiceType_Command"
      Me.ServiceType_Command.Text = "Szolgáltatástípusok"
      '
      'Region_Command
      '
      Me.Region_Command.Name = "Region_Command"
      Me.Region_Command.Text = "Régiók"
      '
      'Country_Command
      '
      Me.Country_Command.Name = "Country_Command"
      Me.Country_Command.Text = "Országok"
      '
      'County_Command
      '
      Me.County_Command.Name = "County_Command"
      Me.County_Command.Text = "Megyék"
      '
      'City_Command
      '
      Me.City_Command.Name = "City_Command"
      Me.City_Command.Text = "Települések"
      '
      'TransportType_Command
      '
      Me.TransportType_Command.Name = "TransportType_Command"
      Me.TransportType_Command.Text = "Közlekedéstípusok"
      '
      'ProgramType_Command
      '
      Me.ProgramType_Command.Name = "ProgramType_Command"
      Me.ProgramType_Command.Text = "Programtípusok"
      '
      'AccommodationCategory_Command
      '
      Me.AccommodationCategory_Command.Name = "AccommodationCategory_Command"
      Me.AccommodationCategory_Command.Text = "Szálláskategóriák"
      '
      'AccommodationType_Command
      '
      Me.AccommodationType_Command.Name = "AccommodationType_Command"
      Me.AccommodationType_Command.Text = "Szállástípusok"
      '
      'ResortCharacteristic_Command
      '
      Me.ResortCharacteristic_Command.Name = "ResortCharacteristic_Command"
      Me.ResortCharacteristic_Command.Text = "Szálláshely jellemzők"
      '
      'Supply_Command
      '
      Me.Supply_Command.Name = "Supply_Command"
      Me.Supply_Command.Text = "Ellátások"
      '
      'RoomType_Command
      '
      Me.RoomType_Command.Name = "RoomType_Command"
      Me.RoomType_Command.Text = "Szobatípusok"
      '
      'UnitType_Command
      '
      Me.UnitType_Command.Name = "UnitType_Command"
      Me.UnitType_Command.Text = "Egység típusok"
      '
      'AirLine_Command
      '
      Me.AirLine_Command.Name = "AirLine_Command"
      Me.AirLine_Command.Text = "Légitársaságok"
      '
      'Language_Command
      '
      Me.Language_Command.Name = "Language_Command"
      Me.Language_Command.Text = "Nyelvek"
      '
      'NamePrefix_Command
      '
      Me.NamePrefix_Command.Name = "NamePrefix_Command"
      Me.NamePrefix_Command.Text = "Név-előtagok"
      '
      'VAT_Command
      '
      Me.VAT_Command.Name = "VAT_Command"
      Me.VAT_Command.Text = "Áfa kulcsok"
      '
      'Payment_Command
      '
      Me.Payment_Command.Name = "Payment_Command"
      Me.Payment_Command.Text = "Fizetésmódok"
      '
      'Currency_Command
      '
      Me.Currency_Command.Name = "Currency_Command"
      Me.Currency_Command.Text = "Valuták"
      '
      'ClosingFinanceYear_Command
      '
      Me.ClosingFinanceYear_Command.Name = "ClosingFinanceYear_Command"
      Me.ClosingFinanceYear_Command.Text = "Pénzügyi év lezárása"
      '
      'BankAccountNumber_Command
      '
      Me.BankAccountNumber_Command.Name = "BankAccountNumber_Command"
      Me.BankAccountNumber_Command.Text = "Bankszámlaszámok"
      '
      'Info_Command
      '
      Me.Info_Command.Name = "Info_Command"
      Me.Info_Command.Text = "Súgó"
      '
      'Statement_Command
      '
      Me.Statement_Command.Name = "Statement_Command"
      Me.Statement_Command.Text = "Kimutatás"
      '
      'System_MenuItem
      '
      Me.System_MenuItem.Command = Me.System_Menu
      Me.System_MenuItem.Text = "&Rendszer"
      '
      'Reservation_MenuItem
      '
      Me.Reservation_MenuItem.Command = Me.Reservation_Menu
      Me.Reservation_MenuItem.Text = "Foglalás"
      '
      'Register_MenuItem
      '
      Me.Register_MenuItem.Command = Me.Register_Menu
      Me.Register_MenuItem.Text = "Nyilvántartás"
      '
      'Organization_MenuItem
      '
      Me.Organization_MenuItem.Command = Me.Organization_Menu
      Me.Organization_MenuItem.Text = "Szervezés"
      '
      'Finance_MenuItem
      '
      Me.Finance_MenuItem.Command = Me.Finance_Menu
      Me.Finance_MenuItem.Text = "Pénzügy"
      '
      'Insurance_MenuItem
      '
      Me.Insurance_MenuItem.Command = Me.Insurance_Menu
      Me.Insurance_MenuItem.Text = "Biztosítás"
      '
      'Statement_MenuItem
      '
      Me.Statement_MenuItem.Command = Me.C1CommandMenu1
      Me.Statement_MenuItem.Text = "Kimutatás"
      '
      'C1CommandMenu1
      '
      Me.C1CommandMenu1.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.MakeReport_MenuItem, Me.ResultStatement_MenuItem, Me.PostCosting_MenuItem, Me.CashFlow_MenuItem})
      Me.C1CommandMenu1.Name = "C1CommandMenu1"
      Me.C1CommandMenu1.Text = "Kimutatás"
      Me.C1CommandMenu1.UserData = "30"
      '
      'MakeReport_MenuItem
      '
      Me.MakeReport_MenuItem.Command = Me.MakeReport_Command
      Me.MakeReport_MenuItem.Text = "Kimutatás tündér"
      '
      'MakeReport_Command
      '
      Me.MakeReport_Command.ImageIndex = 11
      Me.MakeReport_Command.Name = "MakeReport_Command"
      Me.MakeReport_Command.Text = "Kimutatás tündér"
      Me.MakeReport_Command.UserData = ""
      '
      'ResultStatement_MenuItem
      '
      Me.ResultStatement_MenuItem.Command = Me.ResultStatement_Command
      Me.ResultStatement_MenuItem.Text = "Eredmény kimutatás"
      '
      'ResultStatement_Command
      '
      Me.ResultStatement_Command.ImageIndex = 11
      Me.ResultStatement_Command.Name = "ResultStatement_Command"
      Me.ResultStatement_Command.Text = "Eredmény kimutatás"
      '
      'PostCosting_MenuItem
      '
      Me.PostCosting_MenuItem.Command = Me.PostCosting_Command
      Me.PostCosting_MenuItem.Text = "Utókalkuláció"
      '
      'PostCosting_Command
      '
      Me.PostCosting_Command.ImageIndex = 11
      Me.PostCosting_Command.Name = "PostCosting_Command"
      Me.PostCosting_Command.Text = "Utókalkuláció"
      '
      'CashFlow_MenuItem
      '
      Me.CashFlow_MenuItem.Command = Me.CashFlow_Command
      '
      'CashFlow_Command
      '
      Me.CashFlow_Command.Name = "CashFlow_Command"
      Me.CashFlow_Command.Text = "CashFlow kimutatás"
      '
      'Tool_MenuItem
      '
      Me.Tool_MenuItem.Command = Me.Tool_Menu
      Me.Tool_MenuItem.Text = "Eszköz"
      '
      'Info_MenuItem
      '
      Me.Info_MenuItem.Command = Me.C1CommandMenu12
      Me.Info_MenuItem.Text = "Súgó"
      '
      'C1CommandMenu12
      '
      Me.C1CommandMenu12.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.Help_MenuItem, Me.ReleaseNotes_MenuItem, Me.About_MenuItem})
      Me.C1CommandMenu12.Name = "C1CommandMenu12"
      Me.C1CommandMenu12.Text = "Súgó"
      '
      'Help_MenuItem
      '
      Me.Help_MenuItem.Command = Me.Help_Command
      '
      'Help_Command
      '
      Me.Help_Command.Enabled = False
      Me.Help_Command.Name = "Help_Command"
      Me.Help_Command.Shortcut = System.Windows.Forms.Shortcut.F1
      Me.Help_Command.Text = "Tartalom"
      '
      'ReleaseNotes_MenuItem
      '
      Me.ReleaseNotes_MenuItem.Command = Me.RealaseNotes_Menu
      '
      'RealaseNotes_Menu
      '
      Me.RealaseNotes_Menu.Name = "RealaseNotes_Menu"
      Me.RealaseNotes_Menu.Text = "Verzió feljegyzések"
      '
      'About_MenuItem
      '
      Me.About_MenuItem.Command = Me.About_Command
      Me.About_MenuItem.Delimiter = True
      Me.About_MenuItem.Text = "A Nagy Utazás 3 névjegye"
      '
      'About_Command
      '
      Me.About_Command.Name = "About_Command"
      Me.About_Command.Text = "Nagy Utazás 3 névjegye"
      '
      '_CommandHolder
      '
      Me._CommandHolder.Commands.AddRange(New C1.Win.C1Command.C1Command() {Me.System_Menu, Me.ChangeFinaceYear_Command, Me.ChangeOffice_Command, Me.ChangeUser_Command, Me.ChangePassword_Command, Me.Exit_Command, Me.Reservation_Menu, Me.TravelOut_Command, Me.TravelIn_Command, Me.Interior_Command, Me.BSP_Command, Me.Complaint_Command, Me.Register_Menu, Me.Passenger_Command, Me.Partner_Command, Me.Customer_Command, Me.Supplier_Command, Me.Guide_Command, Me.BusDriver_Command, Me.Stock_Command, Me.TimeTableBeosztas_Command, Me.CertificateRange_Command, Me.Organization_Menu, Me.Program_Command, Me.PostCosting_Menu, Me.PostCosting_TravelOut_Command, Me.PostCosting_TravelIn_Command, Me.PostCosting_Interior_Command, Me.TransportLine_Command, Me.HeadCont_Command, Me.AccomodationCont_Command, Me.TransportCont_Command, Me.Finance_Menu, Me.Insurance_Menu, Me.InsurancePolicy_Menu, Me.InsurancePolicyManual_Menu, Me.Tool_Menu, Me.SystemData_Menu, Me.Center_Command, Me.Office_Command, Me.User_Command, Me.Permission_Command, Me.WorkFlow_Command, Me.PassengerRequiredField_Command, Me.TripCancelationCondition_Command, Me.CancelationCondition_Command, Me.PositionNumberSetting_Command, Me.BaseData_Menu, Me.Language_Command, Me.ServiceName_Command, Me.ServiceType_Command, Me.NamePrefix_Command, Me.Tool_Finance_Menu, Me.VAT_Command, Me.Payment_Command, Me.PaymentGroup_Command, Me.BookKeepingSetting_Command, Me.BookKeepingSettingType_Command, Me.Pretence_Command, Me.Currency_Command, Me.CurrencyRate_Command, Me.RealizeService_Command, Me.TokenType_Command, Me.ClosingFinanceYear_Command, Me.BankAccountNumber_Command, Me.Tool_Organization_Menu, Me.Catalog_Command, Me.Region_Command, Me.Country_Command, Me.County_Command, Me.City_Command, Me.TransportType_Command, Me.BusSeatPolicy_Command, Me.BusSeatPolicyType_Command, Me.ProgramType_Command, Me.AccommodationCategory_Command, Me.AccommodationType_Command, Me.ResortCharacteristic_Command, Me.Supply_Command, Me.RoomType_Command, Me.UnitType_Command, Me.WhishList_Command, Me.BrokerageZone_Command, Me.DiscountType_Command, Me.Tool_Insurance_Menu, Me.InsuranceCardRange_Command, Me.InsuranceCompany_Command, Me.InsuranceProduct_Command, Me.InsurancePrice_Command, Me.InsuranceAddition_Command, Me.InsuranceGeo_Command, Me.AirLine_Command, Me.Tool_Stock_Menu, Me.StockMoveType_Command, Me.Other_Menu, Me.Media_Command, Me.PartnerType_Command, Me.PassengerProfile_Command, Me.WorkStatus_Command, Me.PaidHoliday_Command, Me.TriubleType_Command, Me.Faulty_Command, Me.ComplaintStatus_Command, Me.Info_Command, Me.Statement_Command, Me.C1ContextMenu1, Me.BrokerageZoneName_Command, Me.CashReceiptCashIn_Command, Me.CashReceiptCashOut_Command, Me.C1Command1, Me.CashStatement_Command, Me.InvoiceCustomer_Command, Me.Accomodation_Command, Me.InvoiceAdvance_Command, Me.InvoicePaymentrequest_Command, Me.SetReport_Menu, Me.Report_Command, Me.C1CommandMenu1, Me.MakeReport_Command, Me.InvoiceSupplier_Command, Me.InvoiceSettlement_Command, Me.ReservationRegister_Command, Me.UniqueReport_Command, Me.UniqueReportOrder_Command, Me.UniqueReportOrderForm_Command, Me.UniqueReportVoucher_Command, Me.UniqueReportConfirmation_Command, Me.UniqueReportRequest_Command, Me.ReservationStorno_Command, Me.C1CommandMenu2, Me.CashReceiptCreditCard_Command, Me.CashReceiptCreditCardQUALARA_Command, Me.CashReceiptCreditCardDiscountAirline_Command, Me.CashReceiptBank_Command, Me.C1Command2, Me.CashReceiptToken_Command, Me.TravelAgency_Command, Me.EventLog_Command, Me.C1Command3, Me.PayPrompt_Command, Me.GenerateInvoice_Command, Me.PositionNumberOption_Command, Me.StockMove_Command, Me.ReservationStornoOption_Command, Me.C1Command4, Me.C1CommandMenu3, Me.LangChange_MenuItem, Me.EngLang_MenuItem, Me.HunLang_MenuItem, Me.EngMI, Me.HunMI, Me.GenerateAdvanceInvoice_Command, Me.CashRegister_Command, Me.C1CommandMenu4, Me.PayPromptCustomerInvoice_Command, Me.PayPromptPaymentrequestInvoice_Command, Me.PayPromptAdvanceInvoice_Command, Me.SetBookKeeper_Command, Me.ResultStatement_Command, Me.PostCosting_Command, Me.Token_Command, Me.C1Command5, Me.Airport_MenuItem, Me.TransGroup_Command, Me.TimeTableJelenlet_Command, Me.C1CommandMenu5, Me.InvoiceSupplierInterior_Command, Me.InvoiceSupplierExterior_Command, Me.C1CommandMenu6, Me.InvoiceSettlementInterior_Command, Me.InvoiceSettlementExteri_Command, Me.C1CommandMenu7, Me.C1CommandMenu8, Me.C1CommandMenu9, Me.InvoiceOppress_CommandMenu, Me.InvoiceCustomerInterior_Command, Me.InvoiceCustomerExterior_Command, Me.InvoiceAdvanceInterior_Command, Me.InvoiceAdvanceExterior_Command, Me.InvoicePaymentrequestExterior_Command, Me.InvoicePaymentrequestInterior_Command, Me.InvoiceOppressExterior_Command, Me.InvoiceOppressInterior_Command, Me.Country_MenuItem, Me.Region_MenuItem, Me.City_MenuItem, Me.Airline_MenuItem, Me.StockItem_Command, Me.TokenModify_Command, Me.InvoiceListForm_Command, Me.SupplierListForm_Command, Me.TokenListForm_Command, Me.C1CommandMenu11, Me.C1CommandMenu12, Me.Help_Command, Me.About_Command, Me.InsuranceInvoiceMenu, Me.InsuranceInvoice_Menu, Me.UniqueTicket_MenuItem, Me.C1Command6, Me.ListFormSettings_Command, Me.BookkeepingSending_Command, Me.RealaseNotes_Menu, Me.SetFinance_MenuItem, Me.BSPGenerate, Me.ClientRequiredField_Command, Me.SetBookkeepingInsurance, Me.Fapados_Command, Me.CashFlow_Command, Me.UserReport_MenuItem, Me.FlightTicket_Menu, Me.b2xReservation_Menu, Me.b2bReseration_Command, Me.b2cReservation_Command, Me.TemplateText_MenuItem})
      Me._CommandHolder.ImageList = Me._ImageList
      Me._CommandHolder.Owner = Me
      Me._CommandHolder.SmoothImages = False
      '
      'C1ContextMenu1
      '
      Me.C1ContextMenu1.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.C1CommandLink5})
      Me.C1ContextMenu1.Name = "C1ContextMenu1"
      '
      'C1CommandLink5
      '
      Me.C1CommandLink5.Text = "New Command"
      '
      'C1Command3
      '
      Me.C1Command3.Name = "C1Command3"
      Me.C1Command3.Text = "New Command"
      '
      'C1Command5
      '
      Me.C1Command5.Name = "C1Command5"
      Me.C1Command5.Text = "Légikikötők"
      '
      'C1CommandMenu11
      '
      Me.C1CommandMenu11.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.C1CommandLink13})
      Me.C1CommandMenu11.Image = CType(resources.GetObject("C1CommandMenu11.Image"), System.Drawing.Image)
      Me.C1CommandMenu11.Name = "C1CommandMenu11"
      Me.C1CommandMenu11.Text = "Lista képernyők"
      '
      'C1CommandLink13
      '
      Me.C1CommandLink13.Text = "New Command"
      '
      'C1Command6
      '
      Me.C1Command6.Name = "C1Command6"
      Me.C1Command6.Text = "New Command"
      '
      '_ImageList
      '
      Me._ImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
      Me._ImageList.ImageSize = New System.Drawing.Size(16, 16)
      Me._ImageList.ImageStream = CType(resources.GetObject("_ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
      Me._ImageList.TransparentColor = System.Drawing.Color.Transparent
      '
      '_MainMenu
      '
      Me._MainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
      Me._MainMenu.CommandHolder = Me._CommandHolder
      Me._MainMenu.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.System_MenuItem, Me.Reservation_MenuItem, Me.Register_MenuItem, Me.Organization_MenuItem, Me.Finance_MenuItem, Me.Insurance_MenuItem, Me.Statement_MenuItem, Me.Tool_MenuItem, Me.Info_MenuItem})
      Me._MainMenu.Dock = System.Windows.Forms.DockStyle.Top
      Me._MainMenu.Location = New System.Drawing.Point(0, 0)
      Me._MainMenu.Name = "_MainMenu"
      Me._MainMenu.Size = New System.Drawing.Size(892, 22)
      '
      '_StatusBar
      '
      Me._StatusBar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
      Me._StatusBar.ImeMode = System.Windows.Forms.ImeMode.NoControl
      Me._StatusBar.Location = New System.Drawing.Point(0, 488)
      Me._StatusBar.Name = "_StatusBar"
      Me._StatusBar.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.LoggedUser_Panel, Me.ViewOffice_Panel})
      Me._StatusBar.ShowPanels = True
      Me._StatusBar.Size = New System.Drawing.Size(892, 22)
      Me._StatusBar.SizingGrip = False
      Me._StatusBar.TabIndex = 3
      '
      'LoggedUser_Panel
      '
      Me.LoggedUser_Panel.Alignment = System.Windows.Forms.HorizontalAlignment.Center
      Me.LoggedUser_Panel.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
      Me.LoggedUser_Panel.ToolTipText = "Bejelentkezett felhasználó (Felhasználó irodája)"
      Me.LoggedUser_Panel.Width = 10
      '
      'ViewOffice_Panel
      '
      Me.ViewOffice_Panel.Alignment = System.Windows.Forms.HorizontalAlignment.Center
      Me.ViewOffice_Panel.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
      Me.ViewOffice_Panel.ToolTipText = "Aktuális iroda (Pénzügyi év)"
      Me.ViewOffice_Panel.Width = 10
      '
      'UpdateTimer
      '
      Me.UpdateTimer.Interval = 30000
      '
      'DateTimeCheckTimer
      '
      Me.DateTimeCheckTimer.Interval = 3600000
      '
      'C1ToolBar1
      '
      Me.C1ToolBar1.CommandHolder = Me._CommandHolder
      Me.C1ToolBar1.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLinkBase() {Me.C1CommandLink12})
      Me.C1ToolBar1.Location = New System.Drawing.Point(688, 0)
      Me.C1ToolBar1.MinButtonSize = 40
      Me.C1ToolBar1.Movable = False
      Me.C1ToolBar1.Name = "C1ToolBar1"
      Me.C1ToolBar1.Size = New System.Drawing.Size(58, 40)
      Me.C1ToolBar1.Text = "C1ToolBar1"
      '
      'C1CommandLink12
      '
      Me.C1CommandLink12.Command = Me.C1CommandMenu11
      Me.C1CommandLink12.Delimiter = True
      '
      'daldelorMain
      '
      Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
      Me.ClientSize = New System.Drawing.Size(892, 510)
      Me.Controls.Add(Me._StatusBar)
      Me.Controls.Add(Me._MainMenu)
      Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
      Me.Name = "daldelorMain"
      Me.Text = " Nagy Utazás 3"
      Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
      Me.Controls.SetChildIndex(Me._MainMenu, 0)
      Me.Controls.SetChildIndex(Me.C1CommandDock1, 0)
      Me.Controls.SetChildIndex(Me._StatusBar, 0)
      CType(Me.C1CommandDock1, System.ComponentModel.ISupportInitialize).EndInit()
      Me.C1CommandDock1.ResumeLayout(False)
      CType(Me._CommandHolder, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LoggedUser_Panel, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.ViewOffice_Panel, System.ComponentModel.ISupportInitialize).EndInit()
      Me.ResumeLayout(False)

  End Sub

#End Region

  End Class
