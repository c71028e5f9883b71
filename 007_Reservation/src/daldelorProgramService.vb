' A detail-type data form, built on CaltaVik.DataForm, that works with one program row passed in
' at construction. It declares designer-placed labels, group boxes, panels and inputs (date, name,
' age range, headcount combo), two sets of select, insert, update and delete SQL commands, and
' fields for a currency manager, a service type row, a realize-service row and a form state.
Partial Public Class daldelorProgramService
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Passes 0 and the Detail form type to the base constructor, then stores the row before
    ''' InitializeComponent, so code that runs during component setup can already read ProgramRow.
    ''' </summary>
    Public Sub New(ByVal ProgramRow As DataRowView)
        MyBase.New(0, CaltaVik.Enums.FormTypes.Detail)
        Me.ProgramRow = ProgramRow
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Disposes the designer container only on an explicit dispose, not on finalization. It always
    ''' calls the base Dispose so the base class cleans up in both cases.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents ServiceMultiplierButton As System.Windows.Forms.Button
    Friend WithEvents SupplierBTN As System.Windows.Forms.Button
    Friend WithEvents servprice_DateFrom As C1.Win.C1Input.C1DateEdit
    Friend WithEvents n_progserv_headcount_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents servprice_Name As System.Windows.Forms.TextBox
    Friend WithEvents n_servprice_AgeTo As System.Windows.Forms.NumericUpDown
    Friend WithEvents SqlDeleteCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SqlUpdateCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SqlInsertCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents n_servprice_AgeFrom As System.Windows.Forms.NumericUpDown
    Friend WithEvents AgeLimitGB As System.Windows.Forms.GroupBox
    Friend WithEvents PricePercentPNL As System.Windows.Forms.Panel
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents BrokeragePNL As System.Windows.Forms.Panel
    Friend WithEvents BrokeragePercentPNL As System.Windows.Forms.Panel
    Friend WithEvents SupplyPricePNL As System.Windows.Forms.Panel
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents PricePNL As System.Windows.Forms.Panel
    Friend WithEvents BrokZoneNamePNL As System.Windows.Forms.Panel
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

#Region "[CONSTS]"
    ''' <summary>
    ''' Reads the default realize-service tech id from istCenter rows whose center_SysActive is 1.
    ''' The query does not limit the result to one row.
    ''' </summary>
    Private Const SQL_GET_DEFAULT_REALSERV_TECHID As String = "SELECT center_default_realserv_TechId FROM istCenter WHERE center_SysActive=1"
#End Region

    Dim ProgramRow As DataRowView
    ''' <summary>
    ''' As a Byte this can never be negative. It starts at 0 until assigned.
    ''' </summary>
    Dim RoundDigit As Byte = 0


#Region "TREE"

    ''' <summary>
    ''' Declared WithEvents, so assigning a new manager moves any Handles-bound event handlers over
    ''' to it. While it is Nothing, none of them fire.
    ''' </summary>
    Dim WithEvents ServicePriceCM As CurrencyManager = Nothing

    Dim FillTree As Boolean = False
    Dim ServTypeRow As ProgramServiceDS.istServiceTypeRow
    ''' <summary>
    ''' Starts at the enum's zero value until the form sets it.
    ''' </summary>
    Dim ServicePrice_State As CaltaVik.Enums.FormStates

#End Region

    Dim RealServRow As ProgramServiceDS.istRealizeServiceRow
    ''' <summary>
    ''' Inside this class, an unqualified Today refers to this field, not the Visual Basic Today
    ''' property. It holds DateTime.MinValue until assigned.
    ''' </summary>
    Dim Today As DateTime

End Class
