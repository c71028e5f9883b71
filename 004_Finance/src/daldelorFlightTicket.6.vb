' Keeps the flight ticket form's error icons, check-digit tick and payment editing in step with
' the bound rows. The tick compares the ticket number modulo 7 with a numeric field. It is
' refreshed from the Validated handlers of both the number and the digit. Each other Validated
' handler only clears its control's error once the current bound row holds an acceptable value,
' and ClearErrors wipes errors by group. Payment editing runs as a pair: OpenInputPayment pushes
' the main form's navigator state onto FormStateStack and swaps the buttons, while Save or Cancel
' commit or undo the edit and then call CloseInputPayment, which pops that state back, so each
' open needs exactly one close.
Partial Public Class daldelorFlightTicket
    Inherits CaltaVik.DataForm

#Region "Check digit utility"

    ''' <summary>
    ''' The tick shows only when the ticket number's remainder on division by 7 equals
    ''' CheckDigitNE.Value. For example, 1234567 = 7 × 176366 + 5, so the tick shows only when the
    ''' digit field holds 5.
    ''' </summary>
    Private Sub UpdateCheckDigitTick()

        Dim TMP_Number As Long
        ' A number that is not a whole number in the Long range (empty, with a letter, too long)
        ' hides the tick.
        If Not Long.TryParse(ParentTableCM.Current("ft_Number"), TMP_Number) Then
            CheckDigitTick.Visible = False
            Exit Sub
        End If

        If TMP_Number Mod 7 = CheckDigitNE.Value Then
            CheckDigitTick.Visible = True
        Else
            CheckDigitTick.Visible = False
        End If

    End Sub

#End Region

#Region "Error providing"

    ''' <summary>
    ''' With the defaults (all = True) the parent, segment and tax groups are all cleared together,
    ''' so a caller wanting only the segment or tax group must pass all = False.
    ''' </summary>
    Private Sub ClearErrors(Optional ByVal all As Boolean = True, _
                           Optional ByVal segments As Boolean = False, _
                           Optional ByVal tax As Boolean = False)

        If all Then
            ' Cleaning errors in the flight ticket data form
            ErrorProvider.SetError(c_ft_Number, "")
            ErrorProvider.SetError(c_ft_PassangerName, "")
            ErrorProvider.SetError(CheckDigitNE, "")
            ErrorProvider.SetError(c_ft_PassangerType, "")
            ErrorProvider.SetError(n_ft_Price, "")
            ErrorProvider.SetError(n_ft_airlines_UniId, "")
            ErrorProvider.SetError(n_ft_class_UniId, "")
            ErrorProvider.SetError(c_ft_Type, "")
        End If

        If (all Or segments) Then
            ' Cleaning errors in the flight ticket segments data form
            ErrorProvider.SetError(ftseg_DepartureCode, "")
            ErrorProvider.SetError(ftseg_ArrivalCode, "")
            ErrorProvider.SetError(ftseg_AirlineQUALARA, "")
            ErrorProvider.SetError(ftseg_DepartureDate, "")
            ErrorProvider.SetError(ftseg_Class, "")
        End If

        If (all Or tax) Then
            ' Cleaning errors in the flight ticket tax data form
            ErrorProvider.SetError(fttax_Amount, "")
            ErrorProvider.SetError(fttax_Type, "")
        End If

    End Sub

#End Region

#Region "Validating"

#Region "Parent data form"

    Private Sub c_ft_Number_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c_ft_Number.Validated

        ' Position -1 means there is no current row, and the handler then does nothing at all.
        If ParentTableCM.Position <> -1 Then
            ' An empty number keeps its error. A filled one clears it, and the digit's error is
            ' cleared too only when the number parses and matches the digit.
            If ParentTableCM.Current("ft_Number") <> "" Then
                ErrorProvider.SetError(c_ft_Number, "")
                Dim Number As Long
                If Long.TryParse(ParentTableCM.Current("ft_Number"), Number) AndAlso Number Mod 7 = CheckDigitNE.Value Then
                    ErrorProvider.SetError(CheckDigitNE, "")
                End If
            End If

            ' The tick is refreshed even for an empty number, and in that case
            ' UpdateCheckDigitTick hides it.
            UpdateCheckDigitTick()
        End If

    End Sub

    Private Sub CheckDigitNE_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckDigitNE.Validated

        ' Unlike c_ft_Number_Validated, this handler clears the digit's error without checking for
        ' a match, and the tick alone then shows whether the pair agrees.
        ErrorProvider.SetError(CheckDigitNE, "")

        If ParentTableCM.Position <> -1 Then
            UpdateCheckDigitTick()
        End If

    End Sub

#End Region

#Region "Segments data form"

    Private Sub ftseg_Departure_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ftseg_Departure.Validated

        ' An airport id above zero counts as chosen. Both the name control and the code control
        ' clear the same error, which sits on the code control.
        If FlightTicketSegmentsCM.Current("ftseg_departureairport_UniId") > 0 Then
            ErrorProvider.SetError(ftseg_DepartureCode, "")
        End If

    End Sub

    Private Sub ftseg_DepartureCode_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ftseg_DepartureCode.Validated

        If FlightTicketSegmentsCM.Current("ftseg_departureairport_UniId") > 0 Then
            ErrorProvider.SetError(ftseg_DepartureCode, "")
        End If

    End Sub

    Private Sub ftseg_Arrival_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ftseg_Arrival.Validated

        ' As for departure, an id above zero clears the error, which is shown on the code control
        ' whichever of the two controls was left.
        If FlightTicketSegmentsCM.Current("ftseg_arrivalairport_UniId") > 0 Then
            ErrorProvider.SetError(ftseg_ArrivalCode, "")
        End If

    End Sub

    Private Sub ftseg_ArrivalCode_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ftseg_ArrivalCode.Validated

        If FlightTicketSegmentsCM.Current("ftseg_arrivalairport_UniId") > 0 Then
            ErrorProvider.SetError(ftseg_ArrivalCode, "")
        End If

    End Sub

    Private Sub ftseg_AirlineQUALARA_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ftseg_AirlineQUALARA.Validated

        ' Current is only read when there is at least one segment row. ToString turns a DBNull
        ' into an empty string, so a missing airline keeps its error.
        If (FlightTicketSegmentsCM.Count > 0) Then
            If FlightTicketSegmentsCM.Current("ftseg_AirlineQUALARA").ToString <> "" Then
                ErrorProvider.SetError(ftseg_AirlineQUALARA, "")
            End If
        End If

    End Sub

    Private Sub ftseg_DepartureDate_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ftseg_DepartureDate.Validated

        ' Only a DBNull date keeps the error, and any stored date clears it.
        If Not (IsDBNull(FlightTicketSegmentsCM.Current("ftseg_DepartureDate"))) Then
            ErrorProvider.SetError(ftseg_DepartureDate, "")
        End If

    End Sub

    Private Sub ftseg_Class_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ftseg_Class.Validated

        ' An empty class keeps its error.
        If FlightTicketSegmentsCM.Current("ftseg_Class") <> "" Then
            ErrorProvider.SetError(ftseg_Class, "")
        End If

    End Sub

#End Region

#Region "Tax data form"

    Private Sub fttax_Amount_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fttax_Amount.Validated

        ' The amount must be strictly positive, so a zero tax keeps its error.
        If FlightTicketTaxCM.Current("fttax_Amount") > 0 Then
            ErrorProvider.SetError(fttax_Amount, "")
        End If

    End Sub

    Private Sub fttax_Type_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fttax_Type.Validated

        If FlightTicketTaxCM.Current("fttax_Type") <> "" Then
            ErrorProvider.SetError(fttax_Type, "")
        End If

    End Sub

#End Region

    Private Sub n_ft_Price_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_ft_Price.Validated

        ' A price of zero or less keeps its error.
        If ParentTableCM.Current("ft_Price") > 0 Then
            ErrorProvider.SetError(n_ft_Price, "")
        End If

        ' When the currency id is 1, ft_PriceHUF mirrors the entered price, and Refresh pushes the
        ' new value back to the bound controls. For any other id, ft_PriceHUF is left as it is.
        If (ParentTableCM.Current("ft_curr_UniId") = 1) Then
            ParentTableCM.Current("ft_PriceHUF") = ParentTableCM.Current("ft_Price")
            ParentTableCM.Refresh()
        End If

    End Sub

    Private Sub n_ft_airlines_UniId_Validated(ByVal sender As Object, ByVal e As System.EventArgs)

        ' An airline id above zero counts as chosen.
        If ParentTableCM.Current("ft_airlines_UniId") > 0 Then
            ErrorProvider.SetError(n_ft_airlines_UniId, "")
        End If

    End Sub

#End Region

    Private Sub c_ft_Number_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles c_ft_Number.KeyPress

        ' Only digit and control keys such as Backspace get into the number box, which keeps typed
        ' input parsable for the check-digit test. Char.IsNumber also admits other Unicode numeric
        ' characters.
        If Not Char.IsNumber(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If

    End Sub

    Private Sub c_ft_Type_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_ft_Type.Validated

        ' Only the type value N clears the error, and any other type keeps it.
        If ParentTableCM.Current("ft_Type") = "N" Then
            ErrorProvider.SetError(c_ft_Type, "")
        End If

    End Sub

    Private Sub c_ft_PassangerName_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_ft_PassangerName.Validated

        If ParentTableCM.Position <> -1 Then
            ' A name of at least one character clears the error.
            If ParentTableCM.Current("ft_PassangerName").length > 0 Then
                ErrorProvider.SetError(c_ft_PassangerName, "")
            End If
        End If

    End Sub

#Region "Payment"

    Private Sub OpenInputPayment()

        ' NewLine is reset first, so Cancel deletes a row only when this input session set NewLine
        ' to one.
        NewLine = Nothing
        AddPaymentBTN.Visible = False
        ModifyPaymentBTN.Visible = False
        DeletePaymentBTN.Visible = False

        SavePaymentBTN.Visible = True
        CancelPaymentBTN.Visible = True

        ' The current navigator state is saved here and popped back in CloseInputPayment, so opens
        ' and closes must stay paired or the stack drifts.
        FormStateStack.Push(CType(Me.MdiParent, CaltaVik.MainForm).NavigatorState)
        ' While payment input is open, the navigator is held as for a tax's or a segment's input (Esc leaves the ticket in edit).
        CType(Me.MdiParent, CaltaVik.MainForm).NavigatorState = CaltaVik.Enums.NavigatorStates.InputSegOpen

        CaltaVik.Globals.OpenCloseInput(PaymentTabPage, True, "INPUT", "CONTROL")

    End Sub

    Private Sub CloseInputPayment()

        AddPaymentBTN.Enabled = True
        ' Modify and Delete are enabled only when there is a payment row to act on.
        If FlightTicketPaymentCM.Count > 0 Then
            ModifyPaymentBTN.Enabled = True
            DeletePaymentBTN.Enabled = True
        Else
            ModifyPaymentBTN.Enabled = False
            DeletePaymentBTN.Enabled = False
        End If

        AddPaymentBTN.Visible = True
        ModifyPaymentBTN.Visible = True
        DeletePaymentBTN.Visible = True

        SavePaymentBTN.Visible = False
        CancelPaymentBTN.Visible = False

        ' This restores the state pushed in OpenInputPayment.
        CType(Me.MdiParent, CaltaVik.MainForm).NavigatorState = CType(FormStateStack.Pop(), CaltaVik.Enums.FormStates)

        CaltaVik.Globals.OpenCloseInput(PaymentTabPage, False, "INPUT", "CONTROL")

        ' The grid is bound to PaymentView only if it has no source yet, and is then redrawn to
        ' show the saved or cancelled change.
        If IsNothing(PaymentGrid.DataSource) Then PaymentGrid.DataSource = PaymentView
        PaymentGrid.Refresh()

    End Sub

    Private Sub AddPaymentBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddPaymentBTN.Click

        ' Input is opened before the row is added, so NewLine is already cleared when AddNewLine
        ' runs.
        OpenInputPayment()
        ' Adding new item
        AddNewLine(PaymentGrid, FlightTicketPaymentCM)
        ftpay_paymode_UniId.Focus()

    End Sub

    Private Sub ModifyPaymentBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyPaymentBTN.Click

        ' Modify edits the current payment row in place. No row is added, so NewLine stays Nothing
        ' and Cancel only undoes the edit.
        OpenInputPayment()
        ftpay_paymode_UniId.Focus()

    End Sub

    Private Sub DeletePaymentBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeletePaymentBTN.Click

        ' The prompt asks for confirmation of the payment's deletion, and only Yes removes the
        ' current row from the bound list.
        If MsgBox("Biztos, hogy töröljük a befizetést?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Me.Text) = MsgBoxResult.Yes Then

            FlightTicketPaymentCM.RemoveAt(FlightTicketPaymentCM.Position)
            ' At the end if the data grid is empty disabling the buttons modify and delete
            If FlightTicketPaymentCM.Count = 0 Then
                ModifyPaymentBTN.Enabled = False
                DeletePaymentBTN.Enabled = False
            End If

        End If

    End Sub

    Private Sub SavePaymentBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavePaymentBTN.Click

        ' The pending edit is committed to the row before the buttons and the navigator state are
        ' restored.
        FlightTicketPaymentCM.EndCurrentEdit()

        CloseInputPayment()

    End Sub

    Private Sub CancelPaymentBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelPaymentBTN.Click

        ' CancelCurrentEdit undoes field edits. A row added by AddPaymentBTN still has RowState
        ' Added, so it is deleted outright, while a modified existing row is left in place.
        FlightTicketPaymentCM.CancelCurrentEdit()
        If Not IsNothing(NewLine) AndAlso NewLine.RowState = DataRowState.Added Then NewLine.Delete()

        CloseInputPayment()

    End Sub


    Private Sub ftpay_paymode_UniId_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ftpay_paymode_UniId.Validated

        ' The combo's displayed text is copied into the current row's paymode_NameHun column.
        FlightTicketPaymentCM.Current("paymode_NameHun") = ftpay_paymode_UniId.Text

    End Sub

#End Region

End Class
