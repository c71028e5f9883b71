Imports System
Imports System.Data.SqlClient
Imports CaltaVik
Imports System.Web.Mail
Imports CrystalDecisions.CrystalReports.Engine
Imports System.ComponentModel


Partial Public Class daldelorAccomodation

	Inherits CaltaVik.DataForm

	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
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
    ''' Counts active reservation lines on active reservations that point at this lodging; a
    ''' non-zero result means the lodging must not be deleted. Reservations whose status id is 6 are
    ''' left out, so only they can share a lodging that still gets deleted.
    ''' </summary>
    Private Const SQL_IS_ACCOMODATION_ON_RESERVATION As String = "SELECT ISNULL(COUNT(*),0) FROM istAccomodation INNER JOIN istReservationDetail ON resdet_accom_UniId=accom_UniId AND resdet_SysActive=1 INNER JOIN istReservation ON resdet_res_TechId=res_TechId AND res_SysActive=1 AND res_resstat_UniId<>6 WHERE accom_SysActive=1 AND accom_UniId=@accom_UniId"
    ''' <summary>
    ''' Unlike the lodging check, this one has no reservation status filter: any active reservation
    ''' on the room type blocks it. It also requires the parent lodging to be active, so a room type
    ''' under an inactive lodging counts 0 here. The detail must match both the lodging and the room
    ''' type id.
    ''' </summary>
    Private Const SQL_IS_ACCOMROOMTYPE_ON_RESERVATION As String = "SELECT ISNULL(COUNT(*),0) FROM istAccomRoomType INNER JOIN istAccomodation ON accomroomtype_accom_UniId=accom_UniId AND accom_SysActive=1 INNER JOIN istReservationDetail ON resdet_accom_UniId=accom_UniId AND resdet_accomroomtype_UniId=accomroomtype_UniId AND resdet_SysActive=1 INNER JOIN istReservation ON resdet_res_TechId=res_TechId AND res_SysActive=1 WHERE accomroomtype_SysActive=1 AND accomroomtype_UniId=@accomroomtype_UniId"
    ''' <summary>
    ''' Counts active offered services that use the room type; any non-zero result blocks its
    ''' deletion, independently of the reservation check above.
    ''' </summary>
    Private Const SQL_IS_ACCOMROOMTYPE_ON_PROGRAMSERVICE As String = "SELECT ISNULL(COUNT(*),0) FROM istAccomRoomType INNER JOIN istProgramService ON progserv_accomroomtype_UniId=accomroomtype_UniId AND progserv_SysActive=1 WHERE accomroomtype_SysActive=1 AND accomroomtype_UniId=@accomroomtype_UniId"
    ''' <summary>
    ''' User-facing refusal texts, one for each check above; keep each in step with the condition
    ''' its query tests.
    ''' </summary>
    Private Const MSG_ACCOMODATION_IS_ON_RESERVATION As String = "Van olyan foglalás amely ehhez a szálláshoz tartozik, ezért a szállás nem törölhető!"
    Private Const MSG_ACCOMROOMTYPE_IS_ON_RESERVATION As String = "Van olyan foglalás amely ehhez a szobatípushoz tartozik, ezért a szobatípus nem törölhető!"
    Private Const MSG_ACCOMROOMTYPE_IS_ON_PROGRAMSERVICE As String = "Van olyan szolgáltatás amely ehhez a szobatípushoz tartozik, ezért a szobatípus nem törölhető!"

    Private PosChanged As Boolean = False
    Private accomPicCM As System.Windows.Forms.CurrencyManager
    Private RoomTypeCM As System.Windows.Forms.CurrencyManager = Nothing
    Private Editable As Boolean = True

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Passes the lodging id and form type straight to the base data form before the controls are
    ''' built.
    ''' </summary>
    Public Sub New(ByVal accom_UniId As Integer, ByVal FormType As CaltaVik.Enums.FormTypes)
        MyBase.New(accom_UniId, FormType)
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Same as the overload above but always hands the base form 0 as the lodging id.
    ''' </summary>
    Public Sub New(ByVal FormType As CaltaVik.Enums.FormTypes)
        MyBase.New(0, FormType)
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Components are released only on an explicit dispose and only when the container exists; the
    ''' base form is disposed in every case.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs after the components are released, whether or not disposing is true.
        MyBase.Dispose(disposing)
    End Sub
End Class
