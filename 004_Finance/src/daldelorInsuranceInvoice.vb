' Declares the designer-generated controls, SQL commands, data adapters and typed dataset of an
' insurance invoice data form, which has header fields, a detail grid and detail editing buttons.
' It also declares the state fields and constructors that set the form up. Each constructor calls
' the DataForm base constructor first and InitializeComponent second, then sets insco_TechId. That
' value comes either from a query on istInsuranceInvoice by the record id or from the text after
' the colon in a userdata string. Dispose releases the designer container before handing off to
' the base class.
Imports CaltaVik
Imports CaltaVik.Enums
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices
Imports C1.Win.C1Command
Imports C1.Win.C1Input

Partial Public Class daldelorInsuranceInvoice
    Inherits CaltaVik.DataForm

    ''' <summary>
    ''' Container of designer-created components; it stays Nothing unless the designer adds
    ''' components, which is why Dispose checks it before disposing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents fields let designer code and Handles clauses in other parts of this
    ''' partial class reach these controls and bind their events.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents C1CommandHolder1 As C1.Win.C1Command.C1CommandHolder
    Friend WithEvents DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn5 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ClientImport_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents InsuranceInvoiceDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents InsuranceInvoiceDS1 As Finance.InsuranceInvoiceDS
    Friend WithEvents insinv_country_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents insinv_DeadlineDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents insinv_PaymentDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents insinv_FulfillmentDateFrom As C1.Win.C1Input.C1DateEdit
    Friend WithEvents insinv_FulfillmentDateTo As C1.Win.C1Input.C1DateEdit
    Friend WithEvents insinv_Comment As System.Windows.Forms.TextBox
    Friend WithEvents insinv_StornoNumber As System.Windows.Forms.TextBox
    Friend WithEvents insinv_StornoDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents StornoLabel As System.Windows.Forms.Label
    Friend WithEvents insinv_MakeOutDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents insinv_user_TechId As System.Windows.Forms.ComboBox
    Friend WithEvents insinv_office_TechId As System.Windows.Forms.ComboBox
    Friend WithEvents insinv_PrintCount As System.Windows.Forms.TextBox
    Friend WithEvents insinv_Printed As System.Windows.Forms.CheckBox
    Friend WithEvents InsuranceInvoiceDetailDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlInsertCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DetailView As System.Data.DataView
    Friend WithEvents DetailGrid As System.Windows.Forms.DataGrid
    Friend WithEvents insinvdet_InsNumber As System.Windows.Forms.TextBox
    Friend WithEvents insinvdet_Name As System.Windows.Forms.TextBox
    Friend WithEvents ModifyDetailBTN As System.Windows.Forms.Button
    Friend WithEvents FinanceInfoGridInsurance1 As Finance.FinanceInfoGridInsurance
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents SaveDetailBTN As System.Windows.Forms.Button
    Friend WithEvents RemainderTB As C1.Win.C1Input.C1TextBox
    Friend WithEvents PayedTB As C1.Win.C1Input.C1TextBox
    Friend WithEvents DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents PayInBTN As System.Windows.Forms.Button
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents CancelDetailBTN As System.Windows.Forms.Button
    Friend WithEvents DeleteDetailBTN As System.Windows.Forms.Button
    Friend WithEvents AddNewDetailBTN As System.Windows.Forms.Button
    Friend WithEvents n_insinv_Number As System.Windows.Forms.TextBox
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DetailTabPage As System.Windows.Forms.TabPage
    Friend WithEvents insinvdet_Amount As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents insinvdet_Price As C1.Win.C1Input.C1TextBox
    Friend WithEvents insinvdet_SumPrice As C1.Win.C1Input.C1TextBox
    Friend WithEvents c_insinv_Name As System.Windows.Forms.TextBox
    Friend WithEvents insinv_payment_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents insinv_Price As C1.Win.C1Input.C1TextBox
    Friend WithEvents insinv_Address As System.Windows.Forms.TextBox
    Friend WithEvents insinv_City As System.Windows.Forms.TextBox
    Friend WithEvents insinv_PostCode As System.Windows.Forms.TextBox

#Region "Const"
    Private Const SQL_GET_INSURANCEINVOICE_MAKEOUTDATE As String = "SELECT insinv_MakeoutDate FROM istInsuranceInvoice WHERE insinv_Number='@insinv_Number'"

#End Region

#Region "members"
    ''' <summary>
    ''' Stays 0 until a constructor assigns it; every shown constructor does assign it.
    ''' </summary>
    Dim insco_TechId As Integer = 0
    ''' <summary>
    ''' Starts as Nothing and must be assigned before it is used; WithEvents lets Handles clauses
    ''' react to its position and item changes once it is set.
    ''' </summary>
    Public WithEvents DetailCM As System.Windows.Forms.CurrencyManager = Nothing
    Dim InsuranceDetailState As FormStates
    Private _oldFormState As FormStates
    ''' <summary>
    ''' Declared as Byte, so it can only hold 0 to 255.
    ''' </summary>
    Private _InvoiceIssueNr As Byte
    Dim InsuranceDS As DataSet = Nothing 'modositas: InsuranceDS nevun dataset nem volt a Form-on


#End Region

#Region "Constructors"
    'Constructors
    Public Sub New(ByVal insinv_UniId As Integer, Optional ByVal formtype As FormTypes = FormTypes.SearchForm)
        ' The base constructor runs first because the ExecuteScalar call below uses the base
        ' class's Connection.
        MyBase.New(insinv_UniId, formtype)
        InitializeComponent()
        ' The integer id is concatenated into the SQL text, so no quoting is needed; the scalar
        ' result is converted with CType, so any value that cannot be converted to Integer raises
        ' an exception.
        insco_TechId = CType(ExecuteScalar("SELECT insinv_insco_TechId FROM istInsuranceInvoice WHERE insinv_UniId=" & insinv_UniId.ToString, Connection, False), Integer)
    End Sub
    ''' <summary>
    ''' The record id goes to the base class, but insco_TechId comes from userdata, so no database
    ''' lookup is made here.
    ''' </summary>
    Public Sub New(ByVal userdata As String, ByVal insinv_UniId As Integer, Optional ByVal formtype As FormTypes = FormTypes.SearchForm)
        MyBase.New(insinv_UniId, formtype)
        InitializeComponent()
        ' Takes the digits after the first colon: for "x:42", IndexOf returns 1, Substring(2)
        ' gives "42" and the result is 42. With no colon, IndexOf returns -1 and the whole string
        ' is parsed, so "42" also gives 42. Non-numeric text raises a FormatException.
        insco_TechId = Integer.Parse(userdata.Substring(userdata.IndexOf(":"c) + 1))
    End Sub

    ''' <summary>
    ''' Uses the parameterless base constructor, so no record id is supplied; only insco_TechId is
    ''' taken from userdata, by the same colon rule as above.
    ''' </summary>
    Public Sub New(ByVal userdata As String)
        MyBase.New()
        InitializeComponent()
        insco_TechId = Integer.Parse(userdata.Substring(userdata.IndexOf(":"c) + 1))

    End Sub
#End Region

    ''' <summary>
    ''' Designer components are disposed only on an explicit dispose, not during finalization; the
    ''' base Dispose runs last in either case.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region "Instance variables"
    'Instance variables
    Public PolicyAfterPayed As PolicyAfterPayedDelegate = Nothing
    ''' <summary>
    ''' Both delegate fields default to Nothing, so any code that invokes them has to check for
    ''' Nothing first.
    ''' </summary>
    Public InvoiceModified As InvoiceModifiedDelegate = Nothing
#End Region

#Region "Properties"
    ''' <summary>
    ''' A public field rather than a property, so setting it runs no code; it is False unless a
    ''' caller sets it.
    ''' </summary>
    Public AllSaveCheckDisabled As Boolean = False 'ha igaz, akkor a MYBASE ELMENTSE ELŐTT ÉS UTÁN NEM FUT LE A MODOSITAS

#End Region
End Class
