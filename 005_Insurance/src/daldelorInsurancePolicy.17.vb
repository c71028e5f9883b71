' Decides which commands and buttons the insurance policy form offers for the current policy row,
' and imports passengers from a reservation into the policy's detail table. It also defines the
' exception types that report failed policy validation to the user. SetAdditionalCommandButtons
' reads the current row of ParentTableCM and sets both the MdiParent commands and the local flags
' it passes to SetNaviButtons. DisableAllCommandButtons and RevertAllCommandButtons share the
' saved_* fields and must be called as a pair. Option Strict Off lets the code compare and negate
' untyped row values directly.
Option Strict Off

Partial Public Class daldelorInsurancePolicy
    Inherits CaltaVik.DataForm
#Region " Windows Form Designer generated code "

#End Region

#Region " Mez§k: UI "


    ''' <summary>
    ''' Has three cases: no current row, a row whose price is zero or negative, and a priced row.
    ''' Each MdiParent command is set together with its matching local flag, and SetNaviButtons
    ''' receives the flags at the end.
    ''' </summary>
    Private Sub SetAdditionalCommandButtons()
        Dim _SaveEnabled As Boolean = True
        Dim _NewEnabled As Boolean = True
        Dim _PrintEnabled As Boolean = True
        Dim _DeleteEnabled As Boolean = True
        Dim _ModifyEnabled As Boolean = True
        Dim _CancelEnabled As Boolean = True


        ' With Count = 0 there is no current row to read, so every field access is inside this
        ' guard.
        If ParentTableCM.Count > 0 Then
            ' A policy with no positive price allows no print, cancel, delete, modify, lengthen or
            ' refund.
            If ParentTableCM.Current("ins_Price") <= 0 Then
                MdiParent.Print_Command.enabled = False
                MdiParent.PrintView_Command.enabled = False
                MdiParent.SaveToFile_Command.Enabled = False
                _CancelEnabled = False
                MdiParent.Delete_Command.enabled = False
                _DeleteEnabled = False
                MdiParent.Modify_Command.Enabled = False
                _ModifyEnabled = False
                LengthenButton.Enabled = False
                ' Invoicing an unpriced policy is only possible once a payback number has been
                ' recorded on it.
                InvoiceButton.Enabled = Not (ParentTableCM.Current("ins_PaybackNumber") = "")
                RefundButton.Enabled = False
            Else
                ' Printing is allowed for non-manual policies and, even when manual, for the
                ' REPJEGY_BIZTOSITAS_UNIID product or product id 64. For example, manual = True
                ' with product 64 enables it, while manual = True with any other product disables
                ' it. The same condition is repeated for print view, save to file and cancel.
                MdiParent.Print_Command.enabled = Not manual Or ParentTableCM.Current("ins_insprod_UniId") = REPJEGY_BIZTOSITAS_UNIID Or ParentTableCM.Current("ins_insprod_UniId") = 64
                MdiParent.PrintView_Command.enabled = Not manual Or ParentTableCM.Current("ins_insprod_UniId") = REPJEGY_BIZTOSITAS_UNIID Or ParentTableCM.Current("ins_insprod_UniId") = 64
                MdiParent.SaveToFile_Command.Enabled = Not manual Or ParentTableCM.Current("ins_insprod_UniId") = REPJEGY_BIZTOSITAS_UNIID Or ParentTableCM.Current("ins_insprod_UniId") = 64
                'RepjegyNyomtatÆs ensetÇban engedÇlyezett Cancel
                _CancelEnabled = Not manual Or ParentTableCM.Current("ins_insprod_UniId") = REPJEGY_BIZTOSITAS_UNIID Or ParentTableCM.Current("ins_insprod_UniId") = 64

                ' Deletion needs all three conditions: issued today by the local clock, not paid
                ' back, and not lengthened. A policy dated yesterday therefore cannot be deleted,
                ' even if it was never printed.
                If ParentTableCM.Current("ins_Date").date = now.Date And Not ParentTableCM.Current("ins_Paybacked") And Not ParentTableCM.Current("ins_Lengthen") Then
                    MdiParent.Delete_Command.Enabled = True
                    _DeleteEnabled = True
                Else
                    MdiParent.Delete_Command.Enabled = False
                    _DeleteEnabled = False
                End If
                ' Modification is blocked once the policy has been printed at least once or has
                ' been lengthened.
                MdiParent.Modify_Command.Enabled = (ParentTableCM.Current("ins_PrintCount") = 0) And Not ParentTableCM.Current("ins_Lengthen")
                _ModifyEnabled = (ParentTableCM.Current("ins_PrintCount") = 0) And Not ParentTableCM.Current("ins_Lengthen")

                ' Lengthening is offered only for EUB policies that have not yet been lengthened,
                ' have no lengthen number, have not been paid back and are not manual.
                LengthenButton.Enabled = (insco_TechId = CaltaVik.Enums.Insurance.Company.EUB And ParentTableCM.Current("ins_Lengthen") = 0 And ParentTableCM.Current("ins_LengthenNumber") = "") And Not ParentTableCM.Current("ins_Paybacked") And Not manual
                InvoiceButton.Enabled = True
                ' The refund check uses the date from CaltaVik.Globals.SqlGetdate, not the local
                ' clock. A policy ending today can still be refunded, but one that ended yesterday
                ' cannot.
                RefundButton.Enabled = Not ParentTableCM.Current("ins_Paybacked") And Not manual And ParentTableCM.Current("ins_DateTo").date >= CaltaVik.Globals.SqlGetdate().Date
            End If
            ' Passenger printing is available for any existing row, whatever its price.
            PrintPassangersButton.Enabled = True
        Else
            ' With no row, only the form's own buttons are disabled here; the MdiParent commands
            ' are left as they were.
            LengthenButton.Enabled = False
            RefundButton.Enabled = False
            SetSheetButton.Enabled = False
            InvoiceButton.Enabled = False
            CashReceiptButton.Enabled = False
            PrintPassangersButton.Enabled = False
        End If
        ' The argument order is new, save, modify, delete, print, cancel, followed by a constant
        ' True.
        SetNaviButtons(_NewEnabled, _SaveEnabled, _ModifyEnabled, _DeleteEnabled, _PrintEnabled, _CancelEnabled, True)
    End Sub

    ''' <summary>
    ''' Records the current state of the five buttons in the saved_* fields, then applies the given
    ''' states, which default to all disabled. A second call before RevertAllCommandButtons
    ''' overwrites the saved states with the already disabled ones.
    ''' </summary>
    Private Sub DisableAllCommandButtons(Optional ByVal _SetSheetButton As Boolean = False, Optional ByVal _InvoiceButton As Boolean = False, Optional ByVal _CashReceiptButton As Boolean = False, Optional ByVal _LengthenButton As Boolean = False, Optional ByVal _RefundButton As Boolean = False)
        saved_SetSheetButton = SetSheetButton.Enabled
        saved_InvoiceButton = InvoiceButton.Enabled
        saved_CashReceiptButton = CashReceiptButton.Enabled
        saved_LengthenButton = LengthenButton.Enabled
        saved_RefundButton = RefundButton.Enabled
        SetSheetButton.Enabled = _SetSheetButton
        InvoiceButton.Enabled = _InvoiceButton
        CashReceiptButton.Enabled = _CashReceiptButton
        LengthenButton.Enabled = _LengthenButton
        RefundButton.Enabled = _RefundButton
    End Sub

    ''' <summary>
    ''' Restores the button states recorded by the last DisableAllCommandButtons call.
    ''' </summary>
    Private Sub RevertAllCommandButtons()
        SetSheetButton.Enabled = saved_SetSheetButton
        InvoiceButton.Enabled = saved_InvoiceButton
        CashReceiptButton.Enabled = saved_CashReceiptButton
        LengthenButton.Enabled = saved_LengthenButton
        RefundButton.Enabled = saved_RefundButton

    End Sub


    ''' <summary>
    ''' Adds one istInsuranceDetail row for each reservation passenger that has a date of birth. It
    ''' fills that row's address from the passenger's stored address, and copies the main passenger
    ''' into the policy's client fields. Passengers without a birth date are skipped with a warning,
    ''' and the loop continues with the rest.
    ''' </summary>
    Public Sub ImportReservation(ByVal _res As CaltaVik.ReservationClass)
        MyReservation = _res
        ' A single AvailGrid is reused: ForeignId is reassigned and LoadData is called again for
        ' each passenger.
        Dim av As New CaltaVik.AvailGrid
        For Each row As DataRow In MyReservation.PassengerTable.Rows
            If Not IsDBNull(row("respass_DateOfBirth")) Then
                Dim r As InsurancePolicyDS.istInsuranceDetailRow
                r = DirectCast(InsurancePolicyDS1.istInsuranceDetail.NewRow, InsurancePolicyDS.istInsuranceDetailRow)
                r.insdet_pass_TechId = row("respass_pass_TechId")
                r.insdet_Name = row("respass_Name")
                r.insdet_DateOfBirth = row("respass_DateOfBirth")
                ' Only passengers with a positive TechId have a stored address to load. Others get
                ' a detail row with name and birth date only.
                If row("respass_pass_TechId") > 0 Then
                    av.ForeignId = row("respass_pass_TechId")
                    av.ForeignTable = "istPassenger"
                    av.LoadData()

                    r.insdet_PostCode = av.GetAddress(True, True, True, True).PostCode
                    r.insdet_City = av.GetAddress(True, True, True, True).City
                    r.insdet_Address = av.GetAddress(True, True, True, True).Address
                    r.insdet_country_UniId = av.GetAddress(True, True, True, True).Country
                End If
                ' The row is added before the main-passenger check, so the main passenger also
                ' appears among the detail rows.
                InsurancePolicyDS1.istInsuranceDetail.Rows.Add(r)
                'felıli utast beírjuk a kötvényre, ha majd módosítjuk
                If CBool(row("respass_Main")) Then
                    ParentTableCM.Current("ins_ClientName") = row("respass_Name")
                    ' The client address comes from the AvailGrid data loaded for this same
                    ' passenger a few lines earlier.
                    If row("respass_pass_TechId") > 0 Then
                        ParentTableCM.Current("ins_ClientPostcode") = av.GetAddress(True, True, True, True).PostCode
                        ParentTableCM.Current("ins_ClientCity") = av.GetAddress(True, True, True, True).City
                        ParentTableCM.Current("ins_ClientAddress") = av.GetAddress(True, True, True, True).Address
                        ParentTableCM.Current("ins_ClientCountry_UniId") = av.GetAddress(True, True, True, True).Country
                    End If

                End If
            Else
                ' The warning names the passenger so the user knows which one was left out.
                MsgBox("Az utas importálása sikertelen, mert nincs megadva szül. dátum: " + row("respass_Name"), MsgBoxStyle.Exclamation)
            End If
        Next
        ' Refreshing both currency managers makes the bound controls show the new detail rows and
        ' the changed client fields.
        ParentTableCM.Refresh()
        DetailCM.Refresh()
    End Sub


    ''' <summary>
    ''' Carries a title alongside the message, so the message box caption can differ from the text.
    ''' </summary>
    Private Class InsuranceException : Inherits System.Exception
        Public title As String

        Public Sub New(ByVal msg As String, ByVal _title As String)
            MyBase.New(msg)
            title = _title
        End Sub
    End Class

    ''' <summary>
    ''' The constructor shows the message box immediately, so the user sees it as soon as the
    ''' exception is created.
    ''' </summary>
    Private Class TooMuchFixPriceException : Inherits InsuranceException
        Public Sub New()
            MyBase.New(CaltaVik.Globals.GetMessage(381), CaltaVik.Globals.GetMessage(380))
            MsgBox(Message, MsgBoxStyle.Critical, title)
        End Sub

    End Class

    Private Class TooMuchDailyPriceException : Inherits InsuranceException
        Public Sub New()
            MyBase.New(CaltaVik.Globals.GetMessage(383), CaltaVik.Globals.GetMessage(380))
            MsgBox(Message, MsgBoxStyle.Critical, title)
        End Sub

    End Class

    ''' <summary>
    ''' Fills {1} with the product and {2} with the maximum days in message 385, and marks
    ''' ins_DateFrom with the same text. For example, product "A" with max_days 30 yields the text
    ''' with "A" and "30" filled in.
    ''' </summary>
    Private Class TooLargeDaySpanForProductException : Inherits InsuranceException
        Public Sub New(ByRef form As daldelorInsurancePolicy, ByVal product As String, ByVal max_days As Integer)
            MyBase.New(CaltaVik.Globals.GetMessage(385).Replace("{1}", product).Replace("{2}", max_days.ToString), CaltaVik.Globals.GetMessage(386))
            form.ErrorProvider.SetError(form.ins_DateFrom, CaltaVik.Globals.GetMessage(385).Replace("{1}", product).Replace("{2}", max_days.ToString))
        End Sub
    End Class

    ''' <summary>
    ''' Works like the maximum-span case, but uses message 424 and the minimum day count.
    ''' </summary>
    Private Class TooLittleDaySpanForProductException : Inherits InsuranceException
        Public Sub New(ByRef form As daldelorInsurancePolicy, ByVal product As String, ByVal min_days As Integer)
            MyBase.New(CaltaVik.Globals.GetMessage(424).Replace("{1}", product).Replace("{2}", min_days.ToString), CaltaVik.Globals.GetMessage(386))
            form.ErrorProvider.SetError(form.ins_DateFrom, CaltaVik.Globals.GetMessage(424).Replace("{1}", product).Replace("{2}", min_days.ToString))
        End Sub
    End Class

    ''' <summary>
    ''' Me.Message already holds the formatted text once MyBase.New has run, so the error marker on
    ''' the product field matches the exception message.
    ''' </summary>
    Private Class ProductDeniedForThisDaySpanException : Inherits InsuranceException
        Public Sub New(ByRef form As daldelorInsurancePolicy, ByVal product As String)
            MyBase.New(CaltaVik.Globals.GetMessage(392).Replace("{1}", product), CaltaVik.Globals.GetMessage(386))
            form.ErrorProvider.SetError(form.ins_insprod_UniId, Me.Message)
        End Sub
    End Class

    ''' <summary>
    ''' Fills {2} with the frequency value and marks the start date field.
    ''' </summary>
    Private Class DaySpanFrequencyForProductException : Inherits InsuranceException
        Public Sub New(ByRef form As daldelorInsurancePolicy, ByVal product As String, ByVal freq As Integer)
            MyBase.New(CaltaVik.Globals.GetMessage(476).Replace("{1}", product).Replace("{2}", freq.ToString), CaltaVik.Globals.GetMessage(386))
            form.ErrorProvider.SetError(form.ins_DateFrom, Me.Message)
        End Sub
    End Class

    ''' <summary>
    ''' Uses fixed Hungarian text instead of a GetMessage entry and marks the product selector.
    ''' </summary>
    Private Class TooManyPricesForProductException : Inherits InsuranceException
        Public Sub New(ByRef form As daldelorInsurancePolicy, ByVal product As String)
            MyBase.New("A {1} termékhez megadott árakban átfedés van.".Replace("{1}", product), CaltaVik.Globals.GetMessage(386))
            form.ErrorProvider.SetError(form.ins_insprod_UniId, Me.Message)
        End Sub
    End Class

    ''' <summary>
    ''' Like the overlapping-prices case, it uses fixed text and marks the product selector.
    ''' </summary>
    Private Class NoPricesDefinedForProductException : Inherits InsuranceException
        Public Sub New(ByRef form As daldelorInsurancePolicy, ByVal product As String)
            MyBase.New("A {1} termék áraival probléma van.".Replace("{1}", product), CaltaVik.Globals.GetMessage(386))
            form.ErrorProvider.SetError(form.ins_insprod_UniId, Me.Message)
        End Sub
    End Class


    ''' <summary>
    ''' The addition counterpart of the product day-span checks. It uses message 388 and marks the
    ''' start date field.
    ''' </summary>
    Private Class TooLargeDaySpanForAdditionException : Inherits InsuranceException
        Public Sub New(ByRef form As daldelorInsurancePolicy, ByVal addition As String, ByVal max_days As Integer)
            MyBase.New(CaltaVik.Globals.GetMessage(388).Replace("{1}", addition).Replace("{2}", max_days.ToString), CaltaVik.Globals.GetMessage(386))
            form.ErrorProvider.SetError(form.ins_DateFrom, CaltaVik.Globals.GetMessage(388).Replace("{1}", addition).Replace("{2}", max_days.ToString))
        End Sub
    End Class

    ''' <summary>
    ''' Uses message 389 with the given day count and marks the start date field.
    ''' </summary>
    Private Class TooLittleDaySpanForAdditionException : Inherits InsuranceException
        Public Sub New(ByRef form As daldelorInsurancePolicy, ByVal addition As String, ByVal max_days As Integer)
            MyBase.New(CaltaVik.Globals.GetMessage(389).Replace("{1}", addition).Replace("{2}", max_days.ToString), CaltaVik.Globals.GetMessage(386))
            form.ErrorProvider.SetError(form.ins_DateFrom, CaltaVik.Globals.GetMessage(389).Replace("{1}", addition).Replace("{2}", max_days.ToString))
        End Sub
    End Class


    ''' <summary>
    ''' Like the price exceptions, it shows a critical message box with caption message 380 as soon
    ''' as it is created.
    ''' </summary>
    Private Class NoEuSignedAdditionException : Inherits InsuranceException
        Public Sub New(ByRef form As daldelorInsurancePolicy)
            MyBase.New(CaltaVik.Globals.GetMessage(390), CaltaVik.Globals.GetMessage(380))
            MsgBox(Message, MsgBoxStyle.Critical, title)

        End Sub
    End Class

    Private Class NoChildSignedAdditionException : Inherits InsuranceException
        Public Sub New(ByRef form As daldelorInsurancePolicy)
            MyBase.New(CaltaVik.Globals.GetMessage(391), CaltaVik.Globals.GetMessage(380))
            MsgBox(Message, MsgBoxStyle.Critical, title)
        End Sub
    End Class

    Private Class AutoExtraLimitException : Inherits InsuranceException
        Public Sub New(ByRef form As daldelorInsurancePolicy)
            MyBase.New(CaltaVik.Globals.GetMessage(425), CaltaVik.Globals.GetMessage(380))
            MsgBox(Message, MsgBoxStyle.Critical, title)

        End Sub
    End Class

    Private Class EubAutoAndEuConflictException : Inherits InsuranceException
        Public Sub New(ByRef form As daldelorInsurancePolicy)
            MyBase.New(CaltaVik.Globals.GetMessage(458), CaltaVik.Globals.GetMessage(380))
            MsgBox(Message, MsgBoxStyle.Critical, title)

        End Sub
    End Class

    ''' <summary>
    ''' The delegate's signature passes the affected policy's ins_UniId as an Integer.
    ''' </summary>
    Public Delegate Sub AfterPolicyModifiedDelegate(ByVal ins_UniId As Integer)

#End Region

End Class
