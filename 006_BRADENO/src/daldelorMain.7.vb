' Menu command handlers for the main window. Most handlers follow the same pattern: build a form
' with a constructor argument chosen by the command, set its title from the command's text or a
' fixed string, and pass it to FormBirth with Nothing as the second argument. The user-change and
' language handlers act only when MdiChildren is empty, and they end the message loop with
' Application.Exit after setting FinalExit and, on re-login, ExitReason. The cash register
' handlers read the class's register DataTables and open a receipt or statement only when the
' table holds exactly one row, taking the id from its cashreg_UniId column.
Imports CaltaVik
Imports CaltaVik.Interfaces
Imports CaltaVik.Finance

Partial Public Class daldelorMain
    Inherits CaltaVik.MainForm

#Region "MDI stuff"

    ''' <summary>
    ''' Logs the current user out and runs DoLogin again, but only when no MDI child is open. Each
    ''' Yes path ends in Application.Exit. Whether login succeeded is carried out of this method
    ''' only through FinalExit and ExitReason.
    ''' </summary>
    Private Sub ChangeUser_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles ChangeUser_Command.Click
        ' An open child form blocks the change entirely. The Else branch only shows a warning and
        ' changes no state.
        If MdiChildren.Length = 0 Then
            If MsgBox(Globals.GetMessage(CaltaVik.Messages.MessageTypes.QuestionContinue), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Globals.GetMessage(CaltaVik.Messages.MessageTypes.QuestionCaption) _
               ) = MsgBoxResult.Yes Then
                ' LoggedIn is cleared before UpdateStatusBar runs, so the status bar update
                ' already sees the logged-out flag. Child forms are closed and handlers removed
                ' before the logout is written to the log.
                LoggedIn = False
                UpdateStatusBar()
                CloseAllChildForm()
                RemoveHandlers()
                ' The logout entry uses LogTypes.Logout with "daldelorMain" as its source. The
                ' remaining text arguments are empty and the last one is Nothing.
                CaltaVik.Globals.WriteToLog(CaltaVik.LogTypes.Logout, "daldelorMain", "", "", "", "", Nothing)
                ' DoLogin receives this handler's own sender and e. A False result means the new
                ' login did not succeed, so FinalExit is set to True before exiting.
                If Not DoLogin(sender, e) Then
                    FinalExit = True
                    ' DoEvents lets pending window messages be processed before Exit stops the
                    ' message loop.
                    System.Windows.Forms.Application.DoEvents()
                    System.Windows.Forms.Application.Exit()
                Else
                    ' A successful re-login still calls Application.Exit. FinalExit False together
                    ' with ExitReason ReLogin is what separates this path from the failed-login
                    ' path above.
                    FinalExit = False
                    ExitReason = CaltaVik.Enums.MainFormExitReason.ReLogin
                    System.Windows.Forms.Application.DoEvents()
                    System.Windows.Forms.Application.Exit()
                End If
            End If
        Else
            ' The warning reuses the CantChangeUserWhenFormIsOpen message and its caption.
            MsgBox(Globals.GetMessage(CaltaVik.Messages.MessageTypes.CantChangeUserWhenFormIsOpen), MsgBoxStyle.Exclamation, Globals.GetMessage(CaltaVik.Messages.MessageTypes.CantChangeUserWhenFormIsOpenCaption))
        End If


    End Sub

    ''' <summary>
    ''' sender is typed as Object, so sender.Text is resolved by late binding at run time. The
    ''' permissions form takes the clicked command's text as its title.
    ''' </summary>
    Private Sub Permission_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Permission_Command.Click
        Dim frm As New daldelorPermissions
        frm.Text = sender.Text
        Me.FormBirth(frm, Nothing)
    End Sub

    ''' <summary>
    ''' Opens the travel condition form under the command's own caption.
    ''' </summary>
    Private Sub TripCancelationCondition_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles TripCancelationCondition_Command.Click
        Dim frm As New Reservation.daldelorTravelCondition
        frm.Text = sender.Text
        Me.FormBirth(frm, Nothing)
    End Sub

    ''' <summary>
    ''' Stores 'en' as the logged-in user's locale, guarded by the same no-open-children rule as
    ''' ChangeUser. The database row is updated before the question is asked, so answering No keeps
    ''' the new locale stored and leaves the application running.
    ''' </summary>
    Private Sub EngMI_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles EngMI.Click
        If MdiChildren.Length = 0 Then
            ' The statement targets only the row whose user_TechId equals User_Logged.TechId and
            ' whose user_SysActive is 1. The id is concatenated into the SQL text as a number.
            Dim cmdText As String = "UPDATE istUser SET user_Locale='en' WHERE user_TechId=" + User_Logged.TechId.ToString + " AND user_SysActive=1"
            ' The statement runs on the shared Connection, with False as the third argument to
            ' ExecuteNonQurey.
            CaltaVik.Globals.ExecuteNonQurey(cmdText, Connection, False)

            ' The prompt text is looked up through res.GetString using the English sentence as its
            ' key. Yes sets FinalExit to False and exits.
            If MsgBox(res.GetString("The language have been changed. To take effect, you have to restart the application."), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Info") = MsgBoxResult.Yes Then
                FinalExit = False
                System.Windows.Forms.Application.DoEvents()
                System.Windows.Forms.Application.Exit()
            End If
        Else
            ' This reuses the change-user warning texts, not a language-specific message.
            MsgBox(Globals.GetMessage(CaltaVik.Messages.MessageTypes.CantChangeUserWhenFormIsOpen), MsgBoxStyle.Exclamation, Globals.GetMessage(CaltaVik.Messages.MessageTypes.CantChangeUserWhenFormIsOpenCaption))
        End If
    End Sub

    ''' <summary>
    ''' Mirror of EngMI that writes 'hu' instead of 'en'. Any change to the update, the prompt or
    ''' the exit sequence should be made in both handlers.
    ''' </summary>
    Private Sub HunMI_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles HunMI.Click
        If MdiChildren.Length = 0 Then
            Dim cmdText As String = "UPDATE istUser SET user_Locale='hu' WHERE user_TechId=" + User_Logged.TechId.ToString + " AND user_SysActive=1"
            CaltaVik.Globals.ExecuteNonQurey(cmdText, Connection, False)

            ' A Yes answer exits with FinalExit False, the same as in EngMI.
            If MsgBox(res.GetString("The language have been changed. To take effect, you have to restart the application."), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Info") = MsgBoxResult.Yes Then
                FinalExit = False
                System.Windows.Forms.Application.DoEvents()
                System.Windows.Forms.Application.Exit()
            End If
        Else
            MsgBox(Globals.GetMessage(CaltaVik.Messages.MessageTypes.CantChangeUserWhenFormIsOpen), MsgBoxStyle.Exclamation, Globals.GetMessage(CaltaVik.Messages.MessageTypes.CantChangeUserWhenFormIsOpenCaption))
        End If
    End Sub

#End Region

#Region "Reservations"

    ''' <summary>
    ''' Each UniqueReport command opens the same daldelorUniqueReport form. Only the
    ''' UniqueReportType passed to the constructor differs, and it picks which report the form
    ''' produces.
    ''' </summary>
    Private Sub UniqueReportOrder_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles UniqueReportOrder_Command.Click
        Dim frm As New Reservation.daldelorUniqueReport(Enums.UniqueReportType.Order)
        frm.Text = sender.Text
        Me.FormBirth(frm, Nothing)
    End Sub
    ''' <summary>
    ''' The OrderForm command maps to UniqueReportType.PurchaseOrder.
    ''' </summary>
    Private Sub UniqueReportOrderForm_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles UniqueReportOrderForm_Command.Click
        Dim frm As New Reservation.daldelorUniqueReport(Enums.UniqueReportType.PurchaseOrder)
        frm.Text = sender.Text
        Me.FormBirth(frm, Nothing)
    End Sub
    ''' <summary>
    ''' The Voucher command maps to UniqueReportType.Schedule, not to a voucher-named type.
    ''' </summary>
    Private Sub UniqueReportVoucher_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles UniqueReportVoucher_Command.Click
        Dim frm As New Reservation.daldelorUniqueReport(Enums.UniqueReportType.Schedule)
        frm.Text = sender.Text
        Me.FormBirth(frm, Nothing)
    End Sub
    Private Sub UniqueReportConfirmation_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles UniqueReportConfirmation_Command.Click
        Dim frm As New Reservation.daldelorUniqueReport(Enums.UniqueReportType.Confirmation)
        frm.Text = sender.Text
        Me.FormBirth(frm, Nothing)
    End Sub

    ''' <summary>
    ''' The Request command maps to UniqueReportType.IncentiveCommercialProposal.
    ''' </summary>
    Private Sub UniqueReportRequest_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles UniqueReportRequest_Command.Click
        Dim frm As New Reservation.daldelorUniqueReport(Enums.UniqueReportType.IncentiveCommercialProposal)
        frm.Text = sender.Text
        Me.FormBirth(frm, Nothing)
    End Sub

    ''' <summary>
    ''' Opens the ticket form in Insert mode with 0 as its first argument. Unlike most handlers
    ''' here, it sets no title.
    ''' </summary>
    Private Sub UniqueTicket_MenuItem_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles UniqueTicket_MenuItem.Click
        Dim Frm As New Reservation.daldelorUniqueTicket(0, CaltaVik.Enums.FormTypes.Insert)
        Me.FormBirth(Frm, Nothing)
    End Sub

    ''' <summary>
    ''' The reservation search form is opened without setting a title.
    ''' </summary>
    Private Sub TravelOut_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles TravelOut_Command.Click
        Dim Frm As New Reservation.daldelorReservationSearch
        Me.FormBirth(Frm, Nothing)
    End Sub

    Private Sub ReservationRegister_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles ReservationRegister_Command.Click
        ' Opens daldelorListForm with 4. The token list handler below opens the same form with 5,
        ' so the integer is the only thing that tells the two lists apart.
        Dim frm As New daldelorListForm(4)
        Me.FormBirth(frm, Nothing)
    End Sub

    Private Sub TravelIn_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles TravelIn_Command.Click
        ' nt is declared outside the Try block. Any exception from the constructor, from Login or
        ' from building the form falls into the Catch block. There it is only written through
        ' Globals.Log, and no message box is shown.
        Dim nt As MiteniaComm
        Try
            nt = New MiteniaComm
            ' The MiteniaComm instance must log in before the reservation form is created. The form
            ' then receives that logged-in instance.
            If nt.Login() Then
                ' Reservation form type 2 is used only on this path, which is the only one that
                ' hands over a logged-in MiteniaComm.
                Dim frm As New Reservation.daldelorReservation(2)
                frm.MiteniaComm = nt
                ' The title is taken from ReservationRegister_Command, not from the clicked
                ' command. The b2b, b2c and Interior handlers do the same.
                frm.Text = ReservationRegister_Command.Text
                Me.FormBirth(frm, Nothing)
            Else
                ' A False result from Login shows a critical message box, and no form is created.
                MsgBox("A bejelentkezés sikertelen.", MsgBoxStyle.Critical, "")
            End If
        Catch ex As Exception
            ' The log call passes the exception, a fixed message and "daldelorMain" as the source.
            Globals.Log(ex, "A Mitenia nem elérhető.", "daldelorMain")
        End Try
    End Sub

    Private Sub b2bReseration_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles b2bReseration_Command.Click
        ' The MiteniaComm link is set to Nothing here, unlike the TravelIn path, which hands over a
        ' logged-in instance.
        Dim frm As New Reservation.daldelorReservation(4)
        ' Reservation form type 4.
        frm.MiteniaComm = Nothing
        frm.Text = ReservationRegister_Command.Text
        Me.FormBirth(frm, Nothing)
    End Sub

    Private Sub b2cReservation_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles b2cReservation_Command.Click
        ' Same as the b2b handler except for reservation type 3.
        Dim frm As New Reservation.daldelorReservation(3)
        frm.MiteniaComm = Nothing
        frm.Text = ReservationRegister_Command.Text
        Me.FormBirth(frm, Nothing)
    End Sub

    Private Sub Interior_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Interior_Command.Click
        ' Reservation type 1. Unlike the b2b and b2c handlers, this one never assigns MiteniaComm,
        ' so the property keeps whatever value the form gives it.
        Dim frm As New Reservation.daldelorReservation(1)
        frm.Text = ReservationRegister_Command.Text
        Me.FormBirth(frm, Nothing)
    End Sub

    ''' <summary>
    ''' The SupportedQUALARA value is read from the sender's UserData through late binding. This
    ''' method has no Handles clause, so it runs only when it is attached to an event at run time.
    ''' </summary>
    Private Sub FlightTicket_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs)
        ' UserData must hold a SupportedQUALARA value, or the CType conversion throws. The window
        ' title is a fixed prefix followed by the command's text.
        Dim frm As New Finance.daldelorFlightTicket(CType(sender.userdata, Enums.SupportedQUALARA))
        frm.Text = "Repülőjegy - Menetrendszerinti - " & sender.Text
        Me.FormBirth(frm, Nothing)
    End Sub

    Private Sub Fapados_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Fapados_Command.Click
        ' The fapad ticket form opens in Insert mode under the command's caption.
        Dim frm As New Reservation.daldelorFapadTicket(CaltaVik.Enums.FormTypes.Insert)
        frm.Text = sender.Text
        Me.FormBirth(frm, Nothing)
    End Sub

    Private Sub BSP_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles BSP_Command.Click
        Dim frm As New Finance.daldelorBSP
        ' The BSP form gets a fixed title instead of the command's text.
        frm.Text = "BSP importálás"
        Me.FormBirth(frm, Nothing)
    End Sub

#End Region

#Region "Nominal Accounts"
    ''' <summary>
    ''' Partner, Customer and Supplier all open daldelorClient and differ only in the ClientType
    ''' passed in. The Customer command maps to ClientType.Client.
    ''' </summary>
    Private Sub Partner_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Partner_Command.Click
        Dim frm As New Finance.daldelorClient(CaltaVik.Enums.ClientType.Partner)
        frm.Text = sender.Text
        Me.FormBirth(frm, Nothing)
    End Sub

    Private Sub Customer_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Customer_Command.Click
        Dim frm As New Finance.daldelorClient(CaltaVik.Enums.ClientType.Client)
        frm.Text = sender.Text
        Me.FormBirth(frm, Nothing)
    End Sub

    Private Sub Supplier_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Supplier_Command.Click
        Dim frm As New Finance.daldelorClient(CaltaVik.Enums.ClientType.Supplier)
        frm.Text = sender.Text
        Me.FormBirth(frm, Nothing)
    End Sub

    Private Sub Passenger_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Passenger_Command.Click
        ' Passengers have a dedicated form instead of a ClientType variant of daldelorClient.
        Dim frm As New Finance.daldelorPassenger
        frm.Text = sender.Text
        Me.FormBirth(frm, Nothing)
    End Sub

#End Region

#Region "Stock"
    ''' <summary>
    ''' Opens the stock form under the command's caption.
    ''' </summary>
    Private Sub Stock_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Stock_Command.Click
        Dim frm As New Finance.daldelorStockOwn
        frm.Text = sender.Text
        Me.FormBirth(frm, Nothing)
    End Sub

    ''' <summary>
    ''' Opens the stock movement form under the command's caption.
    ''' </summary>
    Private Sub StockMove_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles StockMove_Command.Click
        Dim frm As New Finance.daldelorStockMove
        frm.Text = sender.Text
        Me.FormBirth(frm, Nothing)
    End Sub

#End Region

#Region "Tokens"
    Private Sub Token_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Token_Command.Click
        ' Opens the token form under the command's caption.
        Dim frm As New daldelorToken
        frm.Text = sender.Text
        Me.FormBirth(frm, Nothing)
    End Sub
#End Region

#Region "Reservations"


    Private Sub TimeTableBeosztas_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles TimeTableBeosztas_Command.Click
        ' Both timetable commands open daldelorTimeTable. This one passes TimeTableType.Duty, and
        ' the next passes Presence.
        Dim frm As New daldelorTimeTable(CaltaVik.Enums.TimeTableType.Duty)
        frm.Text = sender.Text
        Me.FormBirth(frm, Nothing)
    End Sub

    Private Sub TimeTableJelenlet_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles TimeTableJelenlet_Command.Click
        Dim frm As New daldelorTimeTable(CaltaVik.Enums.TimeTableType.Presence)
        frm.Text = sender.Text
        Me.FormBirth(frm, Nothing)
    End Sub

    Private Sub Complaint_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Complaint_Command.Click
        ' Opens the complaint form under the command's caption.
        Dim frm As New Reservation.daldelorComplaint
        frm.Text = sender.Text
        Me.FormBirth(frm, Nothing)
    End Sub

    Private Sub TokenModify_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles TokenModify_Command.Click
        ' This form is shown modally with ShowDialog instead of going through FormBirth. A form
        ' shown with ShowDialog is not disposed when it closes, so Dispose is called once the
        ' dialog returns.
        Dim frm As New daldelorChangeTokenStatus
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub TokenListForm_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles TokenListForm_Command.Click
        ' The same list form as the reservation register, selected with 5.
        Dim frm As New daldelorListForm(5)
        Me.FormBirth(frm, Nothing)
    End Sub

    Private Sub Program_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Program_Command.Click
        Dim frm As New Reservation.daldelorProgram
        ' The title is read from the Program_Command field itself, not from sender. The
        ' Accomodation, TransportLine, TransGroup and HeadCont handlers below work the same way.
        frm.Text = Program_Command.Text
        Me.FormBirth(frm, Nothing)
    End Sub

    Private Sub Accomodation_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Accomodation_Command.Click
        Dim frm As New Reservation.daldelorAccomodation
        frm.Text = Accomodation_Command.Text
        Me.FormBirth(frm, Nothing)
    End Sub

    Private Sub TransportLine_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles TransportLine_Command.Click
        Dim frm As New Reservation.daldelorTransportLine
        frm.Text = TransportLine_Command.Text
        Me.FormBirth(frm, Nothing)
    End Sub

    Private Sub TransGroup_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles TransGroup_Command.Click
        ' The method is named TransGroup_Click but handles TransGroup_Command.Click.
        Dim frm As New Reservation.daldelorTransportGroup
        frm.Text = TransGroup_Command.Text
        Me.FormBirth(frm, Nothing)
    End Sub

    Private Sub HeadCont_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles HeadCont_Command.Click
        Dim frm As New Reservation.daldelorHeadCount
        ' The title comes from the HeadCont_Command caption.
        frm.Text = HeadCont_Command.Text
        Me.FormBirth(frm, Nothing)
    End Sub

#End Region

#Region "Finance"
    ''' <summary>
    ''' The receipt form receives sender.UserData as it is, through late binding, so the command's
    ''' UserData must hold a value the daldelorCashReceipt constructor accepts. Like the other
    ''' UserData-based receipt handlers, this method has no Handles clause.
    ''' </summary>
    Private Sub CashReceiptCashIn_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs)
        Dim frm As New Finance.daldelorCashReceipt(sender.UserData)
        Me.FormBirth(frm, Nothing)
    End Sub

    Private Sub CashReceiptCashOut_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs)
        ' Same body as the cash-in variant. Only the UserData attached to the command decides
        ' which register opens.
        Dim Frm As New Finance.daldelorCashReceipt(sender.UserData)
        Me.FormBirth(Frm, Nothing)
    End Sub

    Private Sub CashStatement_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs)
        ' UserData holds two integers separated by one space, the cash-in register id first and
        ' the cash-out id second. For example, "12 15" opens daldelorCashStatement(12, 15). Fewer
        ' than two parts, or a part that is not a number, throws here.
        Dim Frm As New Finance.daldelorCashStatement(CInt(sender.UserData.Split(" ")(0)), CInt(sender.UserData.Split(" ")(1)))
        ' The statement form is then passed to FormBirth like the other forms.
        Me.FormBirth(Frm, Nothing)
    End Sub

    Private Sub CashReceiptToken_CommandClick(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs)
        ' Each of the following UserData-based receipt handlers has the same body. The register is
        ' chosen entirely by the UserData of the command that raises the event.
        Dim Frm As New Finance.daldelorCashReceipt(sender.UserData)
        Me.FormBirth(Frm, Nothing)
    End Sub

    Private Sub CashReceiptCreditCard_CommandClick(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs)
        Dim Frm As New Finance.daldelorCashReceipt(sender.UserData)
        Me.FormBirth(Frm, Nothing)
    End Sub

    Private Sub CashReceiptCreditCardQUALARA_CommandClick(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs)
        Dim Frm As New Finance.daldelorCashReceipt(sender.UserData)
        Me.FormBirth(Frm, Nothing)
    End Sub

    Private Sub CashReceiptCreditCardDiscountAirline_CommandClick(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs)
        Dim Frm As New Finance.daldelorCashReceipt(sender.UserData)
        Me.FormBirth(Frm, Nothing)
    End Sub

    Private Sub CashReceiptBank_CommandClick(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs)
        ' Same pattern for the bank register, driven by the command's UserData.
        Dim Frm As New Finance.daldelorCashReceipt(sender.UserData)
        Me.FormBirth(Frm, Nothing)
    End Sub

    ''' <summary>
    ''' All invoice commands open daldelorInvoice and differ only in InvoiceType. Each
    ''' Interior/Exterior pair maps to an Inland or Foreign variant of one invoice kind. None of
    ''' these handlers sets a title.
    ''' </summary>
    Private Sub InvoiceCustomerInterior_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles InvoiceCustomerInterior_Command.Click
        Dim frm As New Finance.daldelorInvoice(CaltaVik.Enums.InvoiceType.InlandCustomer)
        Me.FormBirth(frm, Nothing)
    End Sub

    Private Sub InvoiceCustomerExterior_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles InvoiceCustomerExterior_Command.Click
        Dim frm As New Finance.daldelorInvoice(CaltaVik.Enums.InvoiceType.ForeignCustomer)
        Me.FormBirth(frm, Nothing)
    End Sub

    ''' <summary>
    ''' The Advance commands map to InlandAdvance and ForeignAdvance.
    ''' </summary>
    Private Sub InvoiceAdvanceInterior_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles InvoiceAdvanceInterior_Command.Click
        Dim frm As New Finance.daldelorInvoice(CaltaVik.Enums.InvoiceType.InlandAdvance)
        Me.FormBirth(frm, Nothing)
    End Sub

    Private Sub InvoiceAdvanceExterior_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles InvoiceAdvanceExterior_Command.Click
        Dim frm As New Finance.daldelorInvoice(CaltaVik.Enums.InvoiceType.ForeignAdvance)
        Me.FormBirth(frm, Nothing)
    End Sub

    ''' <summary>
    ''' The Paymentrequest commands map to InlandPaymentRequest and ForeignPaymentRequest.
    ''' </summary>
    Private Sub InvoicePaymentrequestInterior_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles InvoicePaymentrequestInterior_Command.Click
        Dim frm As New Finance.daldelorInvoice(CaltaVik.Enums.InvoiceType.InlandPaymentRequest)
        Me.FormBirth(frm, Nothing)
    End Sub

    Private Sub InvoicePaymentrequestExterior_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles InvoicePaymentrequestExterior_Command.Click
        Dim frm As New Finance.daldelorInvoice(CaltaVik.Enums.InvoiceType.ForeignPaymentRequest)
        Me.FormBirth(frm, Nothing)
    End Sub

    ''' <summary>
    ''' The Oppress commands map to InlandOppress and ForeignOppress.
    ''' </summary>
    Private Sub InvoiceOppressInterior_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles InvoiceOppressInterior_Command.Click
        Dim frm As New Finance.daldelorInvoice(CaltaVik.Enums.InvoiceType.InlandOppress)
        Me.FormBirth(frm, Nothing)
    End Sub

    Private Sub InvoiceOppressExterior_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles InvoiceOppressExterior_Command.Click
        Dim frm As New Finance.daldelorInvoice(CaltaVik.Enums.InvoiceType.ForeignOppress)
        Me.FormBirth(frm, Nothing)
    End Sub

    ''' <summary>
    ''' Handles the CashReceiptCashIn command through a table instead of UserData. The receipt opens
    ''' only when CashIn_DataTable holds exactly one row. With 0 or 2 rows the click does nothing
    ''' and shows no message.
    ''' </summary>
    Private Sub CashReceiptCashIn_Command_Click_1(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles CashReceiptCashIn_Command.Click
        If CashIn_DataTable.Rows.Count = 1 Then
            ' Item returns an Object, which is passed to the receipt constructor without
            ' conversion.
            Dim Frm As New Finance.daldelorCashReceipt(CashIn_DataTable.Rows(0).Item("cashreg_UniId"))
            Me.FormBirth(Frm, Nothing)
        End If
    End Sub

    Private Sub CashReceiptCashOut_Command_Click_1(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles CashReceiptCashOut_Command.Click
        ' Same single-row rule, applied to CashOut_DataTable.
        If CashOut_DataTable.Rows.Count = 1 Then
            Dim Frm As New Finance.daldelorCashReceipt(CashOut_DataTable.Rows(0).Item("cashreg_UniId"))
            Me.FormBirth(Frm, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Builds the statement from the cashreg_UniId of row 0 in CashIn_DataTable and row 0 in
    ''' CashOut_DataTable, both converted with CInt. For example, ids 3 and 8 open
    ''' daldelorCashStatement(3, 8).
    ''' </summary>
    Private Sub CashStatement_Command_Click_1(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles CashStatement_Command.Click
        ' The condition checks the row count of CashIn_DataTable only.
        If CashIn_DataTable.Rows.Count = 1 Then
            Dim Frm As New Finance.daldelorCashStatement(CInt(CashIn_DataTable.Rows(0).Item("cashreg_UniId")), CInt(CashOut_DataTable.Rows(0).Item("cashreg_UniId")))
            Me.FormBirth(Frm, Nothing)
        End If
    End Sub
#End Region

#Region "Supplier"
    ''' <summary>
    ''' All four supplier commands open daldelorSupplier and differ only in SupplierType. The
    ''' Supplier commands map to InlandSupplier and ForeignSupplier, and the Settlement commands map
    ''' to InlandSettlement and ForeignSettlement.
    ''' </summary>
    Private Sub InvoiceSupplierInterior_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles InvoiceSupplierInterior_Command.Click
        Dim frm As New Finance.daldelorSupplier(CaltaVik.Enums.SupplierType.InlandSupplier)
        Me.FormBirth(frm, Nothing)
    End Sub

    Private Sub InvoiceSupplierExterior_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles InvoiceSupplierExterior_Command.Click
        Dim frm As New Finance.daldelorSupplier(CaltaVik.Enums.SupplierType.ForeignSupplier)
        Me.FormBirth(frm, Nothing)
    End Sub

    Private Sub InvoiceSettlementInterior_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles InvoiceSettlementInterior_Command.Click
        Dim frm As New Finance.daldelorSupplier(CaltaVik.Enums.SupplierType.InlandSettlement)
        Me.FormBirth(frm, Nothing)
    End Sub

    Private Sub InvoiceSettlementExteri_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles InvoiceSettlementExteri_Command.Click
        Dim frm As New Finance.daldelorSupplier(CaltaVik.Enums.SupplierType.ForeignSettlement)
        Me.FormBirth(frm, Nothing)
    End Sub

#End Region

    ''' <summary>
    ''' Token register variant of the single-row rule. The receipt opens only when
    ''' CashRegToken_Datatable has exactly one row. FormBirth is called here without Me, which
    ''' reaches the same method.
    ''' </summary>
    Private Sub CashReceiptToken_Command_Click(sender As Object, e As C1.Win.C1Command.ClickEventArgs) Handles CashReceiptToken_Command.Click
        If CashRegToken_Datatable.Rows.Count = 1 Then
            Dim Frm As New Finance.daldelorCashReceipt(CashRegToken_Datatable.Rows(0).Item("cashreg_UniId"))
            FormBirth(Frm, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Credit card register variant of the single-row rule, using CashRegCreditCard_Datatable.
    ''' </summary>
    Private Sub CashReceiptCreditCard_Command_Click(sender As Object, e As C1.Win.C1Command.ClickEventArgs) Handles CashReceiptCreditCard_Command.Click
        If CashRegCreditCard_Datatable.Rows.Count = 1 Then
            Dim Frm As New Finance.daldelorCashReceipt(CashRegCreditCard_Datatable.Rows(0).Item("cashreg_UniId"))
            FormBirth(Frm, Nothing)
        End If
    End Sub

    Private Sub CashReceiptCreditCardQUALARA_Command_Click(sender As Object, e As C1.Win.C1Command.ClickEventArgs) Handles CashReceiptCreditCardQUALARA_Command.Click
        ' Same single-row rule, using the QUALARA credit card register table.
        If CashRegCreditCardQUALARA_Datatable.Rows.Count = 1 Then
            Dim Frm As New Finance.daldelorCashReceipt(CashRegCreditCardQUALARA_Datatable.Rows(0).Item("cashreg_UniId"))
            FormBirth(Frm, Nothing)
        End If
    End Sub

End Class
