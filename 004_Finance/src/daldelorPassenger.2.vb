Imports CaltaVik.CommonLib
Imports CaltaVik.CommonVb
Imports CaltaVik.Constants
Imports CaltaVik.SessionLib
Imports CaltaVik.UserRight
Imports CaltaVik.lib
Imports System.Drawing.Color
Imports System.Windows.Forms.BorderStyle
Imports C1.Win.C1List
Imports C1.Win.C1Input
Imports System.Data.SqlClient
Imports System
Imports CaltaVik.Message.CommonMessage

#If CONFIG = "Release" Then
Imports CaltaVik.FinanceService
#End If

#If CONFIG = "Debug" Then
Imports CaltaVik.FinanceSvc
#End If

Partial Public Class daldelorPassenger
    Inherits CaltaVik.DataForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorPassenger))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.BaseDataTP = New System.Windows.Forms.TabPage
        Me.n_pass_Mister_UniId = New System.Windows.Forms.ComboBox
        Me.PassengerDS = New Finance.PassengerDS
        Me.PassengerAvailGrid = New CaltaVik.AvailGrid
        Me.pass_CertExpDate = New C1.Win.C1Input.C1DateEdit
        Me.pass_CertFillOutDate = New C1.Win.C1Input.C1DateEdit
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.n_pass_Media = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.c_pass_MembershipCard = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.c_pass_LastName = New System.Windows.Forms.TextBox
        Me.pass_Etiquette = New System.Windows.Forms.CheckBox
        Me.c_pass_Comment = New System.Windows.Forms.TextBox
        Me.c_pass_CertNumber = New System.Windows.Forms.TextBox
        Me.c_pass_MotherName = New System.Windows.Forms.TextBox
        Me.c_pass_FirstName = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.n_pass_Prefix_UniId = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.pass_DateOfBirth = New C1.Win.C1Input.C1DateEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.i_pass_Sex = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TransferToClient = New System.Windows.Forms.CheckBox
        Me.pass_Child = New System.Windows.Forms.CheckBox
        Me.ProfilTP = New System.Windows.Forms.TabPage
        Me.ProfilePNL = New System.Windows.Forms.Panel
        Me.C1DateEdit5 = New C1.Win.C1Input.C1DateEdit
        Me.ProfileView = New System.Data.DataView
        Me.Label15 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.prof_profiletype_UniId = New System.Windows.Forms.ComboBox
        Me.ModifyProfileBTN = New System.Windows.Forms.Button
        Me.AddNewProfileBTN = New System.Windows.Forms.Button
        Me.DeleteProfileBTN = New System.Windows.Forms.Button
        Me.SaveProfileBTN = New System.Windows.Forms.Button
        Me.CancelProfileBTN = New System.Windows.Forms.Button
        Me.InformationTP = New System.Windows.Forms.TabPage
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.PrintButton = New System.Windows.Forms.Button
        Me.LoadReservationsBTN = New System.Windows.Forms.Button
        Me.pass_User_TechId = New System.Windows.Forms.ComboBox
        Me.pass_Office_TechId = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.C1DateEdit7 = New C1.Win.C1Input.C1DateEdit
        Me.C1DateEdit6 = New C1.Win.C1Input.C1DateEdit
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Reservations = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn6 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn5 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.CustomerBTN = New System.Windows.Forms.Button
        Me.c_client_Name = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.C1DateEdit4 = New C1.Win.C1Input.C1DateEdit
        Me.c_pass_Code = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.PassengerDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.ProfileDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand2 = New System.Data.SqlClient.SqlCommand
        Me.Label23 = New System.Windows.Forms.Label
        Me.c_pass_Name = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PartnerMenu = New C1.Win.C1Command.C1ContextMenu
        Me.Insert_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.Insert_Command = New C1.Win.C1Command.C1Command
        Me.Delete_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.Delete_Command = New C1.Win.C1Command.C1Command
        Me._CommandHolder = New C1.Win.C1Command.C1CommandHolder
        Me.PrintMenu = New C1.Win.C1Command.C1ContextMenu
        Me.Command_PrintView_Link = New C1.Win.C1Command.C1CommandLink
        Me.Command_Print_Link = New C1.Win.C1Command.C1CommandLink
        Me.Command_Save_Link = New C1.Win.C1Command.C1CommandLink
        Me.Command_PrintView = New C1.Win.C1Command.C1Command
        Me.Command_Print = New C1.Win.C1Command.C1Command
        Me.Command_Save = New C1.Win.C1Command.C1Command
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.BaseDataTP.SuspendLayout()
        CType(Me.PassengerDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pass_CertExpDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pass_CertFillOutDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pass_DateOfBirth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProfilTP.SuspendLayout()
        Me.ProfilePNL.SuspendLayout()
        CType(Me.C1DateEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProfileView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InformationTP.SuspendLayout()
        CType(Me.C1DateEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1DateEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reservations, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1DateEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me._CommandHolder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ParentView
        '
        Me.ParentView.Table = Me.PassengerDS.istPassenger
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.BaseDataTP)
        Me.TabControl1.Controls.Add(Me.ProfilTP)
        Me.TabControl1.Controls.Add(Me.InformationTP)
        Me.TabControl1.ItemSize = New System.Drawing.Size(66, 18)
        Me.TabControl1.Location = New System.Drawing.Point(8, 88)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(592, 416)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.Tag = "CONTAINER"
        '
        'BaseDataTP
        '
        Me.BaseDataTP.Controls.Add(Me.n_pass_Mister_UniId)
        Me.BaseDataTP.Controls.Add(Me.PassengerAvailGrid)
        Me.BaseDataTP.Controls.Add(Me.pass_CertExpDate)
        Me.BaseDataTP.Controls.Add(Me.pass_CertFillOutDate)
        Me.BaseDataTP.Controls.Add(Me.CheckBox2)
        Me.BaseDataTP.Controls.Add(Me.n_pass_Media)
        Me.BaseDataTP.Controls.Add(Me.Label13)
        Me.BaseDataTP.Controls.Add(Me.c_pass_MembershipCard)
        Me.BaseDataTP.Controls.Add(Me.Label12)
        Me.BaseDataTP.Controls.Add(Me.c_pass_LastName)
        Me.BaseDataTP.Controls.Add(Me.pass_Etiquette)
        Me.BaseDataTP.Controls.Add(Me.c_pass_Comment)
        Me.BaseDataTP.Controls.Add(Me.c_pass_CertNumber)
        Me.BaseDataTP.Controls.Add(Me.c_pass_MotherName)
        Me.BaseDataTP.Controls.Add(Me.c_pass_FirstName)
        Me.BaseDataTP.Controls.Add(Me.Label6)
        Me.BaseDataTP.Controls.Add(Me.Label4)
        Me.BaseDataTP.Controls.Add(Me.Label2)
        Me.BaseDataTP.Controls.Add(Me.n_pass_Prefix_UniId)
        Me.BaseDataTP.Controls.Add(Me.Label1)
        Me.BaseDataTP.Controls.Add(Me.Label58)
        Me.BaseDataTP.Controls.Add(Me.pass_DateOfBirth)
        Me.BaseDataTP.Controls.Add(Me.Label5)
        Me.BaseDataTP.Controls.Add(Me.i_pass_Sex)
        Me.BaseDataTP.Controls.Add(Me.Label10)
        Me.BaseDataTP.Controls.Add(Me.Label11)
        Me.BaseDataTP.Controls.Add(Me.TransferToClient)
        Me.BaseDataTP.Controls.Add(Me.pass_Child)
        Me.BaseDataTP.Location = New System.Drawing.Point(4, 22)
        Me.BaseDataTP.Name = "BaseDataTP"
        Me.BaseDataTP.Size = New System.Drawing.Size(584, 390)
        Me.BaseDataTP.TabIndex = 0
        Me.BaseDataTP.Tag = "CONTAINER"
        Me.BaseDataTP.Text = "Alapadatok"
        '
        'n_pass_Mister_UniId
        '
        Me.n_pass_Mister_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_pass_Mister_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "pass_Mister_UniId"))
        Me.n_pass_Mister_UniId.DataSource = Me.PassengerDS.istMister
        Me.n_pass_Mister_UniId.DisplayMember = "mist_Name"
        Me.n_pass_Mister_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_pass_Mister_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.n_pass_Mister_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_pass_Mister_UniId.ItemHeight = 13
        Me.n_pass_Mister_UniId.Location = New System.Drawing.Point(120, 8)
        Me.n_pass_Mister_UniId.Name = "n_pass_Mister_UniId"
        Me.n_pass_Mister_UniId.Size = New System.Drawing.Size(56, 21)
        Me.n_pass_Mister_UniId.TabIndex = 160
        Me.n_pass_Mister_UniId.Tag = "INPUT"
        Me.n_pass_Mister_UniId.ValueMember = "mist_UniId"
        '
        'PassengerDS
        '
        Me.PassengerDS.DataSetName = "PassengerDS"
        Me.PassengerDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'PassengerAvailGrid
        '
        Me.PassengerAvailGrid.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PassengerAvailGrid.AvailGridType = CaltaVik.Enums.AvailGridType.Passenger
        Me.PassengerAvailGrid.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(168, Byte), Integer))
        Me.PassengerAvailGrid.CityTable = "istCity"
        Me.PassengerAvailGrid.ControlsBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.PassengerAvailGrid.ControlsForeColor = System.Drawing.Color.Black
        Me.PassengerAvailGrid.CountryTable = "istCountry"
        Me.PassengerAvailGrid.ForeignId = 0
        Me.PassengerAvailGrid.ForeignTable = "istPassenger"
        Me.PassengerAvailGrid.GridLineColor = System.Drawing.SystemColors.Control
        Me.PassengerAvailGrid.HeaderBackColor = System.Drawing.SystemColors.Control
        Me.PassengerAvailGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ErrorProvider.SetIconAlignment(Me.PassengerAvailGrid, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.PassengerAvailGrid.LinkColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(168, Byte), Integer))
        Me.PassengerAvailGrid.Location = New System.Drawing.Point(120, 104)
        Me.PassengerAvailGrid.Name = "PassengerAvailGrid"
        Me.PassengerAvailGrid.ParentDataForm = Me
        Me.PassengerAvailGrid.ReadOnly = False
        Me.PassengerAvailGrid.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(168, Byte), Integer))
        Me.PassengerAvailGrid.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.PassengerAvailGrid.Size = New System.Drawing.Size(456, 162)
        Me.PassengerAvailGrid.TabIndex = 10
        '
        'pass_CertExpDate
        '
        Me.pass_CertExpDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.pass_CertExpDate.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pass_CertExpDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "pass_CertExpDate"))
        Me.pass_CertExpDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.pass_CertExpDate.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.pass_CertExpDate.Location = New System.Drawing.Point(472, 80)
        Me.pass_CertExpDate.Name = "pass_CertExpDate"
        Me.pass_CertExpDate.Size = New System.Drawing.Size(104, 20)
        Me.pass_CertExpDate.TabIndex = 9
        Me.pass_CertExpDate.Tag = "INPUT"
        Me.pass_CertExpDate.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'pass_CertFillOutDate
        '
        Me.pass_CertFillOutDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.pass_CertFillOutDate.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pass_CertFillOutDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "pass_CertFillOutDate"))
        Me.pass_CertFillOutDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.pass_CertFillOutDate.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.ErrorProvider.SetIconAlignment(Me.pass_CertFillOutDate, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.pass_CertFillOutDate.Location = New System.Drawing.Point(352, 80)
        Me.pass_CertFillOutDate.Name = "pass_CertFillOutDate"
        Me.pass_CertFillOutDate.Size = New System.Drawing.Size(104, 20)
        Me.pass_CertFillOutDate.TabIndex = 8
        Me.pass_CertFillOutDate.Tag = "INPUT"
        Me.pass_CertFillOutDate.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'CheckBox2
        '
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "pass_Banned"))
        Me.CheckBox2.ForeColor = System.Drawing.Color.Red
        Me.CheckBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox2.Location = New System.Drawing.Point(472, 272)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.TabIndex = 13
        Me.CheckBox2.Tag = "INPUT"
        Me.CheckBox2.Text = "Tiltott"
        '
        'n_pass_Media
        '
        Me.n_pass_Media.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_pass_Media.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "pass_Media_UniId"))
        Me.n_pass_Media.DataSource = Me.PassengerDS.istMedia
        Me.n_pass_Media.DisplayMember = "media_Name"
        Me.n_pass_Media.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_pass_Media.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.n_pass_Media, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_pass_Media.ItemHeight = 13
        Me.n_pass_Media.Location = New System.Drawing.Point(120, 296)
        Me.n_pass_Media.Name = "n_pass_Media"
        Me.n_pass_Media.Size = New System.Drawing.Size(224, 21)
        Me.n_pass_Media.TabIndex = 12
        Me.n_pass_Media.Tag = "INPUT"
        Me.n_pass_Media.ValueMember = "media_UniId"
        '
        'Label13
        '
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(8, 299)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(112, 16)
        Me.Label13.TabIndex = 154
        Me.Label13.Text = "Média:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'c_pass_MembershipCard
        '
        Me.c_pass_MembershipCard.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_pass_MembershipCard.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "pass_MembershipCard"))
        Me.c_pass_MembershipCard.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_pass_MembershipCard.Location = New System.Drawing.Point(120, 272)
        Me.c_pass_MembershipCard.MaxLength = 50
        Me.c_pass_MembershipCard.Name = "c_pass_MembershipCard"
        Me.c_pass_MembershipCard.Size = New System.Drawing.Size(224, 20)
        Me.c_pass_MembershipCard.TabIndex = 11
        Me.c_pass_MembershipCard.Tag = "INPUT-SEARCH"
        Me.c_pass_MembershipCard.Text = ""
        '
        'Label12
        '
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(8, 275)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(112, 16)
        Me.Label12.TabIndex = 152
        Me.Label12.Text = "Törzskártyaszám:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'c_pass_LastName
        '
        Me.c_pass_LastName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_pass_LastName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "pass_LastName"))
        Me.c_pass_LastName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_pass_LastName.Location = New System.Drawing.Point(400, 8)
        Me.c_pass_LastName.MaxLength = 50
        Me.c_pass_LastName.Name = "c_pass_LastName"
        Me.c_pass_LastName.Size = New System.Drawing.Size(176, 20)
        Me.c_pass_LastName.TabIndex = 2
        Me.c_pass_LastName.Tag = "INPUT"
        Me.c_pass_LastName.Text = ""
        '
        'pass_Etiquette
        '
        Me.pass_Etiquette.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "pass_Etiquette"))
        Me.pass_Etiquette.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pass_Etiquette.Location = New System.Drawing.Point(472, 296)
        Me.pass_Etiquette.Name = "pass_Etiquette"
        Me.pass_Etiquette.TabIndex = 14
        Me.pass_Etiquette.Tag = "INPUT"
        Me.pass_Etiquette.Text = "Etikett"
        '
        'c_pass_Comment
        '
        Me.c_pass_Comment.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_pass_Comment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "pass_Comment"))
        Me.c_pass_Comment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_pass_Comment.Location = New System.Drawing.Point(120, 320)
        Me.c_pass_Comment.Multiline = True
        Me.c_pass_Comment.Name = "c_pass_Comment"
        Me.c_pass_Comment.Size = New System.Drawing.Size(456, 64)
        Me.c_pass_Comment.TabIndex = 15
        Me.c_pass_Comment.Tag = "INPUT"
        Me.c_pass_Comment.Text = ""
        '
        'c_pass_CertNumber
        '
        Me.c_pass_CertNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_pass_CertNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.c_pass_CertNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "pass_CertNumber"))
        Me.c_pass_CertNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.c_pass_CertNumber, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.c_pass_CertNumber.Location = New System.Drawing.Point(120, 80)
        Me.c_pass_CertNumber.MaxLength = 20
        Me.c_pass_CertNumber.Name = "c_pass_CertNumber"
        Me.c_pass_CertNumber.Size = New System.Drawing.Size(144, 20)
        Me.c_pass_CertNumber.TabIndex = 7
        Me.c_pass_CertNumber.Tag = "INPUT-SEARCH"
        Me.c_pass_CertNumber.Text = ""
        '
        'c_pass_MotherName
        '
        Me.c_pass_MotherName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_pass_MotherName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "pass_MotherName"))
        Me.c_pass_MotherName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.c_pass_MotherName, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.c_pass_MotherName.Location = New System.Drawing.Point(120, 56)
        Me.c_pass_MotherName.MaxLength = 50
        Me.c_pass_MotherName.Name = "c_pass_MotherName"
        Me.c_pass_MotherName.Size = New System.Drawing.Size(224, 20)
        Me.c_pass_MotherName.TabIndex = 6
        Me.c_pass_MotherName.Tag = "INPUT-SEARCH"
        Me.c_pass_MotherName.Text = ""
        '
        'c_pass_FirstName
        '
        Me.c_pass_FirstName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_pass_FirstName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "pass_FirstName"))
        Me.c_pass_FirstName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_pass_FirstName.Location = New System.Drawing.Point(232, 8)
        Me.c_pass_FirstName.MaxLength = 50
        Me.c_pass_FirstName.Name = "c_pass_FirstName"
        Me.c_pass_FirstName.Size = New System.Drawing.Size(168, 20)
        Me.c_pass_FirstName.TabIndex = 1
        Me.c_pass_FirstName.Tag = "INPUT"
        Me.c_pass_FirstName.Text = ""
        '
        'Label6
        '
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(8, 323)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 16)
        Me.Label6.TabIndex = 125
        Me.Label6.Text = "Megjegyzés:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(8, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 16)
        Me.Label4.TabIndex = 123
        Me.Label4.Text = "Anyja neve:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(8, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 16)
        Me.Label2.TabIndex = 122
        Me.Label2.Text = "Útlevél/Igaz. szám:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'n_pass_Prefix_UniId
        '
        Me.n_pass_Prefix_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_pass_Prefix_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "pass_prefix_UniId"))
        Me.n_pass_Prefix_UniId.DataSource = Me.PassengerDS.istPrefix
        Me.n_pass_Prefix_UniId.DisplayMember = "prefix_Name"
        Me.n_pass_Prefix_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_pass_Prefix_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.n_pass_Prefix_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_pass_Prefix_UniId.ItemHeight = 13
        Me.n_pass_Prefix_UniId.Location = New System.Drawing.Point(176, 8)
        Me.n_pass_Prefix_UniId.Name = "n_pass_Prefix_UniId"
        Me.n_pass_Prefix_UniId.Size = New System.Drawing.Size(56, 21)
        Me.n_pass_Prefix_UniId.TabIndex = 0
        Me.n_pass_Prefix_UniId.Tag = "INPUT"
        Me.n_pass_Prefix_UniId.ValueMember = "prefix_UniId"
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(8, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Név:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Symbol", 8.25!)
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(456, 83)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(16, 16)
        Me.Label58.TabIndex = 158
        Me.Label58.Text = "-"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'pass_DateOfBirth
        '
        Me.pass_DateOfBirth.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.pass_DateOfBirth.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pass_DateOfBirth.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "pass_DateOfBirth"))
        Me.pass_DateOfBirth.EmptyAsNull = True
        Me.pass_DateOfBirth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.pass_DateOfBirth.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.ErrorProvider.SetIconAlignment(Me.pass_DateOfBirth, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.pass_DateOfBirth.Location = New System.Drawing.Point(120, 32)
        Me.pass_DateOfBirth.Name = "pass_DateOfBirth"
        Me.pass_DateOfBirth.Size = New System.Drawing.Size(112, 20)
        Me.pass_DateOfBirth.TabIndex = 3
        Me.pass_DateOfBirth.Tag = "INPUT-SEARCH"
        Me.pass_DateOfBirth.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label5
        '
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(8, 35)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 16)
        Me.Label5.TabIndex = 124
        Me.Label5.Text = "Születési dátum:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'i_pass_Sex
        '
        Me.i_pass_Sex.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.i_pass_Sex.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "pass_Sex"))
        Me.i_pass_Sex.DataSource = Me.PassengerDS.istSex
        Me.i_pass_Sex.DisplayMember = "sex_Name"
        Me.i_pass_Sex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.i_pass_Sex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.i_pass_Sex, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.i_pass_Sex.ItemHeight = 13
        Me.i_pass_Sex.Location = New System.Drawing.Point(472, 32)
        Me.i_pass_Sex.Name = "i_pass_Sex"
        Me.i_pass_Sex.Size = New System.Drawing.Size(104, 21)
        Me.i_pass_Sex.TabIndex = 5
        Me.i_pass_Sex.Tag = "INPUT"
        Me.i_pass_Sex.ValueMember = "sex_UniId"
        '
        'Label10
        '
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(416, 35)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 16)
        Me.Label10.TabIndex = 143
        Me.Label10.Text = "Neme:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(280, 83)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 16)
        Me.Label11.TabIndex = 159
        Me.Label11.Text = "Érvényes:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TransferToClient
        '
        Me.TransferToClient.Enabled = False
        Me.TransferToClient.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TransferToClient.Location = New System.Drawing.Point(352, 275)
        Me.TransferToClient.Name = "TransferToClient"
        Me.TransferToClient.Size = New System.Drawing.Size(104, 16)
        Me.TransferToClient.TabIndex = 161
        Me.TransferToClient.Text = "Vevőtörzsbe is"
        '
        'pass_Child
        '
        Me.pass_Child.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "pass_Child"))
        Me.pass_Child.Enabled = False
        Me.pass_Child.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pass_Child.Location = New System.Drawing.Point(248, 30)
        Me.pass_Child.Name = "pass_Child"
        Me.pass_Child.TabIndex = 4
        Me.pass_Child.Tag = "INPUT"
        Me.pass_Child.Text = "Gyermek"
        '
        'ProfilTP
        '
        Me.ProfilTP.Controls.Add(Me.ProfilePNL)
        Me.ProfilTP.Location = New System.Drawing.Point(4, 22)
        Me.ProfilTP.Name = "ProfilTP"
        Me.ProfilTP.Size = New System.Drawing.Size(584, 390)
        Me.ProfilTP.TabIndex = 1
        Me.ProfilTP.Tag = "CONTAINER"
        Me.ProfilTP.Text = "Profil"
        Me.ProfilTP.Visible = False
        '
        'ProfilePNL
        '
        Me.ProfilePNL.Controls.Add(Me.C1DateEdit5)
        Me.ProfilePNL.Controls.Add(Me.Label15)
        Me.ProfilePNL.Controls.Add(Me.ListBox1)
        Me.ProfilePNL.Controls.Add(Me.TextBox3)
        Me.ProfilePNL.Controls.Add(Me.Label17)
        Me.ProfilePNL.Controls.Add(Me.Label16)
        Me.ProfilePNL.Controls.Add(Me.prof_profiletype_UniId)
        Me.ProfilePNL.Controls.Add(Me.ModifyProfileBTN)
        Me.ProfilePNL.Controls.Add(Me.AddNewProfileBTN)
        Me.ProfilePNL.Controls.Add(Me.DeleteProfileBTN)
        Me.ProfilePNL.Controls.Add(Me.SaveProfileBTN)
        Me.ProfilePNL.Controls.Add(Me.CancelProfileBTN)
        Me.ProfilePNL.Location = New System.Drawing.Point(8, 8)
        Me.ProfilePNL.Name = "ProfilePNL"
        Me.ProfilePNL.Size = New System.Drawing.Size(568, 376)
        Me.ProfilePNL.TabIndex = 146
        '
        'C1DateEdit5
        '
        Me.C1DateEdit5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.C1DateEdit5.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1DateEdit5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfileView, "prof_Date"))
        Me.C1DateEdit5.Enabled = False
        Me.C1DateEdit5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.C1DateEdit5.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.C1DateEdit5.Location = New System.Drawing.Point(328, 24)
        Me.C1DateEdit5.Name = "C1DateEdit5"
        Me.C1DateEdit5.Size = New System.Drawing.Size(112, 20)
        Me.C1DateEdit5.TabIndex = 2
        Me.C1DateEdit5.Tag = Nothing
        Me.C1DateEdit5.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'ProfileView
        '
        Me.ProfileView.Table = Me.PassengerDS.istProfile
        '
        'Label15
        '
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(232, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(96, 16)
        Me.Label15.TabIndex = 141
        Me.Label15.Text = "Profiltípus:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ListBox1.DataSource = Me.ProfileView
        Me.ListBox1.DisplayMember = "profiletype_Name"
        Me.ListBox1.Location = New System.Drawing.Point(0, 0)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(216, 368)
        Me.ListBox1.TabIndex = 0
        Me.ListBox1.Tag = "CONTROL"
        Me.ListBox1.ValueMember = "prof_profiletype_UniId"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProfileView, "prof_Comment"))
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox3.Location = New System.Drawing.Point(328, 48)
        Me.TextBox3.MaxLength = 100
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(240, 96)
        Me.TextBox3.TabIndex = 3
        Me.TextBox3.Tag = "INPUT"
        Me.TextBox3.Text = ""
        '
        'Label17
        '
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(232, 48)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(96, 16)
        Me.Label17.TabIndex = 145
        Me.Label17.Text = "Megjegyzés:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(232, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(96, 16)
        Me.Label16.TabIndex = 143
        Me.Label16.Text = "Felvitel dátuma:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'prof_profiletype_UniId
        '
        Me.prof_profiletype_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.prof_profiletype_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ProfileView, "prof_profiletype_UniId"))
        Me.prof_profiletype_UniId.DataSource = Me.PassengerDS.istProfileType
        Me.prof_profiletype_UniId.DisplayMember = "profiletype_Name"
        Me.prof_profiletype_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prof_profiletype_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconPadding(Me.prof_profiletype_UniId, -258)
        Me.prof_profiletype_UniId.ItemHeight = 13
        Me.prof_profiletype_UniId.Location = New System.Drawing.Point(328, 0)
        Me.prof_profiletype_UniId.Name = "prof_profiletype_UniId"
        Me.prof_profiletype_UniId.Size = New System.Drawing.Size(240, 21)
        Me.prof_profiletype_UniId.TabIndex = 1
        Me.prof_profiletype_UniId.Tag = "INPUT"
        Me.prof_profiletype_UniId.ValueMember = "profiletype_UniId"
        '
        'ModifyProfileBTN
        '
        Me.ModifyProfileBTN.Enabled = False
        Me.ModifyProfileBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ModifyProfileBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ModifyProfileBTN.ImageIndex = 1
        Me.ModifyProfileBTN.ImageList = Me.ImageList
        Me.ModifyProfileBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ModifyProfileBTN.Location = New System.Drawing.Point(480, 152)
        Me.ModifyProfileBTN.Name = "ModifyProfileBTN"
        Me.ModifyProfileBTN.Size = New System.Drawing.Size(88, 24)
        Me.ModifyProfileBTN.TabIndex = 5
        Me.ModifyProfileBTN.Tag = ""
        Me.ModifyProfileBTN.Text = "     Módosítás"
        '
        'AddNewProfileBTN
        '
        Me.AddNewProfileBTN.Enabled = False
        Me.AddNewProfileBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AddNewProfileBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AddNewProfileBTN.ImageIndex = 0
        Me.AddNewProfileBTN.ImageList = Me.ImageList
        Me.AddNewProfileBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AddNewProfileBTN.Location = New System.Drawing.Point(384, 152)
        Me.AddNewProfileBTN.Name = "AddNewProfileBTN"
        Me.AddNewProfileBTN.Size = New System.Drawing.Size(88, 24)
        Me.AddNewProfileBTN.TabIndex = 4
        Me.AddNewProfileBTN.Tag = ""
        Me.AddNewProfileBTN.Text = "     Hozzáadás"
        '
        'DeleteProfileBTN
        '
        Me.DeleteProfileBTN.Enabled = False
        Me.DeleteProfileBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DeleteProfileBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeleteProfileBTN.ImageIndex = 2
        Me.DeleteProfileBTN.ImageList = Me.ImageList
        Me.DeleteProfileBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DeleteProfileBTN.Location = New System.Drawing.Point(480, 184)
        Me.DeleteProfileBTN.Name = "DeleteProfileBTN"
        Me.DeleteProfileBTN.Size = New System.Drawing.Size(88, 24)
        Me.DeleteProfileBTN.TabIndex = 6
        Me.DeleteProfileBTN.Tag = ""
        Me.DeleteProfileBTN.Text = "    Törlés"
        '
        'SaveProfileBTN
        '
        Me.SaveProfileBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SaveProfileBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SaveProfileBTN.ImageIndex = 3
        Me.SaveProfileBTN.ImageList = Me.ImageList
        Me.SaveProfileBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SaveProfileBTN.Location = New System.Drawing.Point(384, 152)
        Me.SaveProfileBTN.Name = "SaveProfileBTN"
        Me.SaveProfileBTN.Size = New System.Drawing.Size(88, 24)
        Me.SaveProfileBTN.TabIndex = 147
        Me.SaveProfileBTN.Tag = ""
        Me.SaveProfileBTN.Text = "    Mentés"
        '
        'CancelProfileBTN
        '
        Me.CancelProfileBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelProfileBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CancelProfileBTN.ImageIndex = 4
        Me.CancelProfileBTN.ImageList = Me.ImageList
        Me.CancelProfileBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CancelProfileBTN.Location = New System.Drawing.Point(480, 152)
        Me.CancelProfileBTN.Name = "CancelProfileBTN"
        Me.CancelProfileBTN.Size = New System.Drawing.Size(88, 24)
        Me.CancelProfileBTN.TabIndex = 148
        Me.CancelProfileBTN.Tag = ""
        Me.CancelProfileBTN.Text = "    Mégse"
        '
        'InformationTP
        '
        Me.InformationTP.Controls.Add(Me.StatusLabel)
        Me.InformationTP.Controls.Add(Me.PrintButton)
        Me.InformationTP.Controls.Add(Me.LoadReservationsBTN)
        Me.InformationTP.Controls.Add(Me.pass_User_TechId)
        Me.InformationTP.Controls.Add(Me.pass_Office_TechId)
        Me.InformationTP.Controls.Add(Me.Label9)
        Me.InformationTP.Controls.Add(Me.Label8)
        Me.InformationTP.Controls.Add(Me.C1DateEdit7)
        Me.InformationTP.Controls.Add(Me.C1DateEdit6)
        Me.InformationTP.Controls.Add(Me.Label21)
        Me.InformationTP.Controls.Add(Me.TextBox6)
        Me.InformationTP.Controls.Add(Me.Label22)
        Me.InformationTP.Controls.Add(Me.TextBox4)
        Me.InformationTP.Controls.Add(Me.Label20)
        Me.InformationTP.Controls.Add(Me.Label19)
        Me.InformationTP.Controls.Add(Me.Label18)
        Me.InformationTP.Controls.Add(Me.Reservations)
        Me.InformationTP.Location = New System.Drawing.Point(4, 22)
        Me.InformationTP.Name = "InformationTP"
        Me.InformationTP.Size = New System.Drawing.Size(584, 390)
        Me.InformationTP.TabIndex = 2
        Me.InformationTP.Tag = "CONTAINER"
        Me.InformationTP.Text = "Információ"
        Me.InformationTP.Visible = False
        '
        'StatusLabel
        '
        Me.StatusLabel.BackColor = System.Drawing.SystemColors.Highlight
        Me.StatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.StatusLabel.Location = New System.Drawing.Point(128, 9)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(440, 20)
        Me.StatusLabel.TabIndex = 170
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PrintButton
        '
        Me.PrintButton.Image = CType(resources.GetObject("PrintButton.Image"), System.Drawing.Image)
        Me.PrintButton.Location = New System.Drawing.Point(96, 9)
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Size = New System.Drawing.Size(32, 20)
        Me.PrintButton.TabIndex = 169
        '
        'LoadReservationsBTN
        '
        Me.LoadReservationsBTN.BackColor = System.Drawing.SystemColors.Control
        Me.LoadReservationsBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LoadReservationsBTN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LoadReservationsBTN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadReservationsBTN.Location = New System.Drawing.Point(9, 9)
        Me.LoadReservationsBTN.Name = "LoadReservationsBTN"
        Me.LoadReservationsBTN.Size = New System.Drawing.Size(88, 20)
        Me.LoadReservationsBTN.TabIndex = 168
        Me.LoadReservationsBTN.Tag = "CONTROL"
        Me.LoadReservationsBTN.Text = "Foglalások:"
        Me.LoadReservationsBTN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pass_User_TechId
        '
        Me.pass_User_TechId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.pass_User_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "pass_User_TechId"))
        Me.pass_User_TechId.DataSource = Me.PassengerDS.istUser
        Me.pass_User_TechId.DisplayMember = "user_Name"
        Me.pass_User_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.pass_User_TechId.Enabled = False
        Me.pass_User_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.pass_User_TechId.ItemHeight = 13
        Me.pass_User_TechId.Location = New System.Drawing.Point(376, 288)
        Me.pass_User_TechId.Name = "pass_User_TechId"
        Me.pass_User_TechId.Size = New System.Drawing.Size(200, 21)
        Me.pass_User_TechId.TabIndex = 164
        Me.pass_User_TechId.TabStop = False
        Me.pass_User_TechId.ValueMember = "user_TechId"
        '
        'pass_Office_TechId
        '
        Me.pass_Office_TechId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.pass_Office_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "pass_Office_TechId"))
        Me.pass_Office_TechId.DataSource = Me.PassengerDS.istOffice
        Me.pass_Office_TechId.DisplayMember = "office_Name"
        Me.pass_Office_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.pass_Office_TechId.Enabled = False
        Me.pass_Office_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.pass_Office_TechId.ItemHeight = 13
        Me.pass_Office_TechId.Location = New System.Drawing.Point(376, 312)
        Me.pass_Office_TechId.Name = "pass_Office_TechId"
        Me.pass_Office_TechId.Size = New System.Drawing.Size(200, 21)
        Me.pass_Office_TechId.TabIndex = 165
        Me.pass_Office_TechId.TabStop = False
        Me.pass_Office_TechId.ValueMember = "office_TechId"
        '
        'Label9
        '
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(312, 312)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 16)
        Me.Label9.TabIndex = 167
        Me.Label9.Text = "Iroda:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(312, 288)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 16)
        Me.Label8.TabIndex = 166
        Me.Label8.Text = "Rögzítő:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'C1DateEdit7
        '
        Me.C1DateEdit7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.C1DateEdit7.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1DateEdit7.Enabled = False
        Me.C1DateEdit7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.C1DateEdit7.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.C1DateEdit7.Location = New System.Drawing.Point(136, 288)
        Me.C1DateEdit7.Name = "C1DateEdit7"
        Me.C1DateEdit7.Size = New System.Drawing.Size(112, 20)
        Me.C1DateEdit7.TabIndex = 163
        Me.C1DateEdit7.TabStop = False
        Me.C1DateEdit7.Tag = Nothing
        Me.C1DateEdit7.Visible = False
        Me.C1DateEdit7.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'C1DateEdit6
        '
        Me.C1DateEdit6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.C1DateEdit6.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1DateEdit6.Enabled = False
        Me.C1DateEdit6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.C1DateEdit6.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.C1DateEdit6.Location = New System.Drawing.Point(136, 312)
        Me.C1DateEdit6.Name = "C1DateEdit6"
        Me.C1DateEdit6.Size = New System.Drawing.Size(112, 20)
        Me.C1DateEdit6.TabIndex = 162
        Me.C1DateEdit6.TabStop = False
        Me.C1DateEdit6.Tag = Nothing
        Me.C1DateEdit6.Visible = False
        Me.C1DateEdit6.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label21
        '
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(248, 360)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(32, 16)
        Me.Label21.TabIndex = 160
        Me.Label21.Text = "HUF"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.Visible = False
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.TextBox6.Enabled = False
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox6.Location = New System.Drawing.Point(136, 360)
        Me.TextBox6.MaxLength = 50
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(112, 20)
        Me.TextBox6.TabIndex = 159
        Me.TextBox6.TabStop = False
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = ""
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox6.Visible = False
        '
        'Label22
        '
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(8, 360)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(128, 16)
        Me.Label22.TabIndex = 158
        Me.Label22.Text = "Foglalások összege:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.TextBox4.Enabled = False
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox4.Location = New System.Drawing.Point(136, 336)
        Me.TextBox4.MaxLength = 50
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(48, 20)
        Me.TextBox4.TabIndex = 155
        Me.TextBox4.TabStop = False
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = ""
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox4.Visible = False
        '
        'Label20
        '
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(8, 336)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(128, 16)
        Me.Label20.TabIndex = 154
        Me.Label20.Text = "Foglalások száma:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Visible = False
        '
        'Label19
        '
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(8, 312)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(128, 16)
        Me.Label19.TabIndex = 144
        Me.Label19.Text = "Utolsó foglalás dátuma:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Visible = False
        '
        'Label18
        '
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(8, 288)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(128, 16)
        Me.Label18.TabIndex = 142
        Me.Label18.Text = "Első foglalás dátuma:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Visible = False
        '
        'Reservations
        '
        Me.Reservations.AllowSorting = False
        Me.Reservations.CaptionBackColor = System.Drawing.SystemColors.Highlight
        Me.Reservations.CaptionFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Reservations.CaptionForeColor = System.Drawing.SystemColors.Info
        Me.Reservations.CaptionText = "Foglalások:"
        Me.Reservations.DataMember = ""
        Me.Reservations.DataSource = Me.PassengerDS.istInfo
        Me.Reservations.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.Reservations.Location = New System.Drawing.Point(8, 8)
        Me.Reservations.Name = "Reservations"
        Me.Reservations.ReadOnly = True
        Me.Reservations.RowHeaderWidth = 15
        Me.Reservations.SelectionBackColor = System.Drawing.SystemColors.Desktop
        Me.Reservations.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Reservations.Size = New System.Drawing.Size(568, 272)
        Me.Reservations.TabIndex = 54
        Me.Reservations.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        Me.Reservations.TabStop = False
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.AllowSorting = False
        Me.DataGridTableStyle1.BackColor = System.Drawing.SystemColors.Info
        Me.DataGridTableStyle1.DataGrid = Me.Reservations
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn6, Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn3, Me.DataGridTextBoxColumn4, Me.DataGridTextBoxColumn5})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "istInfo"
        Me.DataGridTableStyle1.ReadOnly = True
        Me.DataGridTableStyle1.RowHeaderWidth = 15
        '
        'DataGridTextBoxColumn6
        '
        Me.DataGridTextBoxColumn6.Format = ""
        Me.DataGridTextBoxColumn6.FormatInfo = Nothing
        Me.DataGridTextBoxColumn6.MappingName = "res_UniId"
        Me.DataGridTextBoxColumn6.NullText = ""
        Me.DataGridTextBoxColumn6.Width = 0
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Foglalásszám"
        Me.DataGridTextBoxColumn1.MappingName = "res_Number"
        Me.DataGridTextBoxColumn1.NullText = ""
        Me.DataGridTextBoxColumn1.Width = 90
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Dátum"
        Me.DataGridTextBoxColumn2.MappingName = "res_BookingDate"
        Me.DataGridTextBoxColumn2.NullText = ""
        Me.DataGridTextBoxColumn2.Width = 77
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "Program"
        Me.DataGridTextBoxColumn3.MappingName = "prog_Name"
        Me.DataGridTextBoxColumn3.NullText = ""
        Me.DataGridTextBoxColumn3.Width = 201
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn4.Format = "#####,####0.#0"
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = "Összeg ."
        Me.DataGridTextBoxColumn4.MappingName = "res_Price"
        Me.DataGridTextBoxColumn4.NullText = ""
        Me.DataGridTextBoxColumn4.Width = 90
        '
        'DataGridTextBoxColumn5
        '
        Me.DataGridTextBoxColumn5.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn5.Format = ""
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.HeaderText = "Valuta"
        Me.DataGridTextBoxColumn5.MappingName = "curr_Name"
        Me.DataGridTextBoxColumn5.NullText = ""
        Me.DataGridTextBoxColumn5.Width = 75
        '
        'CustomerBTN
        '
        Me.CustomerBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CustomerBTN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CustomerBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CustomerBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CustomerBTN.Location = New System.Drawing.Point(360, 40)
        Me.CustomerBTN.Name = "CustomerBTN"
        Me.CustomerBTN.Size = New System.Drawing.Size(24, 20)
        Me.CustomerBTN.TabIndex = 16
        Me.CustomerBTN.Tag = "INPUT"
        Me.CustomerBTN.Text = "..."
        '
        'c_client_Name
        '
        Me.c_client_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_client_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "client_Name"))
        Me.c_client_Name.Enabled = False
        Me.c_client_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.c_client_Name, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.c_client_Name.Location = New System.Drawing.Point(64, 40)
        Me.c_client_Name.MaxLength = 200
        Me.c_client_Name.Multiline = True
        Me.c_client_Name.Name = "c_client_Name"
        Me.c_client_Name.Size = New System.Drawing.Size(296, 20)
        Me.c_client_Name.TabIndex = 2
        Me.c_client_Name.Text = ""
        '
        'Label14
        '
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(8, 43)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 16)
        Me.Label14.TabIndex = 157
        Me.Label14.Text = "Partner:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'C1DateEdit4
        '
        Me.C1DateEdit4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.C1DateEdit4.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1DateEdit4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "pass_Date"))
        Me.C1DateEdit4.Enabled = False
        Me.C1DateEdit4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.C1DateEdit4.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.C1DateEdit4.Location = New System.Drawing.Point(472, 40)
        Me.C1DateEdit4.Name = "C1DateEdit4"
        Me.C1DateEdit4.Size = New System.Drawing.Size(112, 20)
        Me.C1DateEdit4.TabIndex = 3
        Me.C1DateEdit4.Tag = Nothing
        Me.C1DateEdit4.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'c_pass_Code
        '
        Me.c_pass_Code.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_pass_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "pass_Code"))
        Me.c_pass_Code.Enabled = False
        Me.c_pass_Code.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_pass_Code.Location = New System.Drawing.Point(472, 16)
        Me.c_pass_Code.MaxLength = 10
        Me.c_pass_Code.Name = "c_pass_Code"
        Me.c_pass_Code.Size = New System.Drawing.Size(112, 20)
        Me.c_pass_Code.TabIndex = 1
        Me.c_pass_Code.Text = ""
        Me.c_pass_Code.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(400, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 16)
        Me.Label7.TabIndex = 135
        Me.Label7.Text = "Rögzítve:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(400, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 134
        Me.Label3.Text = "Törzsszám:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PassengerDA
        '
        Me.PassengerDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.PassengerDA.InsertCommand = Me.SqlInsertCommand1
        Me.PassengerDA.SelectCommand = Me.SqlSelectCommand1
        Me.PassengerDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istPassengerSP_Select", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("pass_UniId", "pass_UniId"), New System.Data.Common.DataColumnMapping("pass_TechId", "pass_TechId"), New System.Data.Common.DataColumnMapping("pass_SysActive", "pass_SysActive"), New System.Data.Common.DataColumnMapping("pass_Office_TechId", "pass_Office_TechId"), New System.Data.Common.DataColumnMapping("pass_User_TechId", "pass_User_TechId"), New System.Data.Common.DataColumnMapping("pass_Code", "pass_Code"), New System.Data.Common.DataColumnMapping("pass_FirstName", "pass_FirstName"), New System.Data.Common.DataColumnMapping("pass_LastName", "pass_LastName"), New System.Data.Common.DataColumnMapping("pass_MotherName", "pass_MotherName"), New System.Data.Common.DataColumnMapping("pass_Name", "pass_Name"), New System.Data.Common.DataColumnMapping("pass_CompressedName", "pass_CompressedName"), New System.Data.Common.DataColumnMapping("pass_CertNumber", "pass_CertNumber"), New System.Data.Common.DataColumnMapping("pass_CertFillOutDate", "pass_CertFillOutDate"), New System.Data.Common.DataColumnMapping("pass_CertExpDate", "pass_CertExpDate"), New System.Data.Common.DataColumnMapping("pass_Comment", "pass_Comment"), New System.Data.Common.DataColumnMapping("pass_DateOfBirth", "pass_DateOfBirth"), New System.Data.Common.DataColumnMapping("pass_Etiquette", "pass_Etiquette"), New System.Data.Common.DataColumnMapping("pass_Date", "pass_Date"), New System.Data.Common.DataColumnMapping("pass_Sex", "pass_Sex"), New System.Data.Common.DataColumnMapping("pass_Mister_UniId", "pass_Mister_UniId"), New System.Data.Common.DataColumnMapping("pass_MembershipCard", "pass_MembershipCard"), New System.Data.Common.DataColumnMapping("pass_Media_UniId", "pass_Media_UniId"), New System.Data.Common.DataColumnMapping("pass_Child", "pass_Child"), New System.Data.Common.DataColumnMapping("pass_Banned", "pass_Banned"), New System.Data.Common.DataColumnMapping("pass_FirstTripDate", "pass_FirstTripDate"), New System.Data.Common.DataColumnMapping("pass_LastTripDate", "pass_LastTripDate"), New System.Data.Common.DataColumnMapping("pass_TripCount", "pass_TripCount"), New System.Data.Common.DataColumnMapping("pass_Client_TechId", "pass_Client_TechId"), New System.Data.Common.DataColumnMapping("pass_Price", "pass_Price"), New System.Data.Common.DataColumnMapping("pass_prefix_UniId", "pass_prefix_UniId"), New System.Data.Common.DataColumnMapping("client_Name", "client_Name")})})
        Me.PassengerDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istPassengerSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_pass_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "pass_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istPassengerSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_TechId", System.Data.SqlDbType.Int, 4, "pass_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_SysActive", System.Data.SqlDbType.Bit, 1, "pass_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Office_TechId", System.Data.SqlDbType.Int, 4, "pass_Office_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_User_TechId", System.Data.SqlDbType.Int, 4, "pass_User_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Code", System.Data.SqlDbType.NVarChar, 10, "pass_Code"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_FirstName", System.Data.SqlDbType.NVarChar, 50, "pass_FirstName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_LastName", System.Data.SqlDbType.NVarChar, 50, "pass_LastName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_MotherName", System.Data.SqlDbType.NVarChar, 50, "pass_MotherName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Name", System.Data.SqlDbType.NVarChar, 150, "pass_Name"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_CompressedName", System.Data.SqlDbType.NVarChar, 150, "pass_CompressedName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_CertNumber", System.Data.SqlDbType.NVarChar, 20, "pass_CertNumber"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_CertFillOutDate", System.Data.SqlDbType.DateTime, 8, "pass_CertFillOutDate"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_CertExpDate", System.Data.SqlDbType.DateTime, 8, "pass_CertExpDate"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Comment", System.Data.SqlDbType.NVarChar, 500, "pass_Comment"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_DateOfBirth", System.Data.SqlDbType.DateTime, 8, "pass_DateOfBirth"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Etiquette", System.Data.SqlDbType.Bit, 1, "pass_Etiquette"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Date", System.Data.SqlDbType.DateTime, 8, "pass_Date"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Sex", System.Data.SqlDbType.TinyInt, 1, "pass_Sex"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Mister_UniId", System.Data.SqlDbType.Int, 4, "pass_Mister_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_MembershipCard", System.Data.SqlDbType.NVarChar, 50, "pass_MembershipCard"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Media_UniId", System.Data.SqlDbType.Int, 4, "pass_Media_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Child", System.Data.SqlDbType.Bit, 1, "pass_Child"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Banned", System.Data.SqlDbType.Bit, 1, "pass_Banned"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_FirstTripDate", System.Data.SqlDbType.DateTime, 8, "pass_FirstTripDate"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_LastTripDate", System.Data.SqlDbType.DateTime, 8, "pass_LastTripDate"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_TripCount", System.Data.SqlDbType.Int, 4, "pass_TripCount"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Client_TechId", System.Data.SqlDbType.Int, 4, "pass_Client_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Price", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "pass_Price", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_prefix_UniId", System.Data.SqlDbType.Int, 4, "pass_prefix_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_client_TechId_Transfered", System.Data.SqlDbType.Int, 4, "pass_client_TechId_Transfered"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istPassengerSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MaxRowsInPage", System.Data.SqlDbType.Int, 4))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CurrentPage", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istPassengerSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_TechId", System.Data.SqlDbType.Int, 4, "pass_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_SysActive", System.Data.SqlDbType.Bit, 1, "pass_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Office_TechId", System.Data.SqlDbType.Int, 4, "pass_Office_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_User_TechId", System.Data.SqlDbType.Int, 4, "pass_User_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Code", System.Data.SqlDbType.NVarChar, 10, "pass_Code"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_FirstName", System.Data.SqlDbType.NVarChar, 50, "pass_FirstName"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_LastName", System.Data.SqlDbType.NVarChar, 50, "pass_LastName"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_MotherName", System.Data.SqlDbType.NVarChar, 50, "pass_MotherName"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Name", System.Data.SqlDbType.NVarChar, 150, "pass_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_CompressedName", System.Data.SqlDbType.NVarChar, 150, "pass_CompressedName"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_CertNumber", System.Data.SqlDbType.NVarChar, 20, "pass_CertNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_CertFillOutDate", System.Data.SqlDbType.DateTime, 8, "pass_CertFillOutDate"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_CertExpDate", System.Data.SqlDbType.DateTime, 8, "pass_CertExpDate"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Comment", System.Data.SqlDbType.NVarChar, 500, "pass_Comment"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_DateOfBirth", System.Data.SqlDbType.DateTime, 8, "pass_DateOfBirth"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Etiquette", System.Data.SqlDbType.Bit, 1, "pass_Etiquette"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Date", System.Data.SqlDbType.DateTime, 8, "pass_Date"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Sex", System.Data.SqlDbType.TinyInt, 1, "pass_Sex"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Mister_UniId", System.Data.SqlDbType.Int, 4, "pass_Mister_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_MembershipCard", System.Data.SqlDbType.NVarChar, 50, "pass_MembershipCard"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Media_UniId", System.Data.SqlDbType.Int, 4, "pass_Media_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Child", System.Data.SqlDbType.Bit, 1, "pass_Child"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Banned", System.Data.SqlDbType.Bit, 1, "pass_Banned"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_FirstTripDate", System.Data.SqlDbType.DateTime, 8, "pass_FirstTripDate"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_LastTripDate", System.Data.SqlDbType.DateTime, 8, "pass_LastTripDate"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_TripCount", System.Data.SqlDbType.Int, 4, "pass_TripCount"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Client_TechId", System.Data.SqlDbType.Int, 4, "pass_Client_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_Price", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "pass_Price", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_pass_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "pass_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_UniId", System.Data.SqlDbType.Int, 4, "pass_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_prefix_UniId", System.Data.SqlDbType.Int, 4, "pass_prefix_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pass_client_TechId_Transfered", System.Data.SqlDbType.Int, 4, "pass_client_TechId_Transfered"))
        '
        'ProfileDA
        '
        Me.ProfileDA.DeleteCommand = Me.SqlDeleteCommand2
        Me.ProfileDA.InsertCommand = Me.SqlInsertCommand2
        Me.ProfileDA.SelectCommand = Me.SqlSelectCommand2
        Me.ProfileDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istProfile", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("prof_pass_TechId", "prof_pass_TechId"), New System.Data.Common.DataColumnMapping("prof_profiletype_UniId", "prof_profiletype_UniId"), New System.Data.Common.DataColumnMapping("prof_Date", "prof_Date"), New System.Data.Common.DataColumnMapping("prof_Comment", "prof_Comment")})})
        Me.ProfileDA.UpdateCommand = Me.SqlUpdateCommand2
        '
        'SqlDeleteCommand2
        '
        Me.SqlDeleteCommand2.CommandText = "[istProfileSP_Delete]"
        Me.SqlDeleteCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand2.Connection = Me.Connection
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_prof_pass_TechId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "prof_pass_TechId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_prof_profiletype_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "prof_profiletype_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand2
        '
        Me.SqlInsertCommand2.CommandText = "[istProfileSP_Insert]"
        Me.SqlInsertCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand2.Connection = Me.Connection
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prof_pass_TechId", System.Data.SqlDbType.Int, 4, "prof_pass_TechId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prof_profiletype_UniId", System.Data.SqlDbType.Int, 4, "prof_profiletype_UniId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prof_Date", System.Data.SqlDbType.DateTime, 8, "prof_Date"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prof_Comment", System.Data.SqlDbType.NVarChar, 100, "prof_Comment"))
        '
        'SqlSelectCommand2
        '
        Me.SqlSelectCommand2.CommandText = "[istProfileSP_Select]"
        Me.SqlSelectCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand2.Connection = Me.Connection
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prof_pass_TechId", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand2
        '
        Me.SqlUpdateCommand2.CommandText = "[istProfileSP_Update]"
        Me.SqlUpdateCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand2.Connection = Me.Connection
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prof_pass_TechId", System.Data.SqlDbType.Int, 4, "prof_pass_TechId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prof_profiletype_UniId", System.Data.SqlDbType.Int, 4, "prof_profiletype_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prof_Date", System.Data.SqlDbType.DateTime, 8, "prof_Date"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prof_Comment", System.Data.SqlDbType.NVarChar, 100, "prof_Comment"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_prof_pass_TechId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "prof_pass_TechId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_prof_profiletype_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "prof_profiletype_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'Label23
        '
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(8, 19)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 16)
        Me.Label23.TabIndex = 163
        Me.Label23.Text = "Név:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'c_pass_Name
        '
        Me.c_pass_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_pass_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "pass_Name"))
        Me.c_pass_Name.Enabled = False
        Me.c_pass_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.c_pass_Name, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.c_pass_Name.Location = New System.Drawing.Point(64, 16)
        Me.c_pass_Name.MaxLength = 50
        Me.c_pass_Name.Name = "c_pass_Name"
        Me.c_pass_Name.Size = New System.Drawing.Size(320, 20)
        Me.c_pass_Name.TabIndex = 0
        Me.c_pass_Name.Tag = "SEARCH"
        Me.c_pass_Name.Text = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.c_pass_Code)
        Me.GroupBox1.Controls.Add(Me.C1DateEdit4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.c_pass_Name)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.c_client_Name)
        Me.GroupBox1.Controls.Add(Me.CustomerBTN)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(592, 72)
        Me.GroupBox1.TabIndex = 165
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "CONTAINER"
        '
        'PartnerMenu
        '
        Me.PartnerMenu.CommandLinks.Add(Me.Insert_MenuItem)
        Me.PartnerMenu.CommandLinks.Add(Me.Delete_MenuItem)
        Me.PartnerMenu.Name = "PartnerMenu"
        '
        'Insert_MenuItem
        '
        Me.Insert_MenuItem.Command = Me.Insert_Command
        Me.Insert_MenuItem.Text = "Beszúrás"
        '
        'Insert_Command
        '
        Me.Insert_Command.ImageIndex = 6
        Me.Insert_Command.Name = "Insert_Command"
        Me.Insert_Command.Text = "Beszúrás"
        '
        'Delete_MenuItem
        '
        Me.Delete_MenuItem.Command = Me.Delete_Command
        Me.Delete_MenuItem.Text = "Törlés"
        '
        'Delete_Command
        '
        Me.Delete_Command.ImageIndex = 18
        Me.Delete_Command.Name = "Delete_Command"
        Me.Delete_Command.Text = "Törlés"
        '
        '_CommandHolder
        '
        Me._CommandHolder.Commands.Add(Me.PartnerMenu)
        Me._CommandHolder.Commands.Add(Me.Insert_Command)
        Me._CommandHolder.Commands.Add(Me.Delete_Command)
        Me._CommandHolder.Commands.Add(Me.PrintMenu)
        Me._CommandHolder.Commands.Add(Me.Command_PrintView)
        Me._CommandHolder.Commands.Add(Me.Command_Print)
        Me._CommandHolder.Commands.Add(Me.Command_Save)
        Me._CommandHolder.ImageList = Me.ImageList
        Me._CommandHolder.Owner = Me
        Me._CommandHolder.SmoothImages = False
        '
        'PrintMenu
        '
        Me.PrintMenu.CommandLinks.Add(Me.Command_PrintView_Link)
        Me.PrintMenu.CommandLinks.Add(Me.Command_Print_Link)
        Me.PrintMenu.CommandLinks.Add(Me.Command_Save_Link)
        Me.PrintMenu.Name = "PrintMenu"
        '
        'Command_PrintView_Link
        '
        Me.Command_PrintView_Link.ButtonLook = C1.Win.C1Command.ButtonLookFlags.TextAndImage
        Me.Command_PrintView_Link.Command = Me.Command_PrintView
        Me.Command_PrintView_Link.Text = "Nyomtatási kép"
        '
        'Command_Print_Link
        '
        Me.Command_Print_Link.ButtonLook = C1.Win.C1Command.ButtonLookFlags.TextAndImage
        Me.Command_Print_Link.Command = Me.Command_Print
        Me.Command_Print_Link.Text = "Nyomtatás"
        '
        'Command_Save_Link
        '
        Me.Command_Save_Link.ButtonLook = C1.Win.C1Command.ButtonLookFlags.TextAndImage
        Me.Command_Save_Link.Command = Me.Command_Save
        Me.Command_Save_Link.Text = "Mentés"
        '
        'Command_PrintView
        '
        Me.Command_PrintView.Name = "Command_PrintView"
        '
        'Command_Print
        '
        Me.Command_Print.Name = "Command_Print"
        '
        'Command_Save
        '
        Me.Command_Save.Name = "Command_Save"
        '
        'daldelorPassenger
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AvailGrid = Me.PassengerAvailGrid
        Me.ClientSize = New System.Drawing.Size(608, 512)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "daldelorPassenger"
        Me.Text = "Utastörzs"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.BaseDataTP.ResumeLayout(False)
        CType(Me.PassengerDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pass_CertExpDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pass_CertFillOutDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pass_DateOfBirth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProfilTP.ResumeLayout(False)
        Me.ProfilePNL.ResumeLayout(False)
        CType(Me.C1DateEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProfileView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InformationTP.ResumeLayout(False)
        CType(Me.C1DateEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1DateEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Reservations, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1DateEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me._CommandHolder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
