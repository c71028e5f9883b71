Imports System
Imports System.Data.SqlClient
Imports CaltaVik
Imports System.Web.Mail
Imports CrystalDecisions.CrystalReports.Engine
Imports System.ComponentModel


Partial Public Class daldelorAccomodation

	Inherits CaltaVik.DataForm

	''' <summary>
	''' These designer control and data fields are still Nothing while the base constructor runs,
	''' because every constructor calls InitializeComponent only after MyBase.New has returned.
	''' </summary>
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
	''' <summary>
	''' The field shares its name with its typed dataset class, so inside this form the bare name
	''' refers to the field wherever an instance is expected.
	''' </summary>
	Friend WithEvents AccomodationDS As AccomodationDS
	Friend WithEvents c_accom_Name As System.Windows.Forms.TextBox
	Friend WithEvents PartnerBTN As System.Windows.Forms.Button
	Friend WithEvents PartnerMenu As C1.Win.C1Command.C1ContextMenu
    Friend WithEvents Insert_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Insert_Command As C1.Win.C1Command.C1Command
    Friend WithEvents Delete_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Delete_Command As C1.Win.C1Command.C1Command
    Friend WithEvents _CommandHolder As C1.Win.C1Command.C1CommandHolder
    Friend WithEvents BaseData_TabPage As System.Windows.Forms.TabPage
    Friend WithEvents AccomAttribute_TabPage As System.Windows.Forms.TabPage
    Friend WithEvents AccomRoomType_TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ModifyRoomTypeBTN As System.Windows.Forms.Button
    ''' <summary>
    ''' The commands are numbered 1 and 3 here, and SqlSelectCommand2 is declared at the end of the
    ''' list; the numbers follow the names and not any order of use in this file.
    ''' </summary>
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents AddNewRoomTypeBTN As System.Windows.Forms.Button
    Friend WithEvents SqlInsertCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DeleteRoomTypeBTN As System.Windows.Forms.Button
    Friend WithEvents SqlUpdateCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SaveRoomTypeBTN As System.Windows.Forms.Button
    Friend WithEvents SqlDeleteCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CancelRoomTypeBTN As System.Windows.Forms.Button
    Friend WithEvents n_accroomtype_roomtype_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents c_accom_Comment As System.Windows.Forms.TextBox
    Friend WithEvents c_accom_Code As System.Windows.Forms.TextBox
    Friend WithEvents n_accom_accomtype_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents c_client_Name As System.Windows.Forms.TextBox
    Friend WithEvents n_accom_accomcat_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' RoomTypeView, AttributeView, RegionView, CityView and CountryView are separate DataView
    ''' fields, so sorting or filtering one of them leaves the others unchanged.
    ''' </summary>
    Friend WithEvents RoomTypeView As System.Data.DataView
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents AccomRoomTypeDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents AccomAttributeDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents AttributeView As System.Data.DataView
    Friend WithEvents n_accom_city_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents RegionView As System.Data.DataView
    Friend WithEvents n_accom_region_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents n_accom_country_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents n_accom_cont_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents AccomodationDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents ContBTN As System.Windows.Forms.Button
    Friend WithEvents c_accomroomtype_Attribute As System.Windows.Forms.TextBox
    Friend WithEvents n_accroomtype_ExtraBed As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents n_accroomtype_Bed As C1.Win.C1Input.C1TextBox
    Friend WithEvents c_accom_Address As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents c_accom_PostCode As System.Windows.Forms.TextBox
    Friend WithEvents c_accom_Phone As System.Windows.Forms.TextBox
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents AccomRoomTypeGrid As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents CityView As System.Data.DataView
    Friend WithEvents DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents AccomAttributeList As System.Windows.Forms.CheckedListBox
    Friend WithEvents AccomTV As System.Windows.Forms.TreeView
    Friend WithEvents accom_DayGuarantee As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents accomroomtype_DateHandler As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents CountryView As System.Data.DataView
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand

    ''' <summary>
    ''' Container for designer-created components; Dispose releases it together with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' User-facing refusal texts, one for each check above; keep each in step with the condition
    ''' its query tests.
    ''' </summary>
    Private Const MSG_ACCOMODATION_IS_ON_RESERVATION As String = "Van olyan foglalás amely ehhez a szálláshoz tartozik, ezért a szállás nem törölhető!"
    ''' <summary>
    ''' This message blocks deleting a room type that a reservation still uses. It differs from the
    ''' lodging message above only in naming the room type.
    ''' </summary>
    Private Const MSG_ACCOMROOMTYPE_IS_ON_RESERVATION As String = "Van olyan foglalás amely ehhez a szobatípushoz tartozik, ezért a szobatípus nem törölhető!"
    ''' <summary>
    ''' This message uses the same wording for a room type that a service still uses, so the user
    ''' can tell the two refusals apart.
    ''' </summary>
    Private Const MSG_ACCOMROOMTYPE_IS_ON_PROGRAMSERVICE As String = "Van olyan szolgáltatás amely ehhez a szobatípushoz tartozik, ezért a szobatípus nem törölhető!"

    ''' <summary>
    ''' Field initializers such as this one run after MyBase.New returns and before
    ''' InitializeComponent, so each new form instance starts with the flag False.
    ''' </summary>
    Private PosChanged As Boolean = False
    ''' <summary>
    ''' The field has no initializer, so it stays Nothing until code assigns a CurrencyManager to
    ''' it. Unlike RoomTypeCM below, it does not set Nothing explicitly, but the resulting value is
    ''' the same.
    ''' </summary>
    Private accomPicCM As System.Windows.Forms.CurrencyManager
    Private RoomTypeCM As System.Windows.Forms.CurrencyManager = Nothing
    ''' <summary>
    ''' The field starts True on every instance, whichever constructor created the form.
    ''' </summary>
    Private Editable As Boolean = True

    ''' <summary>
    ''' A parameterless constructor lets the Windows Forms designer create the form. It calls the
    ''' base parameterless constructor, so this form supplies neither a lodging id nor a form type.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Passes the lodging id and form type straight to the base data form before the controls are
    ''' built.
    ''' </summary>
    Public Sub New(ByVal accom_UniId As Integer, ByVal FormType As CaltaVik.Enums.FormTypes)
        ' MyBase.New must be the first statement in the constructor. The base form therefore
        ' already holds the id and type before any control below exists.
        MyBase.New(accom_UniId, FormType)
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Same as the overload above but always hands the base form 0 as the lodging id.
    ''' </summary>
    Public Sub New(ByVal FormType As CaltaVik.Enums.FormTypes)
        ' For example, New(someType) reaches the base form exactly like New(0, someType). The
        ' fixed 0 is the only thing that separates this overload from the two-argument one.
        MyBase.New(0, FormType)
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Components are released only on an explicit dispose and only when the container exists; the
    ''' base form is disposed in every case.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso short-circuits, so a call with disposing set to False never reads components.
        ' When the container was never created, the call also skips components and goes straight
        ' to the base dispose.
        If disposing AndAlso components IsNot Nothing Then
            ' Disposing the container also disposes each component that was added to it, so those
            ' components do not need to be released one by one here.
            components.Dispose()
        End If
        ' Runs after the components are released, whether or not disposing is true.
        MyBase.Dispose(disposing)
    End Sub
End Class
