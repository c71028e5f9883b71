' Declares the state of a finance data form: designer controls for amounts, currencies, payment
' mode, cash register and token data, the lookup tables and views behind them, and flags for which
' documents are required or already produced. The constructor passes the form type to the DataForm
' base, keeps the FinanceToolInitClass object it is given, and then builds the controls. Dispose
' releases the designer container before the base class does its own cleanup.
Imports CaltaVik.CompFunctions
Imports C1.Win.C1Command
Imports CaltaVik.DateFormat
Imports CaltaVik.GlobFunctions
Imports CaltaVik.DateFunctions
Imports CaltaVik.CompLib
Imports CaltaVik.DataForm
Imports Microsoft.Win32
Imports CaltaVik.Enums
Imports CaltaVik.CompFunctions.TextDB
imports CaltaVik.CALSAROSqlLib
imports CaltaVik.DbCommon
imports CaltaVik.Consts
imports C1.Win.C1List
imports CaltaVik.BookmarkClass

partial Public Class daldelorFinanceTool
    Inherits CaltaVik.DataForm

#Region "Designer"
    ''' <summary>
    ''' Holds the components the designer creates; it stays Nothing when none were added, which is
    ''' why Dispose checks it before use.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PositionNumber As System.Windows.Forms.TextBox
    Friend WithEvents PriceSum As C1.Win.C1Input.C1TextBox
    Friend WithEvents Payed As C1.Win.C1Input.C1TextBox
    Friend WithEvents Remainder As C1.Win.C1Input.C1TextBox
    Friend WithEvents Sum As C1.Win.C1Input.C1TextBox
    Friend WithEvents PriceBase As C1.Win.C1Input.C1TextBox
    Friend WithEvents PriceHUF1 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Percent As System.Windows.Forms.NumericUpDown
    Friend WithEvents PaymentMode As System.Windows.Forms.ComboBox
    Friend WithEvents CashReceiptBTN As System.Windows.Forms.Button
    Friend WithEvents InvoiceBTN As System.Windows.Forms.Button
    Friend WithEvents ClientName As System.Windows.Forms.TextBox
    Friend WithEvents CurrencyBase1 As System.Windows.Forms.ComboBox
    Friend WithEvents CurrencyBase2 As System.Windows.Forms.ComboBox
    Friend WithEvents CurrencyBase3 As System.Windows.Forms.ComboBox
    Friend WithEvents CurrencyBase4 As System.Windows.Forms.ComboBox
    Friend WithEvents CurrencySum As System.Windows.Forms.ComboBox
    Friend WithEvents FormLabel As System.Windows.Forms.Label
    Friend WithEvents CashRegister As System.Windows.Forms.ComboBox
    Friend WithEvents DetailedPanel As System.Windows.Forms.Panel
    Friend WithEvents TokenGB As System.Windows.Forms.GroupBox
    Friend WithEvents c_cashrec_TokenLicenseNumber As System.Windows.Forms.TextBox
    Friend WithEvents l_cashrecdet_TokenLicenseNumber As System.Windows.Forms.Label
    Friend WithEvents c_cashrec_TokenCardNumber As System.Windows.Forms.TextBox
#End Region

    ''' <summary>
    ''' Set once in the constructor from the caller's argument, before InitializeComponent runs.
    ''' </summary>
    Dim _FinanceToolInitClass As CaltaVik.FinanceToolInitClass

#Region "Class variables"
    Dim _CallFormName As String = ""
#End Region
#Region "Class objects"
    ''' <summary>
    ''' Each table starts with no columns or rows; the string given to the constructor only sets its
    ''' TableName.
    ''' </summary>
    Dim CenterTable As New DataTable
    Dim _PaymentModeTable As New DataTable("istPaymentMode") 'fizetési módok
    Dim _CurrencyTable As New DataTable("istCurrency") 'pénznemek
    Dim _CashRegisterTable As New DataTable("daldelorCashRegister") 'pénztárak
    Dim _TokenTypeTable As New DataTable("daldelorTokenType") 'tokentípusok
    ''' <summary>
    ''' Has the same TableName as _CurrencyTable, so the two cannot be told apart by name alone.
    ''' </summary>
    Dim _CurrRateTable As New DataTable("istCurrency")

    ''' <summary>
    ''' Each view is created without a table, so it shows no rows until its Table property is set.
    ''' </summary>
    Dim _CurrencyBaseView As New DataView
    Dim _CurrencySumView As New DataView
    Dim _CurrencyCashRegisterView As New DataView
    Dim _CashRegisterView As New DataView
    Dim _PaymentModeView As New DataView
    Dim _TokenTypeView As New DataView

    Dim _center_InvoiceClientTransfer As Boolean
#End Region
    ''' <summary>
    ''' Both flags start as False.
    ''' </summary>
    Dim _Mehet As Boolean = False
    Dim _Trouble As Boolean = False

#Region "Variables"
    ''' <summary>
    ''' An upper bound of 3 gives four elements, indices 0 to 3; CurrVisible is the same size.
    ''' </summary>
    Private Curr(3) As Integer
    Private CurrVisible(3) As Boolean

    Private ReceiptRequired As Boolean     'Bizonylat szükséges
    Private InvoiceRequired As Boolean     'Számla szükséges
    Private CashReceiptandInvoice As Boolean  'Bizonylat és számla szükséges
    Private InvoiceandCashReceipt As Boolean  'Számla és bizonylat szükséges
    Private ManualCashRegister As Boolean  'Kézzel kell a pénztár megadása

    Private inv_invtype_UniId As Short

    ''' <summary>
    ''' Both flags start as False, and the two ids below start at 0.
    ''' </summary>
    Private CashReceiptGenerated As Boolean = False
    Private InvoiceGenerated As Boolean = False

    Dim CashReceipt_UniId As Integer = 0
    Dim Invoice_UniId As Integer = 0

    ''' <summary>
    ''' Starts as True, while the other flags in this region start as False.
    ''' </summary>
    Private TokenIsOK As Boolean = True
    Private UseTokenCode As Boolean ' Tokennel valo fizetes eseten lekerhetjuk a token tipusok kodjait is

    Private PriceBaseVisible As Boolean
    Private PriceHUF1Visible As Boolean
#End Region

    ''' <summary>
    ''' Public, so a caller can attach a handler; it stays Nothing until one is assigned.
    ''' </summary>
    Public InvoiceAfterPayed As InvoiceAfterPayedDelegate = Nothing

#Region "Form"

    ''' <summary>
    ''' Passes 0 and this form's FormTypes value to the DataForm base constructor, stores the init
    ''' object, and only then creates the controls.
    ''' </summary>
    Sub New(ByVal FinanceToolInitClass As CaltaVik.FinanceToolInitClass)

        MyBase.New(0, CaltaVik.Enums.FormTypes.daldelorFinanceTool)

        _FinanceToolInitClass = FinanceToolInitClass

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' When disposing is False the call comes from finalization, so the managed container is left
    ''' alone; MyBase.Dispose runs in both cases.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
