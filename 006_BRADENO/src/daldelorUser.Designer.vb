Option Strict Off
Option Explicit On 
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class daldelorUser
    Inherits CaltaVik.DataForm

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents l_user_code As System.Windows.Forms.Label
    Friend WithEvents l_user_name As System.Windows.Forms.Label
    Friend WithEvents c_user_Code As System.Windows.Forms.TextBox
    Friend WithEvents c_user_Name As System.Windows.Forms.TextBox
    Friend WithEvents c_user_Nick As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents c_user_Activity As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents l_user_login As System.Windows.Forms.Label
    Friend WithEvents c_user_Login As System.Windows.Forms.TextBox
    Friend WithEvents c_user_Password As System.Windows.Forms.TextBox
    Friend WithEvents c_user_Password2 As System.Windows.Forms.TextBox
    Friend WithEvents c_user_BirthPlace As System.Windows.Forms.TextBox
    Friend WithEvents c_user_MotherName As System.Windows.Forms.TextBox
    Friend WithEvents d_user_DateOfBirth As C1.Win.C1Input.C1DateEdit
    Friend WithEvents c_user_MaidenName As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents c_user_IDCardNumber As System.Windows.Forms.TextBox
    Friend WithEvents c_user_TAJNumber As System.Windows.Forms.TextBox
    Friend WithEvents c_user_TaxNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents c_user_PensionOrg As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents c_user_PensionNumber As System.Windows.Forms.TextBox
    Friend WithEvents d_user_ChangeDateFrom As C1.Win.C1Input.C1DateEdit
    Friend WithEvents d_user_ChangeDateTo As C1.Win.C1Input.C1DateEdit
    Friend WithEvents n_user_change_office_TechId As System.Windows.Forms.ComboBox
    Friend WithEvents n_user_office_TechId As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents d_user_DateOfJoin As C1.Win.C1Input.C1DateEdit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents UserSDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents d_user_DateOfLeave As C1.Win.C1Input.C1DateEdit
    Friend WithEvents UserDS1 As UserDS
    Friend WithEvents UserTV As System.Windows.Forms.TreeView
    Friend WithEvents OfficeView As System.Data.DataView
    Friend WithEvents ChangeOfficeView As System.Data.DataView
    Friend WithEvents n_user_Holidays As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents UserGroupSDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents permCLB As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents l_user_pwd2 As System.Windows.Forms.Label
    Friend WithEvents l_user_pwd As System.Windows.Forms.Label
    Friend WithEvents ModifyLoginInfoBTN As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents b_user_Organizer As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents c_user_Division As System.Windows.Forms.TextBox
    Friend WithEvents user_Active As System.Windows.Forms.CheckBox
    Friend WithEvents user_AllOffice As System.Windows.Forms.CheckBox
    Friend WithEvents user_WorkTimeOnly As System.Windows.Forms.CheckBox
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorUser))
        Me.c_user_Code = New System.Windows.Forms.TextBox()
        Me.c_user_Name = New System.Windows.Forms.TextBox()
        Me.l_user_code = New System.Windows.Forms.Label()
        Me.l_user_name = New System.Windows.Forms.Label()
        Me.c_user_Nick = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.user_Active = New System.Windows.Forms.CheckBox()
        Me.b_user_Organizer = New System.Windows.Forms.CheckBox()
        Me.c_user_PensionNumber = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.c_user_TaxNumber = New System.Windows.Forms.TextBox()
        Me.c_user_TAJNumber = New System.Windows.Forms.TextBox()
        Me.c_user_IDCardNumber = New System.Windows.Forms.TextBox()
        Me.c_user_PensionOrg = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.c_user_MaidenName = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.d_user_DateOfBirth = New C1.Win.C1Input.C1DateEdit()
        Me.c_user_BirthPlace = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.c_user_MotherName = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.user_WorkTimeOnly = New System.Windows.Forms.CheckBox()
        Me.user_AllOffice = New System.Windows.Forms.CheckBox()
        Me.c_user_Division = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.UserDS1 = New BRADENO.UserDS()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ModifyLoginInfoBTN = New System.Windows.Forms.Button()
        Me.n_user_Holidays = New C1.Win.C1Input.C1NumericEdit()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.d_user_DateOfLeave = New C1.Win.C1Input.C1DateEdit()
        Me.d_user_DateOfJoin = New C1.Win.C1Input.C1DateEdit()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.l_user_login = New System.Windows.Forms.Label()
        Me.c_user_Login = New System.Windows.Forms.TextBox()
        Me.c_user_Password = New System.Windows.Forms.TextBox()
        Me.c_user_Password2 = New System.Windows.Forms.TextBox()
        Me.l_user_pwd = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.d_user_ChangeDateFrom = New C1.Win.C1Input.C1DateEdit()
        Me.d_user_ChangeDateTo = New C1.Win.C1Input.C1DateEdit()
        Me.n_user_change_office_TechId = New System.Windows.Forms.ComboBox()
        Me.ChangeOfficeView = New System.Data.DataView()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.c_user_Activity = New System.Windows.Forms.TextBox()
        Me.n_user_office_TechId = New System.Windows.Forms.ComboBox()
        Me.OfficeView = New System.Data.DataView()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.l_user_pwd2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.permCLB = New System.Windows.Forms.CheckedListBox()
        Me.UserSDA = New System.Data.SqlClient.SqlDataAdapter()
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.UserTV = New System.Windows.Forms.TreeView()
        Me.UserGroupSDA = New System.Data.SqlClient.SqlDataAdapter()
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand()
        Me.SqlUpdateCommand2 = New System.Data.SqlClient.SqlCommand()
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.d_user_DateOfBirth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.UserDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_user_Holidays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d_user_DateOfLeave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d_user_DateOfJoin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.d_user_ChangeDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d_user_ChangeDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChangeOfficeView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OfficeView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.UserDS1.istUser
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'c_user_Code
        '
        Me.c_user_Code.BackColor = System.Drawing.Color.LightYellow
        Me.c_user_Code.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.c_user_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "user_Code"))
        Me.ErrorProvider.SetError(Me.c_user_Code, "jjj")
        Me.c_user_Code.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_user_Code.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ErrorProvider.SetIconPadding(Me.c_user_Code, -57)
        Me.c_user_Code.Location = New System.Drawing.Point(280, 88)
        Me.c_user_Code.MaxLength = 3
        Me.c_user_Code.Name = "c_user_Code"
        Me.c_user_Code.Size = New System.Drawing.Size(40, 20)
        Me.c_user_Code.TabIndex = 6
        Me.c_user_Code.Tag = "Azonosító-INPUT-SQL-SEEK-REQUIRED"
        Me.c_user_Code.Text = "C_USER_CODE"
        '
        'c_user_Name
        '
        Me.c_user_Name.BackColor = System.Drawing.Color.LightYellow
        Me.c_user_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "user_Name"))
        Me.ErrorProvider.SetError(Me.c_user_Name, "proba")
        Me.c_user_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_user_Name.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ErrorProvider.SetIconPadding(Me.c_user_Name, -242)
        Me.c_user_Name.Location = New System.Drawing.Point(96, 16)
        Me.c_user_Name.MaxLength = 50
        Me.c_user_Name.Name = "c_user_Name"
        Me.c_user_Name.Size = New System.Drawing.Size(224, 20)
        Me.c_user_Name.TabIndex = 2
        Me.c_user_Name.Tag = "Név-INPUT-SQL-SEEK-REQUIRED"
        Me.c_user_Name.Text = "c_user_Name"
        '
        'l_user_code
        '
        Me.l_user_code.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_user_code.Location = New System.Drawing.Point(200, 91)
        Me.l_user_code.Name = "l_user_code"
        Me.l_user_code.Size = New System.Drawing.Size(72, 16)
        Me.l_user_code.TabIndex = 202
        Me.l_user_code.Text = "Azonosító:"
        '
        'l_user_name
        '
        Me.l_user_name.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_user_name.Location = New System.Drawing.Point(8, 19)
        Me.l_user_name.Name = "l_user_name"
        Me.l_user_name.Size = New System.Drawing.Size(88, 16)
        Me.l_user_name.TabIndex = 200
        Me.l_user_name.Text = "Név:"
        '
        'c_user_Nick
        '
        Me.c_user_Nick.BackColor = System.Drawing.Color.LightYellow
        Me.c_user_Nick.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "user_Nick"))
        Me.c_user_Nick.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_user_Nick.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_user_Nick.Location = New System.Drawing.Point(96, 88)
        Me.c_user_Nick.MaxLength = 50
        Me.c_user_Nick.Name = "c_user_Nick"
        Me.c_user_Nick.Size = New System.Drawing.Size(96, 20)
        Me.c_user_Nick.TabIndex = 5
        Me.c_user_Nick.Tag = "Név-INPUT-SQL-SEEK-REQUIRED"
        Me.c_user_Nick.Text = "c_user_Nick"
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(8, 91)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 209
        Me.Label2.Text = "Becenév:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.ErrorProvider.SetIconAlignment(Me.TabControl1, System.Windows.Forms.ErrorIconAlignment.TopRight)
        Me.ErrorProvider.SetIconPadding(Me.TabControl1, -20)
        Me.TabControl1.ItemSize = New System.Drawing.Size(66, 18)
        Me.TabControl1.Location = New System.Drawing.Point(256, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(336, 376)
        Me.TabControl1.TabIndex = 212
        Me.TabControl1.Tag = "CONTAINER"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.user_Active)
        Me.TabPage1.Controls.Add(Me.c_user_Code)
        Me.TabPage1.Controls.Add(Me.b_user_Organizer)
        Me.TabPage1.Controls.Add(Me.c_user_PensionNumber)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.c_user_TaxNumber)
        Me.TabPage1.Controls.Add(Me.c_user_TAJNumber)
        Me.TabPage1.Controls.Add(Me.c_user_IDCardNumber)
        Me.TabPage1.Controls.Add(Me.c_user_PensionOrg)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.c_user_MaidenName)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.d_user_DateOfBirth)
        Me.TabPage1.Controls.Add(Me.c_user_BirthPlace)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.c_user_MotherName)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.l_user_code)
        Me.TabPage1.Controls.Add(Me.l_user_name)
        Me.TabPage1.Controls.Add(Me.c_user_Nick)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.c_user_Name)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(328, 350)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "CONTAINER"
        Me.TabPage1.Text = "Alapadatok"
        '
        'user_Active
        '
        Me.user_Active.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "user_Active"))
        Me.user_Active.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.user_Active.ForeColor = System.Drawing.Color.Red
        Me.user_Active.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.user_Active.Location = New System.Drawing.Point(8, 120)
        Me.user_Active.Name = "user_Active"
        Me.user_Active.Size = New System.Drawing.Size(56, 24)
        Me.user_Active.TabIndex = 229
        Me.user_Active.Tag = "INPUT"
        Me.user_Active.Text = "Aktív"
        '
        'b_user_Organizer
        '
        Me.b_user_Organizer.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "user_Organizer"))
        Me.b_user_Organizer.Location = New System.Drawing.Point(96, 120)
        Me.b_user_Organizer.Name = "b_user_Organizer"
        Me.b_user_Organizer.Size = New System.Drawing.Size(200, 24)
        Me.b_user_Organizer.TabIndex = 228
        Me.b_user_Organizer.Tag = "INPUT"
        Me.b_user_Organizer.Text = "Referens"
        '
        'c_user_PensionNumber
        '
        Me.c_user_PensionNumber.BackColor = System.Drawing.Color.LightYellow
        Me.c_user_PensionNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "user_PensionNumber"))
        Me.c_user_PensionNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_user_PensionNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_user_PensionNumber.Location = New System.Drawing.Point(96, 320)
        Me.c_user_PensionNumber.MaxLength = 30
        Me.c_user_PensionNumber.Name = "c_user_PensionNumber"
        Me.c_user_PensionNumber.Size = New System.Drawing.Size(224, 20)
        Me.c_user_PensionNumber.TabIndex = 13
        Me.c_user_PensionNumber.Tag = "Azonosító-INPUT-SQL-SEEK-REQUIRED"
        Me.c_user_PensionNumber.Text = "c_user_PensionNumber"
        '
        'Label17
        '
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(8, 323)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(144, 16)
        Me.Label17.TabIndex = 227
        Me.Label17.Text = "MNyP száma:"
        '
        'c_user_TaxNumber
        '
        Me.c_user_TaxNumber.BackColor = System.Drawing.Color.LightYellow
        Me.c_user_TaxNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "user_TaxNumber"))
        Me.c_user_TaxNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_user_TaxNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_user_TaxNumber.Location = New System.Drawing.Point(96, 264)
        Me.c_user_TaxNumber.MaxLength = 30
        Me.c_user_TaxNumber.Name = "c_user_TaxNumber"
        Me.c_user_TaxNumber.Size = New System.Drawing.Size(224, 20)
        Me.c_user_TaxNumber.TabIndex = 11
        Me.c_user_TaxNumber.Tag = "Azonosító-INPUT-SQL-SEEK-REQUIRED"
        Me.c_user_TaxNumber.Text = "c_user_TaxNumber"
        '
        'c_user_TAJNumber
        '
        Me.c_user_TAJNumber.BackColor = System.Drawing.Color.LightYellow
        Me.c_user_TAJNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "user_TAJNumber"))
        Me.c_user_TAJNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_user_TAJNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_user_TAJNumber.Location = New System.Drawing.Point(96, 240)
        Me.c_user_TAJNumber.MaxLength = 30
        Me.c_user_TAJNumber.Name = "c_user_TAJNumber"
        Me.c_user_TAJNumber.Size = New System.Drawing.Size(224, 20)
        Me.c_user_TAJNumber.TabIndex = 10
        Me.c_user_TAJNumber.Tag = "Azonosító-INPUT-SQL-SEEK-REQUIRED"
        Me.c_user_TAJNumber.Text = "c_user_TAJNumber"
        '
        'c_user_IDCardNumber
        '
        Me.c_user_IDCardNumber.BackColor = System.Drawing.Color.LightYellow
        Me.c_user_IDCardNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.c_user_IDCardNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "user_IDCardNumber"))
        Me.c_user_IDCardNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_user_IDCardNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_user_IDCardNumber.Location = New System.Drawing.Point(96, 216)
        Me.c_user_IDCardNumber.MaxLength = 30
        Me.c_user_IDCardNumber.Name = "c_user_IDCardNumber"
        Me.c_user_IDCardNumber.Size = New System.Drawing.Size(224, 20)
        Me.c_user_IDCardNumber.TabIndex = 9
        Me.c_user_IDCardNumber.Tag = "Azonosító-INPUT-SQL-SEEK-REQUIRED"
        Me.c_user_IDCardNumber.Text = "C_USER_IDCARDNUMBER"
        '
        'c_user_PensionOrg
        '
        Me.c_user_PensionOrg.BackColor = System.Drawing.Color.LightYellow
        Me.c_user_PensionOrg.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "user_PensionOrg"))
        Me.c_user_PensionOrg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_user_PensionOrg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_user_PensionOrg.Location = New System.Drawing.Point(96, 296)
        Me.c_user_PensionOrg.MaxLength = 50
        Me.c_user_PensionOrg.Name = "c_user_PensionOrg"
        Me.c_user_PensionOrg.Size = New System.Drawing.Size(224, 20)
        Me.c_user_PensionOrg.TabIndex = 12
        Me.c_user_PensionOrg.Tag = "Azonosító-INPUT-SQL-SEEK-REQUIRED"
        Me.c_user_PensionOrg.Text = "c_user_PensionOrg"
        '
        'Label16
        '
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(8, 299)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(144, 16)
        Me.Label16.TabIndex = 226
        Me.Label16.Text = "MNyP neve:"
        '
        'Label15
        '
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(8, 267)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(144, 16)
        Me.Label15.TabIndex = 225
        Me.Label15.Text = "Adószám:"
        '
        'Label14
        '
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(8, 243)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(144, 16)
        Me.Label14.TabIndex = 224
        Me.Label14.Text = "TAJ szám:"
        '
        'Label12
        '
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(8, 219)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(144, 16)
        Me.Label12.TabIndex = 223
        Me.Label12.Text = "Személyi ig.szám:"
        '
        'c_user_MaidenName
        '
        Me.c_user_MaidenName.BackColor = System.Drawing.Color.LightYellow
        Me.c_user_MaidenName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "user_MaidenName"))
        Me.c_user_MaidenName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_user_MaidenName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_user_MaidenName.Location = New System.Drawing.Point(96, 40)
        Me.c_user_MaidenName.MaxLength = 50
        Me.c_user_MaidenName.Name = "c_user_MaidenName"
        Me.c_user_MaidenName.Size = New System.Drawing.Size(224, 20)
        Me.c_user_MaidenName.TabIndex = 3
        Me.c_user_MaidenName.Tag = "Név-INPUT-SQL-SEEK-REQUIRED"
        Me.c_user_MaidenName.Text = "c_user_MaidenName"
        '
        'Label11
        '
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(8, 43)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(160, 16)
        Me.Label11.TabIndex = 218
        Me.Label11.Text = "Leánykori név:"
        '
        'd_user_DateOfBirth
        '
        Me.d_user_DateOfBirth.AutoSize = False
        Me.d_user_DateOfBirth.BackColor = System.Drawing.Color.LightYellow
        Me.d_user_DateOfBirth.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.d_user_DateOfBirth.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "user_DateOfBirth"))
        Me.d_user_DateOfBirth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.d_user_DateOfBirth.ForeColor = System.Drawing.SystemColors.ControlText
        Me.d_user_DateOfBirth.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.d_user_DateOfBirth.Location = New System.Drawing.Point(96, 152)
        Me.d_user_DateOfBirth.Name = "d_user_DateOfBirth"
        Me.d_user_DateOfBirth.Size = New System.Drawing.Size(152, 20)
        Me.d_user_DateOfBirth.TabIndex = 7
        Me.d_user_DateOfBirth.Tag = "INPUT"
        Me.d_user_DateOfBirth.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'c_user_BirthPlace
        '
        Me.c_user_BirthPlace.BackColor = System.Drawing.Color.LightYellow
        Me.c_user_BirthPlace.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "user_BirthPlace"))
        Me.c_user_BirthPlace.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_user_BirthPlace.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_user_BirthPlace.Location = New System.Drawing.Point(96, 176)
        Me.c_user_BirthPlace.MaxLength = 50
        Me.c_user_BirthPlace.Name = "c_user_BirthPlace"
        Me.c_user_BirthPlace.Size = New System.Drawing.Size(224, 20)
        Me.c_user_BirthPlace.TabIndex = 8
        Me.c_user_BirthPlace.Tag = "Azonosító-INPUT-SQL-SEEK-REQUIRED"
        Me.c_user_BirthPlace.Text = "c_user_BirthPlace"
        '
        'Label8
        '
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(8, 179)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(144, 16)
        Me.Label8.TabIndex = 213
        Me.Label8.Text = "Születési hely:"
        '
        'Label9
        '
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(8, 155)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 16)
        Me.Label9.TabIndex = 212
        Me.Label9.Text = "Születési idő:"
        '
        'c_user_MotherName
        '
        Me.c_user_MotherName.BackColor = System.Drawing.Color.LightYellow
        Me.c_user_MotherName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "user_MotherName"))
        Me.c_user_MotherName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_user_MotherName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_user_MotherName.Location = New System.Drawing.Point(96, 64)
        Me.c_user_MotherName.MaxLength = 50
        Me.c_user_MotherName.Name = "c_user_MotherName"
        Me.c_user_MotherName.Size = New System.Drawing.Size(224, 20)
        Me.c_user_MotherName.TabIndex = 4
        Me.c_user_MotherName.Tag = "Név-INPUT-SQL-SEEK-REQUIRED"
        Me.c_user_MotherName.Text = "c_user_MotherName"
        '
        'Label10
        '
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(8, 67)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 16)
        Me.Label10.TabIndex = 215
        Me.Label10.Text = "Anyja neve:"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.user_WorkTimeOnly)
        Me.TabPage3.Controls.Add(Me.user_AllOffice)
        Me.TabPage3.Controls.Add(Me.c_user_Division)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.ComboBox1)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.ModifyLoginInfoBTN)
        Me.TabPage3.Controls.Add(Me.n_user_Holidays)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.d_user_DateOfLeave)
        Me.TabPage3.Controls.Add(Me.d_user_DateOfJoin)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.l_user_login)
        Me.TabPage3.Controls.Add(Me.c_user_Login)
        Me.TabPage3.Controls.Add(Me.c_user_Password)
        Me.TabPage3.Controls.Add(Me.c_user_Password2)
        Me.TabPage3.Controls.Add(Me.l_user_pwd)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Controls.Add(Me.c_user_Activity)
        Me.TabPage3.Controls.Add(Me.n_user_office_TechId)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.l_user_pwd2)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(328, 350)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Tag = "CONTAINER"
        Me.TabPage3.Text = "Belépés"
        '
        'user_WorkTimeOnly
        '
        Me.user_WorkTimeOnly.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "user_WorkTimeOnly"))
        Me.user_WorkTimeOnly.Enabled = False
        Me.user_WorkTimeOnly.Location = New System.Drawing.Point(168, 104)
        Me.user_WorkTimeOnly.Name = "user_WorkTimeOnly"
        Me.user_WorkTimeOnly.Size = New System.Drawing.Size(168, 24)
        Me.user_WorkTimeOnly.TabIndex = 232
        Me.user_WorkTimeOnly.Tag = "INPUT"
        Me.user_WorkTimeOnly.Text = "Belépés csak munkaidőben"
        '
        'user_AllOffice
        '
        Me.user_AllOffice.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "user_AllOffice"))
        Me.user_AllOffice.Enabled = False
        Me.user_AllOffice.Location = New System.Drawing.Point(16, 104)
        Me.user_AllOffice.Name = "user_AllOffice"
        Me.user_AllOffice.Size = New System.Drawing.Size(152, 24)
        Me.user_AllOffice.TabIndex = 231
        Me.user_AllOffice.Tag = "INPUT"
        Me.user_AllOffice.Text = "Beléphet minden irodába"
        '
        'c_user_Division
        '
        Me.c_user_Division.BackColor = System.Drawing.Color.LightYellow
        Me.c_user_Division.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "user_Division"))
        Me.c_user_Division.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_user_Division.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_user_Division.Location = New System.Drawing.Point(96, 152)
        Me.c_user_Division.MaxLength = 50
        Me.c_user_Division.Name = "c_user_Division"
        Me.c_user_Division.Size = New System.Drawing.Size(224, 20)
        Me.c_user_Division.TabIndex = 230
        Me.c_user_Division.Tag = "INPUT"
        Me.c_user_Division.Text = "c_user_Division"
        '
        'Label3
        '
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(8, 155)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 16)
        Me.Label3.TabIndex = 229
        Me.Label3.Text = "Részleg:"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.LightYellow
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "user_Locale"))
        Me.ComboBox1.DataSource = Me.UserDS1.istLocale
        Me.ComboBox1.DisplayMember = "locale_Desc"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ComboBox1.ItemHeight = 13
        Me.ComboBox1.Location = New System.Drawing.Point(208, 224)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(112, 21)
        Me.ComboBox1.TabIndex = 9
        Me.ComboBox1.Tag = "INPUT"
        Me.ComboBox1.ValueMember = "locale_Name"
        '
        'UserDS1
        '
        Me.UserDS1.DataSetName = "UserDS"
        Me.UserDS1.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(168, 227)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 228
        Me.Label1.Text = "Nyelv:"
        '
        'ModifyLoginInfoBTN
        '
        Me.ModifyLoginInfoBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ModifyLoginInfoBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ModifyLoginInfoBTN.Location = New System.Drawing.Point(80, 32)
        Me.ModifyLoginInfoBTN.Name = "ModifyLoginInfoBTN"
        Me.ModifyLoginInfoBTN.Size = New System.Drawing.Size(184, 23)
        Me.ModifyLoginInfoBTN.TabIndex = 227
        Me.ModifyLoginInfoBTN.Tag = "INPUT"
        Me.ModifyLoginInfoBTN.Text = "Belépési adatok módosítása"
        '
        'n_user_Holidays
        '
        Me.n_user_Holidays.AllowDbNull = False
        Me.n_user_Holidays.BackColor = System.Drawing.Color.LightYellow
        Me.n_user_Holidays.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "user_Holidays"))
        Me.n_user_Holidays.DataType = GetType(Byte)
        Me.n_user_Holidays.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_user_Holidays.Location = New System.Drawing.Point(96, 224)
        Me.n_user_Holidays.Name = "n_user_Holidays"
        Me.n_user_Holidays.PostValidation.Intervals.AddRange(New C1.Win.C1Input.ValueInterval() {New C1.Win.C1Input.ValueInterval(CType(1, Long), CType(99, Long), True, True)})
        Me.n_user_Holidays.Size = New System.Drawing.Size(64, 20)
        Me.n_user_Holidays.TabIndex = 8
        Me.n_user_Holidays.Tag = "INPUT"
        Me.n_user_Holidays.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.n_user_Holidays.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'Label20
        '
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(8, 227)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(192, 16)
        Me.Label20.TabIndex = 225
        Me.Label20.Text = "Szabadságok:"
        '
        'd_user_DateOfLeave
        '
        Me.d_user_DateOfLeave.BackColor = System.Drawing.Color.LightYellow
        Me.d_user_DateOfLeave.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.d_user_DateOfLeave.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "user_DateOfLeave"))
        Me.d_user_DateOfLeave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.d_user_DateOfLeave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.d_user_DateOfLeave.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.d_user_DateOfLeave.Location = New System.Drawing.Point(96, 200)
        Me.d_user_DateOfLeave.Name = "d_user_DateOfLeave"
        Me.d_user_DateOfLeave.Size = New System.Drawing.Size(224, 20)
        Me.d_user_DateOfLeave.TabIndex = 7
        Me.d_user_DateOfLeave.Tag = "INPUT"
        Me.d_user_DateOfLeave.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'd_user_DateOfJoin
        '
        Me.d_user_DateOfJoin.BackColor = System.Drawing.Color.LightYellow
        Me.d_user_DateOfJoin.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.d_user_DateOfJoin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "user_DateOfJoin"))
        Me.d_user_DateOfJoin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.d_user_DateOfJoin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.d_user_DateOfJoin.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.d_user_DateOfJoin.Location = New System.Drawing.Point(96, 176)
        Me.d_user_DateOfJoin.Name = "d_user_DateOfJoin"
        Me.d_user_DateOfJoin.Size = New System.Drawing.Size(224, 20)
        Me.d_user_DateOfJoin.TabIndex = 6
        Me.d_user_DateOfJoin.Tag = "INPUT"
        Me.d_user_DateOfJoin.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label19
        '
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(8, 203)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(192, 16)
        Me.Label19.TabIndex = 223
        Me.Label19.Text = "Kilépés dátuma:"
        '
        'Label18
        '
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(8, 179)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(192, 16)
        Me.Label18.TabIndex = 222
        Me.Label18.Text = "Belépés dátuma:"
        '
        'l_user_login
        '
        Me.l_user_login.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_user_login.Location = New System.Drawing.Point(8, 11)
        Me.l_user_login.Name = "l_user_login"
        Me.l_user_login.Size = New System.Drawing.Size(72, 16)
        Me.l_user_login.TabIndex = 218
        Me.l_user_login.Text = "Új login:"
        Me.l_user_login.Visible = False
        '
        'c_user_Login
        '
        Me.c_user_Login.BackColor = System.Drawing.Color.LightYellow
        Me.c_user_Login.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.c_user_Login.Enabled = False
        Me.ErrorProvider.SetError(Me.c_user_Login, "proba")
        Me.c_user_Login.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_user_Login.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ErrorProvider.SetIconPadding(Me.c_user_Login, -242)
        Me.c_user_Login.Location = New System.Drawing.Point(96, 8)
        Me.c_user_Login.MaxLength = 20
        Me.c_user_Login.Name = "c_user_Login"
        Me.c_user_Login.Size = New System.Drawing.Size(224, 20)
        Me.c_user_Login.TabIndex = 1
        Me.c_user_Login.Tag = "INPUT"
        Me.c_user_Login.Text = ""
        Me.c_user_Login.Visible = False
        '
        'c_user_Password
        '
        Me.c_user_Password.BackColor = System.Drawing.Color.LightYellow
        Me.c_user_Password.Enabled = False
        Me.ErrorProvider.SetError(Me.c_user_Password, "proba")
        Me.c_user_Password.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_user_Password.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ErrorProvider.SetIconPadding(Me.c_user_Password, -242)
        Me.c_user_Password.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.c_user_Password.Location = New System.Drawing.Point(96, 32)
        Me.c_user_Password.MaxLength = 20
        Me.c_user_Password.Name = "c_user_Password"
        Me.c_user_Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.c_user_Password.Size = New System.Drawing.Size(224, 20)
        Me.c_user_Password.TabIndex = 2
        Me.c_user_Password.Tag = "INPUT"
        Me.c_user_Password.Text = ""
        Me.c_user_Password.Visible = False
        '
        'c_user_Password2
        '
        Me.c_user_Password2.BackColor = System.Drawing.Color.LightYellow
        Me.c_user_Password2.Enabled = False
        Me.ErrorProvider.SetError(Me.c_user_Password2, "proba")
        Me.c_user_Password2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_user_Password2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ErrorProvider.SetIconPadding(Me.c_user_Password2, -242)
        Me.c_user_Password2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.c_user_Password2.Location = New System.Drawing.Point(96, 56)
        Me.c_user_Password2.MaxLength = 20
        Me.c_user_Password2.Name = "c_user_Password2"
        Me.c_user_Password2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.c_user_Password2.Size = New System.Drawing.Size(224, 20)
        Me.c_user_Password2.TabIndex = 3
        Me.c_user_Password2.Tag = "INPUT"
        Me.c_user_Password2.Text = ""
        Me.c_user_Password2.Visible = False
        '
        'l_user_pwd
        '
        Me.l_user_pwd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_user_pwd.Location = New System.Drawing.Point(8, 35)
        Me.l_user_pwd.Name = "l_user_pwd"
        Me.l_user_pwd.Size = New System.Drawing.Size(72, 16)
        Me.l_user_pwd.TabIndex = 219
        Me.l_user_pwd.Text = "Új jelszó:"
        Me.l_user_pwd.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.d_user_ChangeDateFrom)
        Me.GroupBox1.Controls.Add(Me.d_user_ChangeDateTo)
        Me.GroupBox1.Controls.Add(Me.n_user_change_office_TechId)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 248)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(312, 99)
        Me.GroupBox1.TabIndex = 214
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "CONTAINER"
        Me.GroupBox1.Text = "Irodaváltás"
        '
        'd_user_ChangeDateFrom
        '
        Me.d_user_ChangeDateFrom.BackColor = System.Drawing.Color.LightYellow
        Me.d_user_ChangeDateFrom.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.d_user_ChangeDateFrom.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "user_ChangeDateFrom"))
        Me.ErrorProvider.SetError(Me.d_user_ChangeDateFrom, "jjj")
        Me.d_user_ChangeDateFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.d_user_ChangeDateFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.d_user_ChangeDateFrom.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.ErrorProvider.SetIconPadding(Me.d_user_ChangeDateFrom, -210)
        Me.d_user_ChangeDateFrom.Location = New System.Drawing.Point(88, 16)
        Me.d_user_ChangeDateFrom.Name = "d_user_ChangeDateFrom"
        Me.d_user_ChangeDateFrom.Size = New System.Drawing.Size(192, 20)
        Me.d_user_ChangeDateFrom.TabIndex = 11
        Me.d_user_ChangeDateFrom.Tag = "INPUT"
        Me.d_user_ChangeDateFrom.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'd_user_ChangeDateTo
        '
        Me.d_user_ChangeDateTo.BackColor = System.Drawing.Color.LightYellow
        Me.d_user_ChangeDateTo.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.d_user_ChangeDateTo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "user_ChangeDateTo"))
        Me.ErrorProvider.SetError(Me.d_user_ChangeDateTo, "jjj")
        Me.d_user_ChangeDateTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.d_user_ChangeDateTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.d_user_ChangeDateTo.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.ErrorProvider.SetIconPadding(Me.d_user_ChangeDateTo, -210)
        Me.d_user_ChangeDateTo.Location = New System.Drawing.Point(88, 40)
        Me.d_user_ChangeDateTo.Name = "d_user_ChangeDateTo"
        Me.d_user_ChangeDateTo.Size = New System.Drawing.Size(192, 20)
        Me.d_user_ChangeDateTo.TabIndex = 12
        Me.d_user_ChangeDateTo.Tag = "INPUT"
        Me.d_user_ChangeDateTo.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'n_user_change_office_TechId
        '
        Me.n_user_change_office_TechId.BackColor = System.Drawing.Color.LightYellow
        Me.n_user_change_office_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "user_changeoffice_TechId"))
        Me.n_user_change_office_TechId.DataSource = Me.ChangeOfficeView
        Me.n_user_change_office_TechId.DisplayMember = "office_Name"
        Me.n_user_change_office_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ErrorProvider.SetError(Me.n_user_change_office_TechId, "jjj")
        Me.n_user_change_office_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_user_change_office_TechId.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ErrorProvider.SetIconPadding(Me.n_user_change_office_TechId, -210)
        Me.n_user_change_office_TechId.ItemHeight = 13
        Me.n_user_change_office_TechId.Location = New System.Drawing.Point(88, 64)
        Me.n_user_change_office_TechId.Name = "n_user_change_office_TechId"
        Me.n_user_change_office_TechId.Size = New System.Drawing.Size(192, 21)
        Me.n_user_change_office_TechId.TabIndex = 13
        Me.n_user_change_office_TechId.Tag = "INPUT"
        Me.n_user_change_office_TechId.ValueMember = "office_TechId"
        '
        'ChangeOfficeView
        '
        Me.ChangeOfficeView.Table = Me.UserDS1.istOffice
        '
        'Label7
        '
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(8, 67)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 16)
        Me.Label7.TabIndex = 183
        Me.Label7.Text = "Iroda:"
        '
        'Label6
        '
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(280, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 16)
        Me.Label6.TabIndex = 182
        Me.Label6.Text = "-ig"
        '
        'Label5
        '
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(280, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 16)
        Me.Label5.TabIndex = 181
        Me.Label5.Text = "-tól"
        '
        'c_user_Activity
        '
        Me.c_user_Activity.BackColor = System.Drawing.Color.LightYellow
        Me.c_user_Activity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "user_Activity"))
        Me.c_user_Activity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_user_Activity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_user_Activity.Location = New System.Drawing.Point(96, 128)
        Me.c_user_Activity.MaxLength = 50
        Me.c_user_Activity.Name = "c_user_Activity"
        Me.c_user_Activity.Size = New System.Drawing.Size(224, 20)
        Me.c_user_Activity.TabIndex = 5
        Me.c_user_Activity.Tag = "INPUT"
        Me.c_user_Activity.Text = "c_user_Activity"
        '
        'n_user_office_TechId
        '
        Me.n_user_office_TechId.BackColor = System.Drawing.Color.LightYellow
        Me.n_user_office_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "user_office_TechId"))
        Me.n_user_office_TechId.DataSource = Me.OfficeView
        Me.n_user_office_TechId.DisplayMember = "office_Name"
        Me.n_user_office_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ErrorProvider.SetError(Me.n_user_office_TechId, "jjj")
        Me.n_user_office_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_user_office_TechId.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ErrorProvider.SetIconPadding(Me.n_user_office_TechId, -242)
        Me.n_user_office_TechId.ItemHeight = 13
        Me.n_user_office_TechId.Location = New System.Drawing.Point(96, 80)
        Me.n_user_office_TechId.Name = "n_user_office_TechId"
        Me.n_user_office_TechId.Size = New System.Drawing.Size(224, 21)
        Me.n_user_office_TechId.TabIndex = 4
        Me.n_user_office_TechId.Tag = "INPUT"
        Me.n_user_office_TechId.ValueMember = "office_TechId"
        '
        'OfficeView
        '
        Me.OfficeView.RowFilter = "office_TechId<>0"
        Me.OfficeView.Table = Me.UserDS1.istOffice
        '
        'Label13
        '
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(8, 83)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(160, 16)
        Me.Label13.TabIndex = 203
        Me.Label13.Text = "Iroda:"
        '
        'l_user_pwd2
        '
        Me.l_user_pwd2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_user_pwd2.Location = New System.Drawing.Point(8, 59)
        Me.l_user_pwd2.Name = "l_user_pwd2"
        Me.l_user_pwd2.Size = New System.Drawing.Size(176, 16)
        Me.l_user_pwd2.TabIndex = 220
        Me.l_user_pwd2.Text = "Új jelszó ismét:"
        Me.l_user_pwd2.Visible = False
        '
        'Label4
        '
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(8, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 16)
        Me.Label4.TabIndex = 213
        Me.Label4.Text = "Munkakör:"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.permCLB)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(328, 350)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Tag = "CONTAINER"
        Me.TabPage2.Text = "Csoportok"
        '
        'Label21
        '
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(0, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(328, 31)
        Me.Label21.TabIndex = 1
        Me.Label21.Tag = "INPUT"
        Me.Label21.Text = "A felhasználó tagja az alábbi jogosultság-csoportoknak:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'permCLB
        '
        Me.permCLB.BackColor = System.Drawing.Color.LightYellow
        Me.permCLB.CheckOnClick = True
        Me.permCLB.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ErrorProvider.SetError(Me.permCLB, "jjj")
        Me.permCLB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconPadding(Me.permCLB, -170)
        Me.permCLB.Location = New System.Drawing.Point(0, 31)
        Me.permCLB.Name = "permCLB"
        Me.permCLB.Size = New System.Drawing.Size(328, 319)
        Me.permCLB.TabIndex = 0
        Me.permCLB.Tag = "INPUT"
        '
        'UserSDA
        '
        Me.UserSDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.UserSDA.InsertCommand = Me.SqlInsertCommand1
        Me.UserSDA.SelectCommand = Me.SqlSelectCommand1
        Me.UserSDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istUserSP_Select", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("user_UniId", "user_UniId"), New System.Data.Common.DataColumnMapping("user_TechId", "user_TechId"), New System.Data.Common.DataColumnMapping("user_SysActive", "user_SysActive"), New System.Data.Common.DataColumnMapping("user_office_TechId", "user_office_TechId"), New System.Data.Common.DataColumnMapping("user_changeoffice_TechId", "user_changeoffice_TechId"), New System.Data.Common.DataColumnMapping("user_ChangeDateTo", "user_ChangeDateTo"), New System.Data.Common.DataColumnMapping("user_ChangeDateFrom", "user_ChangeDateFrom"), New System.Data.Common.DataColumnMapping("user_Login", "user_Login"), New System.Data.Common.DataColumnMapping("user_Password", "user_Password"), New System.Data.Common.DataColumnMapping("user_Name", "user_Name"), New System.Data.Common.DataColumnMapping("user_Nick", "user_Nick"), New System.Data.Common.DataColumnMapping("user_Active", "user_Active"), New System.Data.Common.DataColumnMapping("user_Code", "user_Code"), New System.Data.Common.DataColumnMapping("user_Activity", "user_Activity"), New System.Data.Common.DataColumnMapping("user_DateOfBirth", "user_DateOfBirth"), New System.Data.Common.DataColumnMapping("user_BirthPlace", "user_BirthPlace"), New System.Data.Common.DataColumnMapping("user_MotherName", "user_MotherName"), New System.Data.Common.DataColumnMapping("user_MaidenName", "user_MaidenName"), New System.Data.Common.DataColumnMapping("user_IDCardNumber", "user_IDCardNumber"), New System.Data.Common.DataColumnMapping("user_TAJNumber", "user_TAJNumber"), New System.Data.Common.DataColumnMapping("user_TaxNumber", "user_TaxNumber"), New System.Data.Common.DataColumnMapping("user_PensionOrg", "user_PensionOrg"), New System.Data.Common.DataColumnMapping("user_PensionNumber", "user_PensionNumber"), New System.Data.Common.DataColumnMapping("user_DateOfJoin", "user_DateOfJoin"), New System.Data.Common.DataColumnMapping("user_DateOfLeave", "user_DateOfLeave"), New System.Data.Common.DataColumnMapping("user_Holidays", "user_Holidays"), New System.Data.Common.DataColumnMapping("user_Locale", "user_Locale"), New System.Data.Common.DataColumnMapping("user_Organizer", "user_Organizer"), New System.Data.Common.DataColumnMapping("user_Division", "user_Division"), New System.Data.Common.DataColumnMapping("user_RelnotesTimestamp", "user_RelnotesTimestamp"), New System.Data.Common.DataColumnMapping("user_AllOffice", "user_AllOffice"), New System.Data.Common.DataColumnMapping("user_WorkTimeOnly", "user_WorkTimeOnly")})})
        Me.UserSDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istUserSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_user_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "user_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istUserSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_TechId", System.Data.SqlDbType.Int, 4, "user_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_SysActive", System.Data.SqlDbType.Bit, 1, "user_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_office_TechId", System.Data.SqlDbType.Int, 4, "user_office_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_changeoffice_TechId", System.Data.SqlDbType.Int, 4, "user_changeoffice_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_ChangeDateTo", System.Data.SqlDbType.DateTime, 4, "user_ChangeDateTo"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_ChangeDateFrom", System.Data.SqlDbType.DateTime, 4, "user_ChangeDateFrom"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_Login", System.Data.SqlDbType.VarBinary, 50, "user_Login"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_Password", System.Data.SqlDbType.VarBinary, 50, "user_Password"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_Name", System.Data.SqlDbType.NVarChar, 100, "user_Name"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_Nick", System.Data.SqlDbType.NVarChar, 50, "user_Nick"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_Active", System.Data.SqlDbType.Bit, 1, "user_Active"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_Code", System.Data.SqlDbType.NVarChar, 5, "user_Code"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_Activity", System.Data.SqlDbType.NVarChar, 50, "user_Activity"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_DateOfBirth", System.Data.SqlDbType.DateTime, 4, "user_DateOfBirth"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_BirthPlace", System.Data.SqlDbType.NVarChar, 50, "user_BirthPlace"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_MotherName", System.Data.SqlDbType.NVarChar, 50, "user_MotherName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_MaidenName", System.Data.SqlDbType.NVarChar, 50, "user_MaidenName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_IDCardNumber", System.Data.SqlDbType.NVarChar, 30, "user_IDCardNumber"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_TAJNumber", System.Data.SqlDbType.NVarChar, 30, "user_TAJNumber"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_TaxNumber", System.Data.SqlDbType.NVarChar, 30, "user_TaxNumber"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_PensionOrg", System.Data.SqlDbType.NVarChar, 50, "user_PensionOrg"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_PensionNumber", System.Data.SqlDbType.NVarChar, 30, "user_PensionNumber"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_DateOfJoin", System.Data.SqlDbType.DateTime, 4, "user_DateOfJoin"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_DateOfLeave", System.Data.SqlDbType.DateTime, 4, "user_DateOfLeave"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_Holidays", System.Data.SqlDbType.TinyInt, 1, "user_Holidays"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_Locale", System.Data.SqlDbType.NVarChar, 20, "user_Locale"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_Organizer", System.Data.SqlDbType.Bit, 1, "user_Organizer"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_Division", System.Data.SqlDbType.NVarChar, 50, "user_Division"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_RelnotesTimestamp", System.Data.SqlDbType.DateTime, 4, "user_RelnotesTimestamp"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_AllOffice", System.Data.SqlDbType.Bit, 1, "user_AllOffice"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_WorkTimeOnly", System.Data.SqlDbType.Bit, 1, "user_WorkTimeOnly"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istUserSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istUserSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_TechId", System.Data.SqlDbType.Int, 4, "user_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_SysActive", System.Data.SqlDbType.Bit, 1, "user_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_office_TechId", System.Data.SqlDbType.Int, 4, "user_office_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_changeoffice_TechId", System.Data.SqlDbType.Int, 4, "user_changeoffice_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_ChangeDateTo", System.Data.SqlDbType.DateTime, 4, "user_ChangeDateTo"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_ChangeDateFrom", System.Data.SqlDbType.DateTime, 4, "user_ChangeDateFrom"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_Login", System.Data.SqlDbType.VarBinary, 50, "user_Login"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_Password", System.Data.SqlDbType.VarBinary, 50, "user_Password"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_Name", System.Data.SqlDbType.NVarChar, 100, "user_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_Nick", System.Data.SqlDbType.NVarChar, 50, "user_Nick"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_Active", System.Data.SqlDbType.Bit, 1, "user_Active"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_Code", System.Data.SqlDbType.NVarChar, 5, "user_Code"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_Activity", System.Data.SqlDbType.NVarChar, 50, "user_Activity"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_DateOfBirth", System.Data.SqlDbType.DateTime, 4, "user_DateOfBirth"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_BirthPlace", System.Data.SqlDbType.NVarChar, 50, "user_BirthPlace"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_MotherName", System.Data.SqlDbType.NVarChar, 50, "user_MotherName"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_MaidenName", System.Data.SqlDbType.NVarChar, 50, "user_MaidenName"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_IDCardNumber", System.Data.SqlDbType.NVarChar, 30, "user_IDCardNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_TAJNumber", System.Data.SqlDbType.NVarChar, 30, "user_TAJNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_TaxNumber", System.Data.SqlDbType.NVarChar, 30, "user_TaxNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_PensionOrg", System.Data.SqlDbType.NVarChar, 50, "user_PensionOrg"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_PensionNumber", System.Data.SqlDbType.NVarChar, 30, "user_PensionNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_DateOfJoin", System.Data.SqlDbType.DateTime, 4, "user_DateOfJoin"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_DateOfLeave", System.Data.SqlDbType.DateTime, 4, "user_DateOfLeave"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_Holidays", System.Data.SqlDbType.TinyInt, 1, "user_Holidays"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_user_UniId", System.Data.SqlDbType.Int, 4, "user_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_UniId", System.Data.SqlDbType.Int, 4, "user_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_Locale", System.Data.SqlDbType.NVarChar, 20, "user_Locale"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_Organizer", System.Data.SqlDbType.Bit, 1, "user_Organizer"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_Division", System.Data.SqlDbType.NVarChar, 50, "user_Division"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_RelnotesTimestamp", System.Data.SqlDbType.DateTime, 4, "user_RelnotesTimestamp"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_AllOffice", System.Data.SqlDbType.Bit, 1, "user_AllOffice"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_WorkTimeOnly", System.Data.SqlDbType.Bit, 1, "user_WorkTimeOnly"))
        '
        'UserTV
        '
        Me.UserTV.BackColor = System.Drawing.Color.LightYellow
        Me.UserTV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.UserTV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UserTV.FullRowSelect = True
        Me.UserTV.HideSelection = False
        Me.UserTV.ImageIndex = -1
        Me.UserTV.Indent = 19
        Me.UserTV.ItemHeight = 16
        Me.UserTV.Location = New System.Drawing.Point(8, 8)
        Me.UserTV.Name = "UserTV"
        Me.UserTV.Nodes.AddRange(New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Node0", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Node3", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Node4", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Node5")}), New System.Windows.Forms.TreeNode("Node6"), New System.Windows.Forms.TreeNode("Node7")})}), New System.Windows.Forms.TreeNode("Node1"), New System.Windows.Forms.TreeNode("Node2")})
        Me.UserTV.SelectedImageIndex = -1
        Me.UserTV.Size = New System.Drawing.Size(240, 376)
        Me.UserTV.TabIndex = 1
        Me.UserTV.Tag = "CONTROL"
        '
        'UserGroupSDA
        '
        Me.UserGroupSDA.SelectCommand = Me.SqlSelectCommand2
        Me.UserGroupSDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istGroup", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("group_UniId", "group_UniId"), New System.Data.Common.DataColumnMapping("group_Name", "group_Name"), New System.Data.Common.DataColumnMapping("group_Include", "group_Include")})})
        Me.UserGroupSDA.UpdateCommand = Me.SqlUpdateCommand2
        '
        'SqlSelectCommand2
        '
        Me.SqlSelectCommand2.CommandText = "[istUserGroupSP_Select]"
        Me.SqlSelectCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand2.Connection = Me.Connection
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@usergroup_user_TechId", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand2
        '
        Me.SqlUpdateCommand2.CommandText = "[istUserGroupSP_Update]"
        Me.SqlUpdateCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand2.Connection = Me.Connection
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@group_Name", System.Data.SqlDbType.NVarChar, 100, "group_Name"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_group_UniId", System.Data.SqlDbType.Int, 4, "group_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@group_UniId", System.Data.SqlDbType.Int, 4, "group_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@usergroup_user_TechId", System.Data.SqlDbType.Int, 4))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@group_Include", System.Data.SqlDbType.Bit, 1, "group_Include"))
        '
        'daldelorUser
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(602, 391)
        Me.Controls.Add(Me.UserTV)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "daldelorUser"
        Me.Text = "Felhasználók"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.UserTV, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.d_user_DateOfBirth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.UserDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_user_Holidays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d_user_DateOfLeave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d_user_DateOfJoin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.d_user_ChangeDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d_user_ChangeDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChangeOfficeView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OfficeView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
