Partial Class daldelorProgram
    Inherits CaltaVik.DataForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ProgramDS As Reservation.ProgramDS
    Friend WithEvents c_prog_Name As System.Windows.Forms.TextBox
    Friend WithEvents prog_Roundtour As System.Windows.Forms.CheckBox
    Friend WithEvents n_prog_progtype_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents n_prog_catalog_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents prog_B2B As System.Windows.Forms.CheckBox
    Friend WithEvents prog_B2C As System.Windows.Forms.CheckBox
    Friend WithEvents c_prog_WebHomePage As System.Windows.Forms.TextBox
    Friend WithEvents c_prog_Comment As System.Windows.Forms.TextBox
    Friend WithEvents c_prog_Code As C1.Win.C1Input.C1TextBox
    Friend WithEvents ProgramDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents ProgramServiceBTN As System.Windows.Forms.Button
    Friend WithEvents ProgramTree As System.Windows.Forms.TreeView
    Friend WithEvents CountryView As System.Data.DataView
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ProgramCountryView As System.Data.DataView
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ProgramCountryDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents ProgCountry_DeleteBTN As System.Windows.Forms.Button
    Friend WithEvents ProgCountry_AddNewBTN As System.Windows.Forms.Button
    Friend WithEvents n_progcountry_country_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents n_prog_Organizer_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents SqlUpdateCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents prog_TurnHandler As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Active As System.Windows.Forms.RadioButton
    Friend WithEvents Inactive As System.Windows.Forms.RadioButton
    Friend WithEvents prog_Active As System.Windows.Forms.CheckBox
    Friend WithEvents NextNumber As System.Windows.Forms.Button
    Friend WithEvents prog_AllowMoreTurn As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents AccomPic_AddNewBTN As System.Windows.Forms.Button
    Friend WithEvents AccomPic_DeleteBTN As System.Windows.Forms.Button
    Friend WithEvents ProgramPictureView As System.Data.DataView
    Friend WithEvents ProgramPictureDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand3 As System.Data.SqlClient.SqlCommand

    Private _isOpenedFromReservation As Boolean
    Private filterProgram As String = ""
    Private _reservationCM As System.Windows.Forms.CurrencyManager
    Private progPicCM As System.Windows.Forms.CurrencyManager
    Private ProgCode As String = ""
    Private ProgCountryCM As System.Windows.Forms.CurrencyManager

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal FormType As CaltaVik.Enums.FormTypes)
        Me.New(FormType, False, Nothing)
    End Sub

    Public Sub New(ByVal FormType As CaltaVik.Enums.FormTypes, ByVal isOpenedFromReservation As Boolean, ByVal ReservationCM As System.Windows.Forms.CurrencyManager)
        MyBase.New(0, FormType)
        _isOpenedFromReservation = isOpenedFromReservation
        _reservationCM = ReservationCM
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
