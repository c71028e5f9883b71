Imports FOL.GeneralFunctions
Imports FOL.DatabaseFunctions
Imports FOL.Localization
Imports System.Data.SqlClient
Imports FOL.UIFunctions

''' <summary>
''' Specializes the FinanceTool2 payment form for settling an insurance invoice, keeping the invoice
''' passed to the second constructor in a private field. The overrides hide the invoice-related
''' controls, prefill the client name and invoice number, and fix the pay-mode group and currency.
''' They also supply the price and already-paid amounts from the invoice. BuildCashreceiptCreatorSQL
''' turns the form fields and invoice data into a single EXEC statement for inserting a cash
''' receipt. Members that read the invoice need the constructor that receives it, since the
''' parameterless one leaves the field Nothing.
''' </summary>
Public Class FinanceTool2Insurance : Inherits FinanceTool2

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call
	End Sub
	Public Sub New(ByVal InsInv As CaltaVik.InsuranceInvoiceClass)
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call
		MyInsuranceInvoice = InsInv
	End Sub
	''' <summary>
	''' Set only by the second constructor and read by SetDefaultValues, BuildCashreceiptCreatorSQL,
	''' GetPriceSum and GetPayed.
	''' </summary>
	Private MyInsuranceInvoice As CaltaVik.InsuranceInvoiceClass

	Protected Overrides Sub SetDefaultAppearance()
		'invoice num panels
		PosNumberLabel.Enabled = False
		ResNumberLabel.Enabled = False
		' Invoiced is copied from PriceSum before the invoice controls are taken off the form.
		Invoiced.Value = PriceSum.Value
		Me.Controls.Remove(InvoiceGroupBox)
		Me.Controls.Remove(InvoiceCheckBox)
		Me.Controls.Remove(Label_Invoiceable)
		Me.Controls.Remove(Invoiceable)
		Me.Controls.Remove(Currency_Invoiceable)
	End Sub

	Protected Overrides Sub SetDefaultValues()
		PayCheckBox.Checked = True
		ClientName.Text = MyInsuranceInvoice.ClientName
		InvoiceNumber.Text = MyInsuranceInvoice.Number
	End Sub

	''' <summary>
	''' Values are concatenated as literals, not sent as parameters. Text values have each single
	''' quote doubled. Decimals go through ToString with commas replaced by dots, so a culture that
	''' renders 1234,5 yields 1234.5. inv_UniId is 0 when omitted.
	''' </summary>
	Protected Overrides Function BuildCashreceiptCreatorSQL(Optional ByVal inv_UniId As Integer = 0) As String
		Dim ret As String = ""
		ret &= "EXEC istCashReceiptSP_Insert "
		ret &= "@cashrec_SysActive=1,"
		ret &= "@cashrec_cashreg_UniId=" & CashRegister.SelectedValue.ToString & ","
		ret &= "@cashrec_office_TechId=" & office_techid.ToString & ","
		ret &= "@cashrec_user_TechId=" & user_techid.ToString & ","
		ret &= "@cashrec_res_TechId=" & MyInsuranceInvoice.ResTechId.ToString & ","
		ret &= "@cashrec_inv_UniId=" & inv_UniId.ToString & ","
		ret &= "@cashrec_supp_UniId=0,"
		ret &= "@cashrec_insinv_UniId=" & MyInsuranceInvoice.UniId.ToString & ","
		' With no token type selected, 0 is sent in its place.
		If n_cashrec_tokentype_Id.SelectedValue Is Nothing Then
			ret &= "@cashrec_tokentype_TechId=0,"
		Else
			ret &= "@cashrec_tokentype_TechId=" & n_cashrec_tokentype_Id.SelectedValue.ToString & ","
		End If
		ret &= "@cashrec_Number='',"
		ret &= "@cashrec_Date=NULL,"
		ret &= "@cashrec_Name='" & ClientName.Text.Replace("'", "''") & "',"
		ret &= "@cashrec_curr_UniId=" & Currency_Sum.SelectedValue.ToString & ","
		' The PriceSum, PriceBase, HUF and Price1 amounts take their sign from SignOfSumValue
		' times the absolute value, so the entered sign is discarded. PricePayed instead goes
		' through SetSign.
		ret &= "@cashrec_PriceSum=" & (SignOfSumValue() * Math.Abs(Sum.Value)).ToString.Replace(",", ".") & "," 'ennek negatívnak kell maradnia!
		ret &= "@cashrec_PricePayed=" & (SetSign(Sum.Value)).ToString.Replace(",", ".") & ","
		ret &= "@cashrec_PriceBase=" & (SignOfSumValue() * Math.Abs(PriceBase.Value)).ToString.Replace(",", ".") & ","
		ret &= "@cashrec_PriceSumHUF=" & (SignOfSumValue() * Math.Abs(PriceHUF.Value)).ToString.Replace(",", ".") & ","
		ret &= "@cashrec_Item1='A(z) " & InvoiceNumber.Text.Replace("'", "''") & " számú biztosítás számla kiegyenlítése.',"
		ret &= "@cashrec_Item2='',"
		ret &= "@cashrec_Item3='',"
		ret &= "@cashrec_Price1=" & (SignOfSumValue() * Math.Abs(Sum.Value)).ToString.Replace(",", ".") & ","
		ret &= "@cashrec_Price2=0,"
		ret &= "@cashrec_Price3=0,"
		ret &= "@cashrec_PriceHUF1=" & (SignOfSumValue() * Math.Abs(PriceHUF.Value)).ToString.Replace(",", ".") & ","
		ret &= "@cashrec_PriceHUF2=0,"
		ret &= "@cashrec_PriceHUF3=0,"
		ret &= "@cashrec_pretence_UniId=0,"
		ret &= "@cashrec_Printed=0,"
		ret &= "@cashrec_Storno=0,"
		ret &= "@cashrec_TransNumber='" & cashrec_TransNumber.Text.Replace("'", "''") & "',"
		ret &= "@cashrec_BankAccountNumber='" & cashrec_CreditcardNumber.Text.Replace("'", "''") & "',"
		ret &= "@cashrec_TokenNumber='" & c_cashrec_TokenNumber.Text.Replace("'", "''") & "',"
		ret &= "@cashrec_TokenMemberNumber='" & c_cashrec_TokenMemberNumber.Text.Replace("'", "''") & "',"
		ret &= "@cashrec_Delivered=0,"
		ret &= "@cashrec_DeliveredDate=NULL,"
		' Appending an empty string turns a Nothing position number into text before Replace is
		' called.
		ret &= "@cashrec_PositionNumber='" & (MyInsuranceInvoice.ResPositionNumber & "").Replace("'", "''") & "',"
		ret &= "@cashrec_TokenCardNumber='" & c_cashrec_TokenCardNumber.Text.Replace("'", "''") & "',"
		ret &= "@cashrec_TokenLicenseNumber='" & c_cashrec_TokenLicenseNumber.Text.Replace("'", "''") & "',"
		ret &= "@cashrec_BankReceiptNumber='" & cashrec_BankReceiptNumber.Text.Replace("'", "''") & "',"
		If cashrec_BankReceiptDate.Value.ToString.Length = 0 Then
			ret &= "@cashrec_BankReceiptDate=NULL,"
		Else
			' The date is written as year.month.day with no zero padding on the month or day.
			ret &= "@cashrec_BankReceiptDate='" & cashrec_BankReceiptDate.Value.Year.ToString & "." & _
			  cashrec_BankReceiptDate.Value.Month.ToString & "." & cashrec_BankReceiptDate.Value.day.ToString & "',"
		End If
		ret &= "@cashrec_Comment='" & cashrec_Comment.Text.Replace("'", "''") & "'"
		Return ret
	End Function

#Region "GET procedures (used by overridden procedures)"

	Protected Overrides Function GetPaymodeGroup() As Integer
		Return CaltaVik.PayModeClass.Types.Insurance
	End Function

	Protected Overrides Function GetSumEnabledVirtual() As Boolean
		Return True
	End Function

	Protected Overrides Function GetCurrencyLock() As Boolean
		Return True
	End Function

	''' <summary>
	''' Used together with GetCurrencyLock returning True, which pins the currency to UniId 1.
	''' </summary>
	Protected Overrides Function GetCurrencyUniId() As Integer
		Return 1
	End Function

	Protected Overrides Function GetPriceSum() As Decimal
		'return 0 instead of invoicePrice, because the insuranceinvoice costing is on plus side, 
		'instead of receipt, which is always negative costing. So it is enterable in the Sum textbox instead of here!
		If MyInsuranceInvoice.PaymentMode <> CaltaVik.PayModeClass.Types.LevonottBiztositoJovairasSzamlarendezesheKotve Then Return MyInsuranceInvoice.Price
		Return 0
	End Function

	Protected Overrides Function GetPayed() As Decimal
		' The invoice's own PayedSum computes the amount, with these fixed arguments.
		Return MyInsuranceInvoice.PayedSum(True, True, 0, 0, 0)
	End Function

#End Region

End Class
