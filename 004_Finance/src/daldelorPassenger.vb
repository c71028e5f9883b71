' Partial Windows Forms class built on CaltaVik.DataForm, holding a tab control with three pages
' plus text boxes, combo box, check boxes, a list box and labels. Its constructors call
' InitializeComponent, and the parameterised one first passes an integer id and a form type to the
' base form. Dispose frees the component container before handing off to the base. Trailing fields
' keep a parent id, a table, a report file name, a print view and a currency manager for the rest
' of the class.
Imports Microsoft.office.interop

Partial Public Class daldelorPassenger
    Inherits CaltaVik.DataForm

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' MyBase.New must be the first statement, so the base form receives the id and form type
    ''' before any controls exist.
    ''' </summary>
    Public Sub New(ByVal pass_UniId As Integer, ByVal FormType As CaltaVik.Enums.FormTypes)
        MyBase.New(pass_UniId, FormType)
        InitializeComponent()
    End Sub

    'daldelorPassenger overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose, not from a finalizer, while
        ' MyBase.Dispose runs in either case.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents BaseDataTP As System.Windows.Forms.TabPage
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ProfilTP As System.Windows.Forms.TabPage
    Friend WithEvents InformationTP As System.Windows.Forms.TabPage
    Friend WithEvents c_pass_Code As System.Windows.Forms.TextBox
    Friend WithEvents i_pass_Sex As System.Windows.Forms.ComboBox
    Friend WithEvents pass_Etiquette As System.Windows.Forms.CheckBox
    Friend WithEvents c_pass_Comment As System.Windows.Forms.TextBox
    Friend WithEvents c_pass_CertNumber As System.Windows.Forms.TextBox
    Friend WithEvents c_pass_MotherName As System.Windows.Forms.TextBox
    Friend WithEvents c_pass_MembershipCard As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox

#End Region

    ''' <summary>
    ''' Stays 0 until something assigns it.
    ''' </summary>
    Private _parent_Id As Integer = 0
    Protected _PrintViewTable As DataTable

    Private _ReportFilename As String = "ListaUtasFoglalasai.rpt"

    Private PrintView As CaltaVik.daldelorPrintView

    ''' <summary>
    ''' Starts as Nothing, so any use must come after it is assigned.
    ''' </summary>
    Private ProfileCM As CurrencyManager = Nothing
End Class
