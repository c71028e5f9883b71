' Menu and command click handlers for the main window, each building one finance, reservation,
' reporting, administration or list form and passing it to FormBirth with Nothing as the second
' argument. Several handlers copy the clicked command's caption into the new form's title, so the
' window is named exactly as the menu entry. Two bookkeeping actions instead build a controller
' around this window and drive it with a Hashtable command, and About opens as a modal dialog. The
' nested exception classes capture global session values and the configuration into a report text
' when they are created.
Imports CaltaVik.Enums

Partial Public Class daldelorMain
    Inherits CaltaVik.MainForm

    '------ Global variables

    Private Sub CashReceiptCreditCardDiscountAirline_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles CashReceiptCreditCardDiscountAirline_Command.Click
        ' A receipt opens only when the cash-register table holds exactly one row; with zero rows
        ' or several, the click does nothing, because no single register can be chosen. That row's
        ' cashreg_UniId is converted to Integer and passed to the receipt form.
        If CashRegCreditCardDiscountAirline_Datatable.Rows.Count = 1 Then
            Dim frm As New Finance.daldelorCashReceipt(CType(CashRegCreditCardDiscountAirline_Datatable.Rows(0)("cashreg_UniId"), Integer))
            FormBirth(frm, Nothing)
        End If
    End Sub

    Private Sub CashReceiptBank_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles CashReceiptBank_Command.Click
        ' Same rule as the airline-discount receipt above, applied to the bank register table:
        ' exactly one row is required, and its cashreg_UniId selects the register.
        If CashRegBank_Datatable.Rows.Count = 1 Then
            Dim frm As New Finance.daldelorCashReceipt(CType(CashRegBank_Datatable.Rows(0)("cashreg_UniId"), Integer))
            FormBirth(frm, Nothing)
        End If
    End Sub

    Private Sub GenerateInvoice_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles GenerateInvoice_Command.Click
        ' One invoice-generator form class serves both ordinary and advance invoices. The
        ' InvoiceType passed in chooses the mode, and the caption comes from the command, so the
        ' two menu entries yield differently titled windows.
        Dim frm As New Finance.daldelorGenerateInvoice(CaltaVik.Enums.InvoiceType.Invoice)
        frm.Text = GenerateInvoice_Command.Text
        FormBirth(frm, Nothing)
    End Sub

    Private Sub GenerateAdvanceInvoice_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles GenerateAdvanceInvoice_Command.Click
        ' Same generator as GenerateInvoice, switched to advance invoices by the enum value.
        Dim frm As New Finance.daldelorGenerateInvoice(CaltaVik.Enums.InvoiceType.AdvanceInvoice)
        frm.Text = GenerateAdvanceInvoice_Command.Text
        FormBirth(frm, Nothing)
    End Sub

    Private Sub PayPromptCustomerInvoice_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles PayPromptCustomerInvoice_Command.Click
        ' The pay-prompt form is shared by three handlers, which differ only in the InvoiceType:
        ' Invoice here, Paymentrequest and AdvanceInvoice in the next two.
        Dim frm As New Finance.daldelorPayPrompt(CaltaVik.Enums.InvoiceType.Invoice)
        FormBirth(frm, Nothing)
    End Sub

    Private Sub PayPromptPaymentrequestInvoice_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles PayPromptPaymentrequestInvoice_Command.Click
        Dim frm As New Finance.daldelorPayPrompt(CaltaVik.Enums.InvoiceType.Paymentrequest)
        FormBirth(frm, Nothing)
    End Sub

    Private Sub PayPromptAdvanceInvoice_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles PayPromptAdvanceInvoice_Command.Click
        Dim frm As New Finance.daldelorPayPrompt(CaltaVik.Enums.InvoiceType.AdvanceInvoice)
        FormBirth(frm, Nothing)
    End Sub

    Private Sub InvoiceListForm_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles InvoiceListForm_Command.Click
        ' daldelorListForm is a generic list window whose content is chosen by the FormTypes
        ' value. The same class also serves the supplier list, the event log and the menu-driven
        ' handler near the end.
        Dim frm As New daldelorListForm(FormTypes.InvoiceListForm)
        FormBirth(frm, Nothing)
    End Sub

    Private Sub SupplierListForm_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles SupplierListForm_Command.Click
        Dim frm As New daldelorListForm(FormTypes.SupplierListForm)
        FormBirth(frm, Nothing)
    End Sub

    Private Sub BookkeepingSending_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles BookkeepingSending_Command.Click
        ' No form is created here. A controller is built with this window as its owner and told
        ' what to do through a Hashtable whose "Cmd" key names the action.
        Dim c As New Finance.BookkeepingSendingControl(Me)
        Dim params As New Hashtable
        params.Add("Cmd", "StartBookkeepingSending")
        c.DoCommand(Me, params)
    End Sub

    Private Sub BSPGenerate_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles BSPGenerate.Click
        ' Like bookkeeping sending, but the command also carries the viewed office and viewed user
        ' identifiers. These are read at click time, so they reflect whichever office and user are
        ' being viewed when the item is clicked.
        Dim c As New Finance.BSPControl(Me)
        Dim params As New Hashtable
        params.Add("Cmd", "ShowBSPGenerator")
        params.Add("OfficeTechId", OfficeTechId_View)
        params.Add("UserUniId", User_View.UniId)
        params.Add("UserTechId", User_View.TechId)
        c.DoCommand(Me, params)
    End Sub

    Private Sub SetBookkeepingInsurance_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles SetBookkeepingInsurance.Click
        Dim frm As New Finance.daldelorSetBookkeepingInsurance
        FormBirth(frm, Nothing)
    End Sub

    Private Sub CashFlow_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles CashFlow_Command.Click
        Dim form As New Finance.daldelorCashFlow
        FormBirth(form, Nothing)
    End Sub

    Private Sub InsurancePolicy_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs)
        ' UserData is read through late binding, so its type is resolved only at run time. A value
        ' starting with "invoice:" opens an insurance invoice and receives the whole string,
        ' prefix included. Any other value opens the insurance policy form in Browse mode with the
        ' value unchanged. For example, "invoice:12" goes to the invoice form as "invoice:12".
        If sender.userdata.startswith("invoice:") Then
            Dim form As New Finance.daldelorInsuranceInvoice(CStr(sender.userdata))
            FormBirth(form, Nothing)
        Else
            Dim form As New Insurance.daldelorInsurancePolicy(sender.userdata, FormTypes.Browse)
            FormBirth(form, Nothing)
        End If
    End Sub

#Region " State buttons "

    Private Sub MakeReport_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles MakeReport_Command.Click
        Dim form As New Reporting.daldelorReport
        form.Text = MakeReport_Command.Text
        FormBirth(form, Nothing)
    End Sub

    Private Sub ResultStatement_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles ResultStatement_Command.Click
        Dim form As New Finance.daldelorResultStatement
        form.Text = ResultStatement_Command.Text
        FormBirth(form, Nothing)
    End Sub

    Private Sub PostCosting_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles PostCosting_Command.Click
        Dim form As New Finance.daldelorPostCosting
        ' The caption is taken from the sender through late binding rather than from a named
        ' command. Each menu item that raises this event therefore titles the form with its own
        ' text.
        form.Text = sender.Text
        FormBirth(form, Nothing)
    End Sub

#Region " Setting of modules "

    Private Sub SetFinance_MenuItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles SetFinance_MenuItem.Click
        Dim form As New daldelorSetFinance
        ' Caption copied from whichever menu item raised the click, as in the other sender.Text
        ' handlers.
        form.Text = sender.Text
        FormBirth(form, Nothing)
    End Sub

#End Region

#Region "Reservation"

    Private Sub PositionNumberOption_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles PositionNumberOption_Command.Click
        Dim form As New Reservation.daldelorPositionNumberOption
        FormBirth(form, Nothing)
    End Sub
#End Region

#Region "Administartion"
    Private Sub Center_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Center_Command.Click
        Dim form As New daldelorCenter
        FormBirth(form, Nothing)
    End Sub

    Private Sub Office_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Office_Command.Click
        Dim form As New daldelorOffice
        FormBirth(form, Nothing)
    End Sub

    Private Sub User_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles User_Command.Click
        Dim form As New daldelorUser
        FormBirth(form, Nothing)
    End Sub

    Private Sub Pretence_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Pretence_Command.Click
        Dim form As New Finance.daldelorPretence
        FormBirth(form, Nothing)
    End Sub

    Private Sub BrokerageZoneName_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles BrokerageZoneName_Command.Click
        Dim form As New Finance.daldelorBrokerageZoneName
        form.Text = BrokerageZoneName_Command.Text
        FormBirth(form, Nothing)
    End Sub

    Private Sub RealizeService_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles RealizeService_Command.Click
        Dim form As New Finance.daldelorRealizeService
        FormBirth(form, Nothing)
    End Sub

    Private Sub PartnerType_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles PartnerType_Command.Click
        ' The partner-type menu entry opens the client-type form, titled with the menu item's
        ' text.
        Dim form As New Finance.daldelorClientType
        form.Text = sender.Text
        FormBirth(form, Nothing)
    End Sub
#End Region

#Region "Reservation"
    Private Sub Catalog_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Catalog_Command.Click
        Dim form As New Reservation.daldelorCatalog
        ' Catalog and the other reservation lookup forms below take their window title from their
        ' own command's Text.
        form.Text = Catalog_Command.Text
        FormBirth(form, Nothing)
    End Sub

    Private Sub DiscountType_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles DiscountType_Command.Click
        Dim form As New Reservation.daldelorDiscountType
        form.Text = DiscountType_Command.Text
        FormBirth(form, Nothing)
    End Sub

    Private Sub Media_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Media_Command.Click
        Dim form As New Reservation.daldelorMedia
        form.Text = Media_Command.Text
        FormBirth(form, Nothing)
    End Sub

    Private Sub PassengerProfile_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles PassengerProfile_Command.Click
        Dim form As New Reservation.daldelorProfileType
        form.Text = PassengerProfile_Command.Text
        FormBirth(form, Nothing)
    End Sub

    Private Sub PassengerRequiredField_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles PassengerRequiredField_Command.Click
        Dim form As New Reservation.daldelorPassengerRequiredField
        form.Text = PassengerRequiredField_Command.Text
        FormBirth(form, Nothing)
    End Sub

    Private Sub ClientRequiredField_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles ClientRequiredField_Command.Click
        Dim form As New Reservation.daldelorClientRequiredField
        form.Text = ClientRequiredField_Command.Text
        FormBirth(form, Nothing)
    End Sub

#End Region

    Private Sub TravelAgency_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles TravelAgency_Command.Click
        Dim form As New Finance.daldelorTravelAgency
        form.Text = sender.Text
        FormBirth(form, Nothing)
    End Sub

    Private Sub Airport_MenuItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Airport_MenuItem.Click
        Dim form As New Reservation.daldelorAirport
        ' The lowercase "text" still resolves at run time, because member names are looked up
        ' without regard to case under late binding.
        form.Text = sender.text
        FormBirth(form, Nothing)
    End Sub

    Private Sub EventLog_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles EventLog_Command.Click
        ' The event log reuses the generic list form, selected by FormTypes.EventLogListForm.
        Dim form As New daldelorListForm(FormTypes.EventLogListForm)
        FormBirth(form, Nothing)
    End Sub

    Private Sub StockItem_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles StockItem_Command.Click
        ' Opened without setting a caption, so the title is whatever the stock form sets itself.
        Dim form As New Finance.daldelorStock
        FormBirth(form, Nothing)
    End Sub


    Private Sub ReservationStornoOption_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles ReservationStornoOption_Command.Click
        Dim form As New Reservation.daldelorReservationStornoOption
        form.Text = sender.Text
        FormBirth(form, Nothing)
    End Sub


    Private Sub CurrencyRate_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles CurrencyRate_Command.Click
        Dim form As New Finance.daldelorCurrencyRate
        form.Text = sender.Text
        FormBirth(form, Nothing)
    End Sub

    Private Sub CashRegister_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles CashRegister_Command.Click
        ' Cash-register maintenance form, titled from the menu item like the neighbouring settings
        ' forms.
        Dim form As New Finance.daldelorCashRegister
        form.Text = sender.Text
        FormBirth(form, Nothing)
    End Sub

    Private Sub BookKeepingSetting_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles BookKeepingSetting_Command.Click
        Dim form As New Finance.daldelorSetBookKeeping
        form.Text = sender.Text
        FormBirth(form, Nothing)
    End Sub


    Private Sub Country_MenuItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Country_MenuItem.Click
        Dim form As New Reservation.daldelorCountry
        form.Text = sender.Text
        FormBirth(form, Nothing)
    End Sub

    Private Sub Region_MenuItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Region_MenuItem.Click
        Dim form As New Reservation.daldelorRegion
        form.Text = sender.text
        FormBirth(form, Nothing)
    End Sub

    Private Sub City_MenuItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles City_MenuItem.Click
        Dim form As New Reservation.daldelorCity
        form.Text = sender.text
        FormBirth(form, Nothing)
    End Sub

    Private Sub Airline_MenuItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Airline_MenuItem.Click
        Dim form As New Reservation.daldelorAirline
        form.Text = sender.text
        FormBirth(form, Nothing)
    End Sub

    Private Sub ListFormSettings_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles ListFormSettings_Command.Click
        Dim form As New Finance.daldelorListFormSettings
        form.Text = sender.text
        FormBirth(form, Nothing)
    End Sub

    Private Sub UserReport_MenuItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles UserReport_MenuItem.Click
        Dim form As New Reporting.daldelorUserReport
        form.Text = sender.text
        FormBirth(form, Nothing)
    End Sub

    Private Sub TokenType_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles TokenType_Command.Click
        ' Token-type maintenance follows the same caption-from-sender pattern.
        Dim frm As New daldelorTokenType
        frm.Text = sender.text
        FormBirth(frm, Nothing)

    End Sub

    Private Sub TemplateText_MenuItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles TemplateText_MenuItem.Click
        Dim frm As New daldelorTemplateText
        FormBirth(frm, Nothing)
    End Sub

    Private Sub About_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles About_Command.Click
        ' About is the only window here shown modally and outside FormBirth. ShowDialog blocks
        ' until it is closed, and Using then disposes it.
        Using dlg As New daldelorAbout
            dlg.ShowDialog()
        End Using
    End Sub

    Private Sub Help_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Help_Command.Click

    End Sub

    Private Sub RealaseNotes_Menu_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles RealaseNotes_Menu.Click
        ' The release-notes form receives the viewed user's TechId, so which user is being viewed
        ' determines what the form is given.
        Dim frm As New daldelorReleaseNotes(User_View.TechId)
        FormBirth(frm, Nothing)


    End Sub


#End Region

    Private Sub C1CommandMenu11_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs)
        ' The list type comes from the sender's UserData through late binding. One handler can
        ' therefore serve many menu items, each carrying its own FormTypes value in UserData.
        Dim frm As New daldelorListForm(sender.UserData)
        FormBirth(frm, Nothing)
    End Sub

    ''' <summary>
    ''' Base for the application's error types. It keeps the originating form name, the user-facing
    ''' message and the inner exception, and builds a plain-text report in _email. The technical
    ''' message goes to the base exception through MyBase.New, which must be the first statement of
    ''' the constructor.
    ''' </summary>
    Public Class BradeNoException
        Inherits CaltaVik.Exceptions.CaltaVikException

        Sub New(ByVal frm As String, ByVal msg As String, ByVal usrmsg As String, ByVal ex As System.Exception)
            MyBase.New(msg)
            _myex = ex
            _usermsg = usrmsg
            _form = frm

            ' The report is assembled in fixed sections: a heading, the global session values, the
            ' configuration serialized with konfig.ToXml, the user message, and a details section.
            ' The details section holds only the literal token %DETAILS%, which this constructor
            ' leaves unreplaced.
            Dim s As String
            s = "==================" & Environment.NewLine
            s &= "BradeNo hibajelentés" & Environment.NewLine
            s &= "==================" & Environment.NewLine
            s &= Environment.NewLine
            s &= "Globális változók:" & Environment.NewLine
            s &= "------------------" & Environment.NewLine
            ' Office and center values are written unguarded, each followed by a newline, so every
            ' one appears in the report even when empty.
            s &= "CenterTechID = " & CenterTechID.ToString & Environment.NewLine
            s &= "OfficeTechID_Client = " & OfficeTechID_Client.ToString & Environment.NewLine
            s &= "OfficeName_Client = " & OfficeName_Client & Environment.NewLine
            s &= "OfficeTechId_User = " & OfficeTechId_User.ToString & Environment.NewLine
            s &= "OfficeName_User = " & OfficeName_User & Environment.NewLine
            s &= "OfficeTechId_View = " & OfficeTechId_View.ToString & Environment.NewLine
            s &= "OfficeName_View = " & OfficeName_View & Environment.NewLine

            ' The two user objects are checked for Nothing before their Login is read. When either
            ' is absent, its line is left out of the report entirely instead of being printed
            ' blank.
            If Not IsNothing(User_Logged) Then s &= "User_Logged = " & User_Logged.Login & Environment.NewLine
            If Not IsNothing(User_View) Then s &= "User_View = " & User_View.Login & Environment.NewLine
            s &= "FinanceYear = " & FinanceYear.ToString & Environment.NewLine
            s &= Environment.NewLine
            s &= "Konfig:" & Environment.NewLine
            s &= "-------" & Environment.NewLine
            ' The whole configuration is embedded as XML, so the report grows with the size of the
            ' config.
            s &= konfig.ToXml & Environment.NewLine
            s &= Environment.NewLine
            s &= "A hibaüzenet:" & Environment.NewLine
            s &= "-------------" & Environment.NewLine
            ' The user-facing message is followed by a blank line, which separates it from the
            ' details heading.
            s &= _usermsg & Environment.NewLine & Environment.NewLine
            s &= "Részletek:" & Environment.NewLine
            s &= "----------" & Environment.NewLine
            s &= "%DETAILS%" & Environment.NewLine
            s &= Environment.NewLine
            _email = s
        End Sub
    End Class

    Public Class OpenLogFailedException
        Inherits BradeNoException
        Sub New(ByVal ex As System.Exception)
            ' The form name is always "daldelorMain", and the technical message is the caught
            ' exception's message.
            MyBase.New("daldelorMain", ex.Message, "Nem sikerült megnyitni a naplófile-t.", ex)
        End Sub
    End Class

    Public Class ConfigFileMissingException
        Inherits BradeNoException
        ''' <summary>
        ''' The technical message is the caught exception's Message, so ex must be an actual
        ''' exception object. The user text reports a missing config file.
        ''' </summary>
        Sub New(ByVal ex As System.Exception)
            MyBase.New("daldelorMain", ex.Message, "Hiányzik a config file.", ex)
        End Sub
    End Class

    Public Class ReadConfigFailedException
        Inherits BradeNoException
        ''' <summary>
        ''' Same construction as ConfigFileMissingException, with a user text reporting a faulty
        ''' config file.
        ''' </summary>
        Sub New(ByVal ex As System.Exception)
            MyBase.New("daldelorMain", ex.Message, "Hibás config file.", ex)
        End Sub
    End Class

    Public Class OfficeNotFoundException
        Inherits BradeNoException
        Sub New(ByVal officeid As Integer)
            ' No inner exception exists here, so Nothing is passed. The technical message is built
            ' from the id: officeid 17 gives "Office(17) not found in the istOffice table". The
            ' user text is the same as ReadConfigFailedException's, so only the technical message
            ' tells the two cases apart.
            MyBase.New("daldelorMain", "Office(" & officeid.ToString & ") not found in the istOffice table", "Hibás config file.", Nothing)
        End Sub
    End Class

End Class
