Partial Class daldelorFinanceTool
    Inherits CaltaVik.DataForm

    Friend WithEvents l_cashrecdet_TokenCardNumber As System.Windows.Forms.Label
    Friend WithEvents TokenInvoice_Number As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents c_cashrec_TokenNumber As System.Windows.Forms.TextBox
    Friend WithEvents l_cashrecdet_TokenNumber As System.Windows.Forms.Label
    Friend WithEvents n_cashrec_tokentype_Id As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents c_cashrec_TokenMemberNumber As System.Windows.Forms.TextBox
    Friend WithEvents l_cashrecdet_TokenMemberNumber As System.Windows.Forms.Label
    Friend WithEvents TokenInvoice_Date As C1.Win.C1Input.C1DateEdit
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents BankGB As System.Windows.Forms.GroupBox
    Friend WithEvents cashrec_BankReceiptNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cashrec_Comment As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cashrec_BankReceiptDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CreditCardGB As System.Windows.Forms.GroupBox
    Friend WithEvents cashrec_TransNumber As System.Windows.Forms.TextBox
    Friend WithEvents cashrec_BankAccountNumber As System.Windows.Forms.TextBox
    Friend WithEvents l_cashrecdet_BankAccountNumber As System.Windows.Forms.Label
    Friend WithEvents l_cashrecdet_TransNumber As System.Windows.Forms.Label
    Friend WithEvents HUFLabel As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ReservationNumber As System.Windows.Forms.TextBox
    Friend WithEvents CashRegisterL As System.Windows.Forms.Label
    Friend WithEvents inv_PremiumInvoiceReceived As System.Windows.Forms.CheckBox
    Friend WithEvents CurrencyRateHUF As C1.Win.C1Input.C1TextBox
    Friend WithEvents CurrencyRateValuta As C1.Win.C1Input.C1TextBox
    Friend WithEvents HUFLBL As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents InvoiceSum As C1.Win.C1Input.C1TextBox
    Friend WithEvents InvoiceCurrency As System.Windows.Forms.ComboBox
End Class
