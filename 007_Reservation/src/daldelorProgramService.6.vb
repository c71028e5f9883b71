' Prices one service row on the program-service form in one of two modes: in gross mode the user
' enters the gross price and the margin, and VAT and net are derived from it; in supply mode net
' is converted from the supplier price through currency rates, and the margin is gross minus net.
' Checkbox handlers switch which inputs can be edited and reset the others, and Validated handlers
' call CalculatePrice. The selected price currency sets both the display formats and RoundDigit,
' which CalculatePrice uses. Most edit handlers act only while ServicePrice_State is AddNew or
' Modify. Multiply copies the current price row into date-shifted rows.
Imports System.Data.SqlClient
Partial Public Class daldelorProgramService
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

#End Region


#Region " Variables "
 
 
#End Region

#Region " Calculate price Methods"
  ''' <summary>
  ''' Mixes control values with values read back from ServicePriceCM.Current, so each result depends
  ''' on what the bound row held when the method ran.
  ''' </summary>
  Private Sub CalculatePrice()
    If servprice_Gross.Checked = True Then

      'Marxa
      If servprice_MarginPercentBit.Checked = True Then n_servprice_Margin.Value = Math.Round(CDbl(n_servprice_PriceGross.Value) * Convert.ToDouble(n_servprice_MarginPercent.Value) / 100, RoundDigit)

      ' For packages, VAT is charged only on the margin, at the rate of the service row flagged
      ' realserv_Margin = 1. Example: gross 1000, margin 200, vat_Multiply 0.27, RoundDigit 2
      ' gives net 800 and VAT 200 - 200/1.27 = 42.52.
      If RealServRow.pretence_Package = True Then
        ' Needs at least one row with realserv_Margin = 1, because indexing an empty Select result
        ' throws. RealServRow keeps pointing at that row after this method returns.
        RealServRow = CType(ProgramServiceDS.istRealizeService.Select("realserv_Margin = 1")(0), ProgramServiceDS.istRealizeServiceRow)
        n_servprice_PriceNet.Value = ServicePriceCM.Current("servprice_PriceGross") - ServicePriceCM.Current("servprice_Margin")
        n_servprice_PriceVat.Value = Math.Round(ServicePriceCM.Current("servprice_Margin") - ServicePriceCM.Current("servprice_Margin") / (RealServRow.vat_Multiply + 1), RoundDigit)
      Else
        ' Without a package, VAT is taken out of the gross price. Example: gross 1270 and
        ' vat_Multiply 0.27 give VAT 1270 - 1000 = 270 and net 1000.
        n_servprice_PriceVat.Value = Math.Round(ServicePriceCM.Current("servprice_PriceGross") - ServicePriceCM.Current("servprice_PriceGross") / (RealServRow.vat_Multiply + 1), RoundDigit)
        n_servprice_PriceNet.Value = ServicePriceCM.Current("servprice_PriceGross") - n_servprice_PriceVat.Value
      End If


    ElseIf servprice_Supply.Checked = True Then

      'Netto Ar
      Select Case n_servprice_pricecurr_UniId.SelectedValue
        ' When the supplier currency equals the price currency, the supplier price becomes net
        ' unchanged.
        Case n_servprice_supplycurr_UniId.SelectedValue
          n_servprice_PriceNet.Value = n_servprice_SupplyPrice.Value
        ' Reached when the price currency is 1 and the supplier currency differs. Net is the
        ' supplier price times its rate, so 100 at a rate of 380 gives 38000.
        Case 1

          ' With no supplier rate, net is set to 0 and message 373 warns the user.
          If IsDBNull(n_servprice_SupplyPriceCurrencyRate.Value) = True Then
            n_servprice_PriceNet.Value = Math.Round(n_servprice_SupplyPrice.Value * 0, RoundDigit)
            MsgBox(CaltaVik.Globals.GetMessage(373), MsgBoxStyle.Exclamation, "Program szolgáltatások")
          Else
            n_servprice_PriceNet.Value = Math.Round(n_servprice_SupplyPrice.Value * n_servprice_SupplyPriceCurrencyRate.Value, RoundDigit)
          End If

        ' The price and supplier currencies differ and the price currency is not 1.
        Case Else
          If n_servprice_pricecurr_UniId.SelectedValue = 1 Then
            n_servprice_PriceNet.Value = Math.Round(n_servprice_SupplyPrice.Value / CaltaVik.Globals.ExecuteScalar("SELECT currrate_Rate FROM istCurrencyRate WHERE currrate_SysActive = 1 AND currrate_curr_UniId = " & CLng(Me.n_servprice_pricecurr_UniId.SelectedValue).ToString, Nothing, False), RoundDigit)
          Else

            If IsDBNull(n_servprice_SupplyPriceCurrencyRate.Value) = True Then
              n_servprice_PriceNet.Value = Math.Round(n_servprice_SupplyPrice.Value * 0, RoundDigit)
              MsgBox(CaltaVik.Globals.GetMessage(373), MsgBoxStyle.Exclamation, "Program szolgáltatások")
            Else
              ' Converts through currency 1: supplier price times the supplier rate, divided by
              ' the active rate of the price currency. Example: 100 × 400 / 380 = 105.26 at
              ' RoundDigit 2.
              n_servprice_PriceNet.Value = Math.Round(n_servprice_SupplyPrice.Value * n_servprice_SupplyPriceCurrencyRate.Value / CaltaVik.Globals.ExecuteScalar("SELECT currrate_Rate FROM istCurrencyRate WHERE currrate_SysActive = 1 AND currrate_curr_UniId = " & CLng(Me.n_servprice_pricecurr_UniId.SelectedValue).ToString, Nothing, False), RoundDigit)
            End If

          End If
      End Select

      'Maxa
      If RealServRow.pretence_Package = True Then
        ' In supply mode the margin is whatever remains of gross above the converted net. In the
        ' non-package branch below, VAT is added on top of net instead, so a net of 1000 at 0.27
        ' gives 270.
        n_servprice_Margin.Value = n_servprice_PriceGross.Value - n_servprice_PriceNet.Value
        ' Same precondition as the gross branch: a row with realserv_Margin = 1 must exist.
        RealServRow = CType(ProgramServiceDS.istRealizeService.Select("realserv_Margin = 1")(0), ProgramServiceDS.istRealizeServiceRow)
        'Áfa
        n_servprice_PriceVat.Value = Math.Round(ServicePriceCM.Current("servprice_Margin") - ServicePriceCM.Current("servprice_Margin") / (RealServRow.vat_Multiply + 1), RoundDigit)
      Else
        'Áfa
        n_servprice_PriceVat.Value = Math.Round(ServicePriceCM.Current("servprice_PriceNet") * RealServRow.vat_Multiply, RoundDigit)
      End If
    End If

  End Sub

#End Region

#Region " Gross Methods "



  ''' <summary>
  ''' Gross mode makes the gross price editable and net read-only. The margin is entered either as
  ''' an amount or as a percent, depending on servprice_MarginPercentBit.
  ''' </summary>
  Private Sub servprice_Gross_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles servprice_Gross.CheckedChanged

    If ServicePrice_State = CaltaVik.Enums.FormStates.AddNew Or ServicePrice_State = CaltaVik.Enums.FormStates.Modify Then
      If servprice_Gross.Checked = True Then

        n_servprice_PriceGross.Enabled = True
        n_servprice_PriceNet.Enabled = False
        servprice_MarginPercentBit.Enabled = True
        n_servprice_Margin.Enabled = Not servprice_MarginPercentBit.Checked
        n_servprice_MarginPercent.Enabled = servprice_MarginPercentBit.Checked

        ' The percentage discount is reset whenever gross mode is chosen.
        servprice_PricePercent.Text = 0 'Százalékos kedvezmény 0-ra állitása

      End If
    End If
  End Sub

  ''' <summary>
  ''' Supply mode derives net and the margin, so their inputs are locked and their old values
  ''' cleared.
  ''' </summary>
  Private Sub servprice_supply_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles servprice_Supply.CheckedChanged
    If ServicePrice_State = CaltaVik.Enums.FormStates.AddNew Or ServicePrice_State = CaltaVik.Enums.FormStates.Modify Then
      If servprice_Supply.Checked = True Then

        n_servprice_PriceGross.Enabled = True
        ' Unchecking here raises servprice_MarginPercentBit_CheckedChanged. In an edit state that
        ' handler zeroes the margin percent and runs CalculatePrice, which already takes the
        ' supply branch, before the fields below are reset.
        servprice_MarginPercentBit.Checked = False
        servprice_MarginPercentBit.Enabled = False
        n_servprice_Margin.Enabled = False
        n_servprice_Margin.Value = 0
        n_servprice_PriceVat.Value = 0
        n_servprice_PriceNet.Enabled = False
        n_servprice_PriceNet.Value = 0

        servprice_PricePercent.Value = 0 'Százalékos kedvezmény 0-ra állitása

      End If
    End If
  End Sub

  ''' <summary>
  ''' Only one of margin amount and margin percent stays editable. The other is zeroed, and the
  ''' price is recalculated right away.
  ''' </summary>
  Private Sub servprice_MarginPercentBit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles servprice_MarginPercentBit.CheckedChanged

    If ServicePrice_State = CaltaVik.Enums.FormStates.AddNew Or ServicePrice_State = CaltaVik.Enums.FormStates.Modify Then
      If servprice_MarginPercentBit.Checked = True Then
        n_servprice_Margin.Value = 0
        n_servprice_Margin.Enabled = False
        n_servprice_MarginPercent.Enabled = True
        n_servprice_MarginPercent.Focus()
      Else
        n_servprice_MarginPercent.Value = 0
        n_servprice_MarginPercent.Enabled = False
        n_servprice_Margin.Enabled = True
        n_servprice_Margin.Focus()
      End If
      'Rekord frisítése
      CalculatePrice()
    Else
      Exit Sub
    End If
  End Sub

#End Region

#Region " Currency Methods"


  ''' <summary>
  ''' SelectedValue can be Nothing, which is why it is checked first. Currency 1 is shown without
  ''' decimals and rounded to 0 digits, and other currencies get two decimals. RoundDigit then
  ''' drives every Math.Round in CalculatePrice.
  ''' </summary>
  Private Sub n_servprice_pricecurr_UniId_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n_servprice_pricecurr_UniId.SelectedValueChanged
    If Not IsNothing(n_servprice_pricecurr_UniId.SelectedValue) Then
      If n_servprice_pricecurr_UniId.SelectedValue = 1 Then

        n_servprice_PriceGross.CustomFormat = "#######,##0"
        n_servprice_Margin.CustomFormat = "#######,##0"
        n_servprice_PriceVat.CustomFormat = "#######,##0"
        n_servprice_PriceNet.CustomFormat = "#######,##0"
        n_servprice_Brokerage.CustomFormat = "#######,##0"
        RoundDigit = 0
      Else
        n_servprice_PriceGross.CustomFormat = "#####,####0.#0"
        n_servprice_Margin.CustomFormat = "#####,####0.#0"
        n_servprice_PriceVat.CustomFormat = "#####,####0.#0"
        n_servprice_PriceNet.CustomFormat = "#####,####0.#0"
        n_servprice_Brokerage.CustomFormat = "#####,####0.#0"
        RoundDigit = 2
      End If
    End If
  End Sub

  ''' <summary>
  ''' The supplier rate can be edited only for a supplier currency other than 1, and the supplier
  ''' price format follows the same split as the price currency.
  ''' </summary>
  Private Sub n_servprice_supplycurr_UniId_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n_servprice_supplycurr_UniId.SelectedValueChanged
    If Not IsNothing(n_servprice_supplycurr_UniId.SelectedValue) Then

      If n_servprice_supplycurr_UniId.SelectedValue = 1 Then
        n_servprice_SupplyPrice.CustomFormat = "#######,##0"
        n_servprice_SupplyPriceCurrencyRate.Enabled = False
      Else
        n_servprice_SupplyPrice.CustomFormat = "#####,####0.#0"
        n_servprice_SupplyPriceCurrencyRate.Enabled = True
      End If

      ' Each change of supplier currency reloads the active rate from istCurrencyRate and replaces
      ' any rate typed by hand.
      n_servprice_SupplyPriceCurrencyRate.Value = CaltaVik.Globals.ExecuteScalar("SELECT currrate_Rate FROM istCurrencyRate WHERE currrate_SysActive = 1 AND currrate_curr_UniId = " & CLng(n_servprice_supplycurr_UniId.SelectedValue).ToString, Nothing, False)

    End If
  End Sub

#End Region

#Region " Brokerage Spin "

  Private Sub n_servprice_brokzonename_UniId_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n_servprice_brokzonename_UniId.SelectedValueChanged
    If Not IsNothing(n_servprice_brokzonename_UniId.SelectedValue) And (ServicePrice_State = CaltaVik.Enums.FormStates.AddNew Or ServicePrice_State = CaltaVik.Enums.FormStates.Modify) Then
   
    End If
  End Sub


  ''' <summary>
  ''' Switches brokerage between an amount and a percent, zeroing the unused one. No price
  ''' recalculation follows.
  ''' </summary>
  Private Sub servprice_BrokeragePercentBit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles servprice_BrokeragePercentBit.CheckedChanged
    If ServicePrice_State = CaltaVik.Enums.FormStates.AddNew Or ServicePrice_State = CaltaVik.Enums.FormStates.Modify Then
      If servprice_BrokeragePercentBit.Checked = True Then
        n_servprice_Brokerage.Enabled = False
        n_servprice_Brokerage.Value = 0
        n_servprice_BrokeragePercent.Enabled = True
        n_servprice_BrokeragePercent.Focus()
      Else
        n_servprice_BrokeragePercent.Enabled = False
        n_servprice_BrokeragePercent.Value = 0
        n_servprice_Brokerage.Enabled = True
        n_servprice_Brokerage.Focus()
      End If
    End If
  End Sub
#End Region

#Region "ServicePriceCM"

  'ServicePriceCM
  '------------------------------------------------------------------------------------------------
  Private Sub MultipleBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultipleBTN.Click
    ' The dialog receives this form and is shown modally.
    Dim MultiplyForm As New istMultiply(Me)
    MultiplyForm.ShowDialog()
  End Sub

  ''' <summary>
  ''' Adds NumberOfTurn copies of the current price row, where copy i has both dates moved by
  ''' Frequent × i days. Example: Frequent 7 and NumberOfTurn 3 give copies 7, 14 and 21 days later.
  ''' </summary>
  Public Sub Multiply(ByVal NumberOfTurn As Int16, ByVal Frequent As Int16)

    ' Captured before AddNew, because AddNew moves Current to the new empty row.
    Dim CurrentServPriceRowView As DataRowView = CType(ServicePriceCM.Current, DataRowView)
    Dim i, j As Int16

    For i = 1 To NumberOfTurn
      ServicePriceCM.AddNew()

      ' Copies columns from index 3 onward, so columns 0 to 2 keep whatever the new row was given.
      For j = 3 To ProgramServiceDS.istServicePrice.Columns.Count - 1
        ServicePriceCM.Current(j) = CurrentServPriceRowView(j)
      Next

      ServicePriceCM.Current("servprice_DateFrom") = CDate(CurrentServPriceRowView("servprice_DateFrom")).AddDays(Frequent * i)
      ServicePriceCM.Current("servprice_DateTo") = CDate(CurrentServPriceRowView("servprice_DateTo")).AddDays(Frequent * i)


      ' Commits each copy before the next AddNew starts another row.
      ServicePriceCM.EndCurrentEdit()
    Next
  End Sub


#End Region

#Region " General Methods"


  ''' <summary>
  ''' Clamps numeric text to the control's range before writing it to the bound column. Example: a
  ''' maximum of 100 and typed 150 store 100. Text that is not numeric resets both the control and
  ''' the column to Minimum.
  ''' </summary>
  Public Sub NumericUpDownTextChange(ByVal Control As NumericUpDown, ByVal ColumnName As String)
    If ServicePrice_State = CaltaVik.Enums.FormStates.AddNew Or ServicePrice_State = CaltaVik.Enums.FormStates.Modify Then

      If IsNumeric(Control.Text) Then

        If CDbl(Control.Text) > Convert.ToDouble(Control.Maximum) Then
          Control.Text = Control.Maximum.ToString
        End If
        If CDbl(Control.Text) < Convert.ToDouble(Control.Minimum) Then
          Control.Text = Control.Minimum.ToString
        End If

        ServicePriceCM.Current(ColumnName) = CDbl(Control.Text)
      Else
        Control.Text = Control.Minimum.ToString
        ServicePriceCM.Current(ColumnName) = Control.Minimum
      End If
    Else
      Exit Sub
    End If
  End Sub

  Private Sub ServicePriceGrid_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ServicePriceGrid.CurrentCellChanged
    ' Guard for an empty table, where there is no current row to select.
    If Me.ProgramServiceDS.istServicePrice.Rows.Count > 0 Then
      ' Keeps the whole current row highlighted and puts the cell cursor back in column 0 whenever
      ' the cell changes.
      Me.ServicePriceGrid.Select(Me.ServicePriceGrid.CurrentRowIndex)
      Me.ServicePriceGrid.CurrentCell = New DataGridCell(Me.ServicePriceGrid.CurrentRowIndex, 0)
    End If
  End Sub



  'Validálások
  Private Sub n_servprice_priceunittype_UniId_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_servprice_priceunittype_UniId.Validated
    Dim ErrStr As String = ""

    ' A unit type of 0 counts as not chosen, and message 272 is shown on the gross price control.
    ' An empty ErrStr clears that error.
    If n_servprice_priceunittype_UniId.SelectedValue = 0 Then
      If ErrStr.Length = 0 Then
        ErrStr = CaltaVik.Globals.GetMessage(272) 'Nem adott meg árat!
      Else
        ErrStr = ErrStr & Environment.NewLine & CaltaVik.Globals.GetMessage(272)
      End If
    End If

    Me.ErrorProvider.SetError(n_servprice_PriceGross, ErrStr)
    ' The price unit type is copied into the supplier unit type column, and Refresh pushes it to
    ' the bound controls.
    ServicePriceCM.Current("servprice_supplyunittype_UniId") = n_servprice_priceunittype_UniId.SelectedValue
    ServicePriceCM.Refresh()
  End Sub


  ''' <summary>
  ''' The error is cleared only for a nonzero net. Recalculation runs either way.
  ''' </summary>
  Private Sub n_servprice_PriceNet_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_servprice_PriceNet.Validated
    If Not n_servprice_PriceNet.Value = 0 Then
      Me.ErrorProvider.SetError(n_servprice_PriceNet, "")
    End If

    CalculatePrice()

  End Sub

  ''' <summary>
  ''' Repeats the unit-type check on the gross control, then recalculates from the new gross.
  ''' </summary>
  Private Sub n_servprice_PriceGross_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_servprice_PriceGross.Validated
    Dim ErrStr As String = ""

    If n_servprice_priceunittype_UniId.SelectedValue = 0 Then
      If ErrStr.Length = 0 Then
        ErrStr = CaltaVik.Globals.GetMessage(272) 'Nem adott meg árat!
      Else
        ErrStr = ErrStr & Environment.NewLine & CaltaVik.Globals.GetMessage(272)
      End If
    End If

    Me.ErrorProvider.SetError(n_servprice_PriceGross, ErrStr)

    CalculatePrice()

  End Sub

  ''' <summary>
  ''' Recalculates once the margin percent is committed, so the margin amount follows it.
  ''' </summary>
  Private Sub n_servprice_MarginPercent_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_servprice_MarginPercent.Validated
    CalculatePrice()
  End Sub

  ''' <summary>
  ''' Recalculates after a manual margin amount, so VAT and net follow it.
  ''' </summary>
  Private Sub n_servprice_Margin_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_servprice_Margin.Validated
    CalculatePrice()
  End Sub

#End Region

End Class
