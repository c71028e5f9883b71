' Declares the state and construction of a cash-receipt data form built on CaltaVik.DataForm. It
' holds the id of the owning cash register, currency and rate holders, token and permission flags,
' the SQL adapter with its typed dataset, and the designer-created controls. One constructor takes
' the cash register id directly. The other takes a receipt id and form type, passes them to the
' base form, and looks up the owning cash register in istCashReceipt. Both constructors assign the
' register id before InitializeComponent, and Dispose releases the designer container before the
' base form.
Imports CaltaVik
Imports C1.Win.C1Input
Imports System.Data.SqlClient
Imports System
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports CaltaVik.Constants
Imports CaltaVik.Functions
Imports C1.Win.C1Command
Imports C1.Win.C1List

Partial Public Class daldelorCashReceipt
    Inherits CaltaVik.DataForm

    ''' <summary>
    ''' Id of the cash register the receipt belongs to; both constructors set it, either from their
    ''' argument or from the receipt's cashrec_cashreg_UniId column.
    ''' </summary>
    Private _CashRegister_UniId As Integer
    Private _Pretence_Filter As String = ""

    Private _CashReg_Table As New DataTable

    Private CurrRateTable As New DataTable
    ''' <summary>
    ''' In VB, Curr(3) declares four elements with indices 0 through 3; CurrVisible below has the
    ''' same bounds, so the same index is valid in both arrays.
    ''' </summary>
    Private Curr(3) As Integer
    Private CurrVisible(3) As Boolean
    ''' <summary>
    ''' TokenIsOK starts True, while UseTokenCode, Loaded, CanPrint and CanWrite start False, either
    ''' explicitly or as the Boolean default.
    ''' </summary>
    Private TokenIsOK As Boolean = True
    Private UseTokenCode As Boolean
    ''' <summary>
    ''' Declared WithEvents, like the controls below, so their events can be handled with Handles
    ''' clauses in this partial class.
    ''' </summary>
    Friend WithEvents CashReceiptDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents CashReceiptDS As CashReceiptDS
    Private Loaded As Boolean = False
    Private CanPrint As Boolean
    Private CanWrite As Boolean

    'Windows Form Designer ãltal hasznÀlt
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Designer-declared controls, created and laid out by InitializeComponent; none of them exists
    ''' until a constructor has called it.
    ''' </summary>
    Friend WithEvents l_cashrecdet_Number As System.Windows.Forms.Label
    Friend WithEvents BankGB As System.Windows.Forms.GroupBox
    Friend WithEvents c_cashrec_Number As System.Windows.Forms.TextBox
    Friend WithEvents n_cashrecdet_curr_id As System.Windows.Forms.ComboBox
    Friend WithEvents inv_Number As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents l_cashrecdet_TNNumber As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents l_cashrecdet_TokenLicenseNumber As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents szamlaLB As System.Windows.Forms.Label
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents l_cashrecdet_TokenCardNumber As System.Windows.Forms.Label
    Friend WithEvents CurrencyGB As System.Windows.Forms.GroupBox
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents TokenInvoice_Number As System.Windows.Forms.TextBox
    Friend WithEvents CurrencyLabel As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents l_cashrecdet_TokenNumber As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents c_cashrec_Name As System.Windows.Forms.TextBox
    Friend WithEvents cashrec_user_TechId As System.Windows.Forms.ComboBox
    Friend WithEvents TokenInvoice_Date As C1.Win.C1Input.C1DateEdit
    Friend WithEvents cashrec_Date As C1.Win.C1Input.C1DateEdit
    Friend WithEvents l_cashrecdet_TokenMemberNumber As System.Windows.Forms.Label
    Friend WithEvents c_cashrec_Item3 As System.Windows.Forms.TextBox
    Friend WithEvents CreditCardGB As System.Windows.Forms.GroupBox
    Friend WithEvents c_cashrec_Item2 As System.Windows.Forms.TextBox
    Friend WithEvents l_cashrecdet_BankAccountNumber As System.Windows.Forms.Label
    Friend WithEvents c_cashrec_Item1 As System.Windows.Forms.TextBox
    Friend WithEvents cashrec_office_TechId As System.Windows.Forms.ComboBox
    Friend WithEvents l_cashrecdet_TransNumber As System.Windows.Forms.Label
    Friend WithEvents c_cashrec_PositionNumber As System.Windows.Forms.TextBox
    Friend WithEvents cashrec_DeliveredDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents cashrec_Delivered As System.Windows.Forms.CheckBox
    Friend WithEvents cashrec_CurrencyLabel As System.Windows.Forms.Label
    Friend WithEvents n_cashrec_pretence_Id As System.Windows.Forms.ComboBox
    Friend WithEvents cashrec_Price1 As C1.Win.C1Input.C1TextBox
    Friend WithEvents cashrec_Price2 As C1.Win.C1Input.C1TextBox
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents cashrec_Price3 As C1.Win.C1Input.C1TextBox
    Friend WithEvents cashrec_PriceHUF1 As C1.Win.C1Input.C1TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents HUFLabel As System.Windows.Forms.Label
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents CurrencyRate As C1.Win.C1Input.C1TextBox
    Friend WithEvents n_cashrec_PricePayed As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents n_cashrec_PriceBase As C1.Win.C1Input.C1TextBox
    Friend WithEvents DetailedPanel As System.Windows.Forms.Panel
    Friend WithEvents PayedLabel As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents BaseLabel As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CurrencyBaseLabel As System.Windows.Forms.ComboBox
    Friend WithEvents CurrencyView As System.Data.DataView
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents DeliveredBT As System.Windows.Forms.Button
    Friend WithEvents PretenceView As System.Data.DataView
    Friend WithEvents l_cashrec_Name As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents n_cashrec_PriceSum As C1.Win.C1Input.C1TextBox
    Friend WithEvents PrintBT As System.Windows.Forms.Button
    ''' <summary>
    ''' Public delegate field that stays Nothing unless a caller assigns it, so any code that
    ''' invokes it must first check for Nothing to avoid a NullReferenceException.
    ''' </summary>
    Public CashreceiptModified As CashreceiptModifiedDelegate = Nothing
    Friend WithEvents cashrec_Printed As System.Windows.Forms.CheckBox
    Friend WithEvents cashrec_Storno As System.Windows.Forms.Label
    Friend WithEvents n_res_Number As System.Windows.Forms.TextBox
    Friend WithEvents BankName As System.Windows.Forms.TextBox
    Friend WithEvents c_cashrec_TransNumber As System.Windows.Forms.TextBox
    Friend WithEvents c_cashrec_BankAccountNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents n_cashrec_tokentype_Id As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents c_cashrec_TokenLicenseNumber As System.Windows.Forms.TextBox
    Friend WithEvents c_cashrec_TokenCardNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents c_cashrec_TokenNumber As System.Windows.Forms.TextBox
    Friend WithEvents c_cashrec_TokenMemberNumber As System.Windows.Forms.TextBox
    Friend WithEvents cashrec_BankReceiptNumber As System.Windows.Forms.TextBox
    Friend WithEvents cashrec_BankReceiptDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents cashrec_Comment As System.Windows.Forms.TextBox
    Friend WithEvents TokenGB As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label


#Region " Public Methods "

    ''' <summary>
    ''' Uses the parameterless base constructor and stores the caller's cash register id before
    ''' InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New(ByVal CashRegister_UniId As Integer)
        MyBase.New()
        _CashRegister_UniId = CashRegister_UniId
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Hands the receipt id and form type to the base DataForm constructor, then derives the
    ''' register id from that receipt instead of taking it from the caller.
    ''' </summary>
    Public Sub New(ByVal CashRec_UniId As Integer, ByVal FormType As Enums.FormTypes)
        MyBase.New(CashRec_UniId, FormType)
        ' Builds the query text by appending the id, so receipt id 57 gives "...WHERE
        ' cashrec_UniId=57". CInt converts the returned object, so the result must be convertible
        ' to Integer or the constructor throws before InitializeComponent runs.
        _CashRegister_UniId = CInt(Globals.ExecuteScalar("SELECT cashrec_cashreg_UniId FROM istCashReceipt WHERE cashrec_UniId=" & CashRec_UniId.ToString, Nothing, False))
        InitializeComponent()
    End Sub

#End Region

    ''' <summary>
    ''' The designer container is disposed only on explicit disposal (disposing True) and only when
    ''' it was created. The base Dispose runs in every case, so the form's own resources are
    ''' released whether or not components exists.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
