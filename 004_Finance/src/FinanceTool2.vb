' Windows Forms payment form built on CaltaVik.DataForm, whose controls are declared as WithEvents
' fields so event handlers can bind to them by name. It includes a paid-amount input, a cash
' receipt button and three currency pickers, along with bank, credit-card and token group boxes.
' Private and protected fields below the designer region hold the state the form works with.
Partial Public Class FinanceTool2
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

    Public Sub New()
        ' The base DataForm constructor runs before InitializeComponent, so the controls are
        ' created on an already constructed base form.
        MyBase.New()

        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is released only on an explicit Dispose, not from a finalizer,
        ' because managed objects may already be collected then.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class is always disposed, whether or not components was ever created.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Payed As C1.Win.C1Input.C1TextBox
    Friend WithEvents CashReceiptBTN As System.Windows.Forms.Button
    Friend WithEvents Currency_PriceSum As System.Windows.Forms.ComboBox
    Friend WithEvents Currency_Payed As System.Windows.Forms.ComboBox
    Friend WithEvents Currency_Remainder As System.Windows.Forms.ComboBox
    Friend WithEvents l_cashrecdet_TransNumber As System.Windows.Forms.Label
    Friend WithEvents l_cashrecdet_BankAccountNumber As System.Windows.Forms.Label
    Friend WithEvents CreditCardGB As System.Windows.Forms.GroupBox
    Friend WithEvents l_cashrecdet_TokenMemberNumber As System.Windows.Forms.Label
    Friend WithEvents TokenInvoice_Date As C1.Win.C1Input.C1DateEdit
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents l_cashrecdet_TokenNumber As System.Windows.Forms.Label
    Friend WithEvents BaseHelpLabel As System.Windows.Forms.Label
    Friend WithEvents HUFHelpLabel As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TokenInvoice_Number As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents l_cashrecdet_TokenCardNumber As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents BankGB As System.Windows.Forms.GroupBox
    Friend WithEvents TokenGB As System.Windows.Forms.GroupBox
    Friend WithEvents l_cashrecdet_TokenLicenseNumber As System.Windows.Forms.Label
#End Region

    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so string operations on it never fail before
    ''' it is set.
    ''' </summary>
    Private _payment_rejected_reason As String = ""
    Private TokenTypeOwn As Boolean = False
    Private sumCurrencyUniId As Integer = 0
    Private priceBaseCurrencyRate As Double = 0
    Private priceBaseCurrencyRateInverse As Boolean = False
    ''' <summary>
    ''' All three Integer fields are declared on one line, start at 0 and are visible to derived
    ''' forms.
    ''' </summary>
    Protected user_techid, office_techid, center_techid As Integer
    Protected CenterRow As DataRow
    ''' <summary>
    ''' Defaults to 1, so multiplying by it leaves a value unchanged until it is reassigned.
    ''' </summary>
    Protected PercentSignMultiplier As Integer = 1
    ''' <summary>
    ''' Nothing until a caller assigns it, so it must be checked before it is invoked.
    ''' </summary>
    Public AfterPayed As AfterPayedDelegate = Nothing


End Class
