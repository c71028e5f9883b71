' Helper routines for the payment form reconfigure the screen and keep its amounts consistent when
' the payment mode, a currency or an amount field changes. SetApparence picks which group boxes,
' cash register controls and buttons are visible or enabled for the selected PaymentMode.
' SetCurrency fills the two exchange rate fields from _CurrRateTable and sets the display format
' of each amount field. SetDetailedFields hides conversion columns whose currency repeats an
' earlier one, recording this in Curr, CurrVisible, PriceBaseVisible and PriceHUF1Visible.
' SzamolHUF and SzamolArfolyam recompute amounts from rates or rates from amounts, and Arfolyam
' reads the visibility flags to choose which rate to return.
Imports System.Data.SqlClient
Imports C1.Win.C1Input
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports Base.Kernel
Imports Base.Kernel.Common
Imports Base.Kernel.Security

Partial Public Class daldelorFinanceTool
    Inherits CaltaVik.DataForm

#Region "Segédfüggvények"

    ''' <summary>
    ''' Callback signature carrying the payment date, an amount and whether a cash receipt was
    ''' produced.
    ''' </summary>
    Public Delegate Sub InvoiceAfterPayedDelegate(ByVal PayDate As DateTime, ByVal Currency As Decimal, Byval CashReceiptGenerated As boolean)

    ''' <summary>
    ''' Every branch sets the three group boxes and the cash register pair explicitly, so their
    ''' state depends only on the current mode and caller. SetCashReceiptButtonState runs for modes
    ''' 1, 3, 4, 5, 9 and 10 but not for Bank or unknown modes, where the receipt button is only
    ''' disabled when called from daldelorReservation.
    ''' </summary>
    Private Sub SetApparence()

        ' A pénztár megjelenesek beállítása:
        InvoiceBTN.Visible = (_CallFormName = "daldelorReservation")
        ' Sum and Percent are re-enabled first because a bank transfer from daldelorReservation locks
        ' them. Without this they would stay locked after switching modes.
        Sum.Enabled = True
        Percent.Enabled = True
        ' PaymentMode.SelectedValue is compared with integer codes; modes 5 and 9 show the same
        ' controls as credit card.
        Select Case PaymentMode.SelectedValue
            Case 1  ' Cash
                BankGB.Visible = False
                TokenGB.Visible = False
                CreditCardGB.Visible = False

                CashRegisterL.Visible = True
                CashRegister.Visible = True
                CashReceiptBTN.Text = "Bizonylat"
                DetailedPanel.Visible = True
                SetCashReceiptButtonState()
            Case 2  ' Bank
                ' Bank details are shown only when the screen is not called from daldelorReservation.
                BankGB.Visible = CType(_CallFormName <> "daldelorReservation", Boolean)
                TokenGB.Visible = False
                CreditCardGB.Visible = False
                ' Each switch to Bank clears any bank receipt date entered earlier.
                cashrec_BankReceiptDate.Value = DBNull.Value
                CashRegisterL.Visible = True
                CashRegister.Visible = True
                CashReceiptBTN.Text = "Mentés"
                DetailedPanel.Visible = True
                If (_CallFormName = "daldelorReservation") Then
                    CashReceiptBTN.Enabled = False
                    Sum.Enabled = False
                    Percent.Enabled = False
                End If
                ' The invoice button is disabled only when ReservationType is 4 and the invoice
                ' type is 1 or 2; IIf yields 0 or 1 and CType turns it into False or True.
                ' Example: ReservationType 4 with inv_invtype_UniId 2 gives 0, so the button is
                ' disabled.
                InvoiceBTN.Enabled = CType(IIf((_FinanceToolInitClass.ReservationType = 4 And (inv_invtype_UniId = 1 Or inv_invtype_UniId = 2)), 0, 1), Boolean)
            Case 3  ' Token
                BankGB.Visible = False
                TokenGB.Visible = True
                CreditCardGB.Visible = False
                CashRegisterL.Visible = True
                CashRegister.Visible = True
                CashReceiptBTN.Text = "Bizonylat"
                DetailedPanel.Visible = True
                SetCashReceiptButtonState()
            Case 4  ' Credit Card
                BankGB.Visible = False
                TokenGB.Visible = False
                CreditCardGB.Visible = True
                CashRegisterL.Visible = True
                CashRegister.Visible = True
                CashReceiptBTN.Text = "Bizonylat"
                DetailedPanel.Visible = True
                SetCashReceiptButtonState()
            Case 5  ' Voucher
                BankGB.Visible = False
                TokenGB.Visible = False
                CreditCardGB.Visible = True
                CashRegisterL.Visible = True
                CashRegister.Visible = True
                CashReceiptBTN.Text = "Bizonylat"
                DetailedPanel.Visible = True
                SetCashReceiptButtonState()
            Case 9  ' Barion
                BankGB.Visible = False
                TokenGB.Visible = False
                CreditCardGB.Visible = True
                CashRegisterL.Visible = True
                CashRegister.Visible = True
                CashReceiptBTN.Text = "Bizonylat"
                DetailedPanel.Visible = True
                SetCashReceiptButtonState()
            Case 10  ' Tétel nyilvántartás
                BankGB.Visible = False
                TokenGB.Visible = False
                CreditCardGB.Visible = False
                CashRegisterL.Visible = False
                CashRegister.Visible = False
                CashReceiptBTN.Text = "Nyilvántartás"
                DetailedPanel.Visible = True
                ' Item registration hides the invoice button entirely, overriding the caller-based
                ' visibility set at the top.
                InvoiceBTN.Visible = False
                SetCashReceiptButtonState()
            ' Any unrecognised mode hides the whole detail panel and the cash register selector.
            Case Else
                BankGB.Visible = False
                TokenGB.Visible = False
                CreditCardGB.Visible = False
                CashRegisterL.Visible = False
                CashRegister.Visible = False
                DetailedPanel.Visible = False
                If (_CallFormName = "daldelorReservation") Then
                    CashReceiptBTN.Enabled = False
                End If
                InvoiceBTN.Enabled = CType(IIf((_FinanceToolInitClass.ReservationType = 4 And (inv_invtype_UniId = 1 Or inv_invtype_UniId = 2)), 0, 1), Boolean)
        End Select
    End Sub

    ' Egységesíti a devizanemeket:

    Private Sub SetCurrency()
        Dim myRows As DataRow() = Nothing
        Dim baseRows As DataRow() = Nothing

        ' Only the listed modes refresh the rates; for any other mode the rate fields keep their
        ' earlier values, while the formats below are still updated.
        Select Case PaymentMode.SelectedValue
            Case 1, 2, 3, 4, 5, 9, 10    ' A pénztárgéppel nyugtázott tételek: ugyan abban kell lenniük!
                myRows = _CurrRateTable.Select("currrate_curr_UniId=" + CurrencySum.SelectedValue.ToString())
                baseRows = _CurrRateTable.Select("currrate_curr_UniId=" + CurrencyBase4.SelectedValue.ToString())
                If (myRows.Length > 0) Then
                    Dim baseRow As Object = myRows(0)
                    ' The rate is currrate_Rate divided by currrate_Amount, rounded to six
                    ' decimals. For example, Rate 250 for Amount 100 gives 2.5. With no matching
                    ' row the rate falls back to 1.
                    CurrencyRateHUF.Value = Math.Round(baseRow("currrate_Rate")/baseRow("currrate_Amount"), 6)
                    CurrencyRateHUF.Enabled = True
                Else
                    CurrencyRateHUF.Value = 1
                    CurrencyRateHUF.Enabled = True
                End If
                ' CurrencyRateValuta is the cross rate between the payment currency and the base
                ' currency CurrencyBase4, found by dividing their per-unit rates. For example,
                ' rates of 400 and 1 give 400. If either row is missing, the cross rate is 1.
                If (myRows.Length > 0 And baseRows.Length > 0) Then
                    Dim baseRow As Object = myRows(0)
                    CurrencyRateValuta.Value = Math.Round(baseRow("currrate_Rate")/baseRow("currrate_Amount"), 6)
                    baseRow = baseRows(0)
                    CurrencyRateValuta.Value = CurrencyRateValuta.Value/Math.Round(baseRow("currrate_Rate")/baseRow("currrate_Amount"), 6)
                    CurrencyRateValuta.Enabled = True
                Else
                    CurrencyRateValuta.Value = 1
                    CurrencyRateValuta.Enabled = True
                End If
        End Select

        ' Currency id 1 is shown without decimals and every other currency with two; the same rule
        ' is applied below to each amount field paired with its currency selector.
        Select Case CurrencySum.SelectedValue
            Case 1
                Sum.CustomFormat = "#####,####0"
            Case Else
                Sum.CustomFormat = "#####,####0.#0"
        End Select

        Select Case CurrencyBase1.SelectedValue
            Case 1
                PriceSum.CustomFormat = "#####,####0"
            Case Else
                PriceSum.CustomFormat = "#####,####0.#0"
        End Select

        Select Case CurrencyBase2.SelectedValue
            Case 1
                Payed.CustomFormat = "#####,####0"
            Case Else
                Payed.CustomFormat = "#####,####0.#0"
        End Select

        Select Case CurrencyBase3.SelectedValue
            Case 1
                Remainder.CustomFormat = "#####,####0"
            Case Else
                Remainder.CustomFormat = "#####,####0.#0"
        End Select

        Select Case CurrencyBase4.SelectedValue
            Case 1
                PriceBase.CustomFormat = "#####,####0"
            Case Else
                PriceBase.CustomFormat = "#####,####0.#0"
        End Select

        Select Case InvoiceCurrency.SelectedValue
            Case 1
                InvoiceSum.CustomFormat = "#####,####0"
            Case Else
                InvoiceSum.CustomFormat = "#####,####0.#0"
        End Select
    End Sub


    ' Beállítja a Részletező kompet aktíve-inaktív státuszát:

    Private Sub SetDetailedFields()
        ' Modes outside this list leave all detail controls unchanged.
        If ((PaymentMode.SelectedValue = 1) Or (PaymentMode.SelectedValue = 2) Or (PaymentMode.SelectedValue = 3) Or (PaymentMode.SelectedValue = 4) Or (PaymentMode.SelectedValue = 5) Or (PaymentMode.SelectedValue = 9) Or (PaymentMode.SelectedValue = 10)) Then
            Curr(0) = CType(CurrencySum.SelectedValue, Integer)
            ' The selected register must have a row in _CashRegisterTable, otherwise indexing (0)
            ' throws.
            Curr(1) = CType(_CashRegisterTable.Select("cashreg_UniId=" + CashRegister.SelectedValue.ToString())(0).Item("cashreg_curr_UniId"), Integer)
            ' All conversion controls are shown first, so the loop below only has to hide repeats.
            PriceBase.Visible = True
            PriceBaseVisible = True
            CurrencyBase4.Visible = True
            PriceHUF1.Visible = True
            PriceHUF1Visible = True
            FormLabel.Visible = True
            CurrencyRateValuta.Visible = True
            HUFLabel.Visible = True
            HUFLBL.Visible = True
            CurrencyRateHUF.Visible = True
            CurrVisible(0) = True
            CurrVisible(1) = True
            CurrVisible(2) = True
            CurrVisible(3) = True
            Dim i, j As Byte
            ' Each pair with j greater than i is compared, and when currency j equals an earlier
            ' one, column j is redundant and hidden. For example, Curr(0)=Curr(2) hides the base
            ' amount, its currency selector and the cross-rate field, and resets PriceBase to 0.
            ' Index 0 is never hidden.
            For i = 0 To 3
                For j = i To 3
                    If (i <> j) And (Curr(i) = Curr(j)) Then
                        Select Case j
                            Case 1
                                CurrVisible(1) = False
                            Case 2
                                PriceBase.Visible = False
                                PriceBaseVisible = False
                                PriceBase.Value = 0
                                CurrencyBase4.Visible = False
                                FormLabel.Visible = False
                                CurrencyRateValuta.Visible = False
                                CurrVisible(2) = False
                            Case 3
                                PriceHUF1.Visible = False
                                PriceHUF1Visible = False
                                PriceHUF1.Value = 0
                                HUFLabel.Visible = False
                                HUFLBL.Visible = False
                                CurrencyRateHUF.Visible = False
                                CurrVisible(3) = False
                        End Select
                    End If
                Next
            Next
            ' Cash payments never show the forint conversion column, whatever the currencies.
            If PaymentMode.SelectedValue = 1 Then
                PriceHUF1.Visible = False
                PriceHUF1Visible = False
                HUFLabel.Visible = False
                HUFLBL.Visible = False
                CurrencyRateHUF.Visible = False
            End If
        End If
    End Sub


    ' A visszaküldött érték "előjelének" megfordítása, ha a utalás, majd vissza
    ' Ugyanez fordítva, ha -1:

    Private Function SetSign(ByVal Value As Decimal) As Decimal
        ' Cash and token amounts are always positive. For the other listed modes the sign flips
        ' only when called from daldelorSupplier. Any other mode falls through and returns 0.
        Select Case PaymentMode.SelectedValue
            Case 1, 3
                Return Math.Abs(Value)
            Case 2, 4, 5, 9, 10
                If (_CallFormName = "daldelorSupplier") Then
                    Return (-1 * Value)
                Else
                    Return Value
                End If
            Case Else
        End Select
    End Function

    ''' <summary>
    ''' Returns -1, 0 or 1 for the amount after SetSign. For example, Sum -500 gives 1 in cash, and
    ''' also 1 in bank mode from daldelorSupplier, because the sign is flipped there.
    ''' </summary>
    Private Function SignOfSumValue() As Int16
        Return Math.Sign(SetSign(CType(Sum.Value, Decimal)))
    End Function

    ' Forint érték számítása és megjelenítése:
    ' Ha az árfolyam inputos változik, akkor a Forint érték szorzó művelet alapján számítandó ki.
    Private Sub SzamolHUF(ByVal LeaveObject As Object)
        ' Each flag is True when its field is hidden or zero, meaning it may be overwritten with a
        ' computed value.
        Dim SumValue As Boolean
        Dim PB As Boolean
        Dim PH As Boolean
        If Sum.Visible Then
            SumValue = CType((Sum.Value = 0), Boolean)
        Else
            SumValue = True
        End If
        If PriceBase.Visible Then
            PB = CType((PriceBase.Value = 0), Boolean)
        Else
            PB = True
        End If
        If PriceHUF1.Visible Then
            PH = CType((PriceHUF1.Value = 0), Boolean)
        Else
            PH = True
        End If

        ' Values are written only into empty fields, and the branch is chosen by the control the
        ' user just left, so typed amounts survive. Leaving Sum or a rate fills both converted
        ' amounts from Sum. For example, Sum 100 with both rates 400 and base currency 1 gives
        ' PriceBase 40000 and PriceHUF1 40000.
        If ((PB And PH And ((LeaveObject.Name = "Sum") Or (LeaveObject.Name = "CurrencyRateValuta") Or (LeaveObject.Name = "CurrencyRateHUF")))) Then
            ' Currency id 1 amounts are rounded to whole units, matching the no-decimal format set
            ' in SetCurrency.
            If ((CurrencyBase4.SelectedValue = 1)) Then
                PriceBase.Value = Math.Round(Sum.Value*CurrencyRateValuta.Value, 0)
            Else
                PriceBase.Value = (Sum.Value*CurrencyRateValuta.Value)
            End If
            PriceHUF1.Value = Math.Round(Sum.Value*CurrencyRateHUF.Value, 0)
        ElseIf (SumValue And PH And LeaveObject.Name = "PriceBase") Then
            If (CurrencySum.SelectedValue = 1) Then
                Sum.Value = Math.Round(PriceBase.Value/CurrencyRateValuta.Value, 0)
            Else
                Sum.Value = (PriceBase.Value/CurrencyRateValuta.Value)
            End If
            PriceHUF1.Value = Math.Round(Sum.Value*CurrencyRateHUF.Value, 0)
        ElseIf (SumValue And PB And (LeaveObject.Name = "PriceHUF1")) Then
            If (CurrencySum.SelectedValue = 1) Then
                Sum.Value = Math.Round(PriceHUF1.Value/CurrencyRateHUF.Value, 0)
            Else
                Sum.Value = (PriceHUF1.Value/CurrencyRateHUF.Value)
            End If
            PriceBase.Value = IIf(CurrencyBase4.SelectedValue = 1, Math.Round(Sum.Value*CurrencyRateValuta.Value, 0), Sum.Value*CurrencyRateValuta.Value)
        End If
    End Sub

    ' Árfolyam számolása és megjelenítése
    ' Ha a forint vagy a bázis valuta mezőben változik a érték, akkor az árfolyamot kell korrigálni!
    Private Sub SzamolArfolyam()
        ' Rates are recomputed only when both amounts are positive, which also keeps Sum from
        ' being a zero divisor. For example, PriceBase 40000 and Sum 100 give a cross rate of 400.
        ' Zero or negative amounts leave the rates unchanged.
        If (PriceBase.Value > 0 And Sum.Value > 0) Then
            CurrencyRateValuta.Value = CDbl(PriceBase.Value/Sum.Value)
        End If
        If (Sum.Value > 0 And PriceHUF1.Value > 0) Then
            CurrencyRateHUF.Value = CDbl(PriceHUF1.Value/Sum.Value)
        End If
    End Sub

    ' Aktuális árfolyam kiszámítása és visszaadása

    Private Function Arfolyam() As Double
        ' The result starts at 1, and the four independent checks below pick the rate from the
        ' visibility flags set by SetDetailedFields; exactly one flag combination matches.
        Arfolyam = 1
        If Not PriceBaseVisible And Not PriceHUF1Visible Then
            ' With no conversion column shown, the rate is read from the database: the active rate
            ' row of the payment currency, rate per unit cast to two decimals.
            Arfolyam = CType(CaltaVik.Globals.ExecuteScalar("SELECT CAST(currrate_Rate/currrate_Amount AS decimal(5,2)) AS currrate_Rate FROM istCurrencyRate WHERE currrate_sysactive=1 AND currrate_curr_UniId=" + CInt(CurrencySum.SelectedValue).ToString(), Nothing, False), Double)

        End If
        If PriceBaseVisible And Not PriceHUF1Visible Then
            ' For currency id 1 the cross rate is inverted, and a zero rate is first set to 1 in
            ' the control itself so the division cannot fail. For example, a cross rate of 0.0025
            ' returns 400.
            If (CurrencySum.SelectedValue = 1) Then
                If (CurrencyRateValuta.Value = 0) Then
                    CurrencyRateValuta.Value = 1
                End If
                Arfolyam = CType(1/CurrencyRateValuta.Value, Double)
            Else
                Arfolyam = CType(CurrencyRateValuta.Value, Double)
            End If

        End If
        If Not PriceBaseVisible And PriceHUF1Visible Then
            Arfolyam = CType(CurrencyRateHUF.Value, Double)
        End If
        ' With both columns shown, the rate is the forint amount per base unit, and a zero
        ' PriceBase is set to 1 on screen before dividing. For example, PriceHUF1 40000 and
        ' PriceBase 100 give 400.
        If PriceBaseVisible And PriceHUF1Visible Then
            If (PriceBase.Value = 0) Then
                PriceBase.Value = 1
            End If
            Arfolyam = CType(PriceHUF1.Value/PriceBase.Value, Double)
        End If
        ' A zero result from any branch is replaced by 1, so the function never returns 0.
        If Arfolyam = 0 Then
            Arfolyam = 1
        End If
    End Function

#End Region

End Class
