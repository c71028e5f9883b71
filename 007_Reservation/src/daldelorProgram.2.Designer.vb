Partial Class daldelorProgram
    Inherits CaltaVik.DataForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorProgram))
        Me.c_prog_Name = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.n_prog_progtype_UniId = New System.Windows.Forms.ComboBox()
        Me.ProgramDS = New Reservation.ProgramDS()
        Me.n_prog_catalog_UniId = New System.Windows.Forms.ComboBox()
        Me.prog_B2B = New System.Windows.Forms.CheckBox()
        Me.prog_B2C = New System.Windows.Forms.CheckBox()
        Me.c_prog_WebHomePage = New System.Windows.Forms.TextBox()
        Me.c_prog_Comment = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.c_prog_Code = New C1.Win.C1Input.C1TextBox()
        Me.ProgramServiceBTN = New System.Windows.Forms.Button()
        Me.ProgramDA = New System.Data.SqlClient.SqlDataAdapter()
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.ProgramTree = New System.Windows.Forms.TreeView()
        Me.CountryView = New System.Data.DataView()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ProgramCountryView = New System.Data.DataView()
        Me.ProgCountry_DeleteBTN = New System.Windows.Forms.Button()
        Me.ProgCountry_AddNewBTN = New System.Windows.Forms.Button()
        Me.n_progcountry_country_UniId = New System.Windows.Forms.ComboBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.AccomPic_DeleteBTN = New System.Windows.Forms.Button()
        Me.AccomPic_AddNewBTN = New System.Windows.Forms.Button()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ProgramPictureView = New System.Data.DataView()
        Me.ProgramCountryDA = New System.Data.SqlClient.SqlDataAdapter()
        Me.SqlDeleteCommand2 = New System.Data.SqlClient.SqlCommand()
        Me.SqlInsertCommand2 = New System.Data.SqlClient.SqlCommand()
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand()
        Me.SqlUpdateCommand2 = New System.Data.SqlClient.SqlCommand()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.n_prog_Organizer_UniId = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.prog_TurnHandler = New System.Windows.Forms.CheckBox()
        Me.prog_Active = New System.Windows.Forms.CheckBox()
        Me.Active = New System.Windows.Forms.RadioButton()
        Me.Inactive = New System.Windows.Forms.RadioButton()
        Me.NextNumber = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.prog_AllowMoreTurn = New System.Windows.Forms.CheckBox()
        Me.prog_Roundtour = New System.Windows.Forms.CheckBox()
        Me.ProgramPictureDA = New System.Data.SqlClient.SqlDataAdapter()
        Me.SqlDeleteCommand3 = New System.Data.SqlClient.SqlCommand()
        Me.SqlInsertCommand3 = New System.Data.SqlClient.SqlCommand()
        Me.SqlSelectCommand3 = New System.Data.SqlClient.SqlCommand()
        Me.SqlUpdateCommand3 = New System.Data.SqlClient.SqlCommand()
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_prog_Code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountryView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.ProgramCountryView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.ProgramPictureView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ParentView
        '
        Me.ParentView.RowFilter = "prog_Active = 1"
        Me.ParentView.Sort = "prog_Name"
        Me.ParentView.Table = Me.ProgramDS.istProgram
        '
        'c_prog_Name
        '
        Me.c_prog_Name.AccessibleDescription = resources.GetString("c_prog_Name.AccessibleDescription")
        Me.c_prog_Name.AccessibleName = resources.GetString("c_prog_Name.AccessibleName")
        Me.c_prog_Name.Anchor = CType(resources.GetObject("c_prog_Name.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.c_prog_Name.AutoSize = CType(resources.GetObject("c_prog_Name.AutoSize"), Boolean)
        Me.c_prog_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_prog_Name.BackgroundImage = CType(resources.GetObject("c_prog_Name.BackgroundImage"), System.Drawing.Image)
        Me.c_prog_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "prog_Name"))
        Me.c_prog_Name.Dock = CType(resources.GetObject("c_prog_Name.Dock"), System.Windows.Forms.DockStyle)
        Me.c_prog_Name.Enabled = CType(resources.GetObject("c_prog_Name.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.c_prog_Name, resources.GetString("c_prog_Name.Error"))
        Me.c_prog_Name.Font = CType(resources.GetObject("c_prog_Name.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.c_prog_Name, CType(resources.GetObject("c_prog_Name.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.c_prog_Name, CType(resources.GetObject("c_prog_Name.IconPadding"), Integer))
        Me.c_prog_Name.ImeMode = CType(resources.GetObject("c_prog_Name.ImeMode"), System.Windows.Forms.ImeMode)
        Me.c_prog_Name.Location = CType(resources.GetObject("c_prog_Name.Location"), System.Drawing.Point)
        Me.c_prog_Name.MaxLength = CType(resources.GetObject("c_prog_Name.MaxLength"), Integer)
        Me.c_prog_Name.Multiline = CType(resources.GetObject("c_prog_Name.Multiline"), Boolean)
        Me.c_prog_Name.Name = "c_prog_Name"
        Me.c_prog_Name.PasswordChar = CType(resources.GetObject("c_prog_Name.PasswordChar"), Char)
        Me.c_prog_Name.RightToLeft = CType(resources.GetObject("c_prog_Name.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.c_prog_Name.ScrollBars = CType(resources.GetObject("c_prog_Name.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.c_prog_Name.Size = CType(resources.GetObject("c_prog_Name.Size"), System.Drawing.Size)
        Me.c_prog_Name.TabIndex = CType(resources.GetObject("c_prog_Name.TabIndex"), Integer)
        Me.c_prog_Name.Tag = "INPUT"
        Me.c_prog_Name.Text = resources.GetString("c_prog_Name.Text")
        Me.c_prog_Name.TextAlign = CType(resources.GetObject("c_prog_Name.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.c_prog_Name, resources.GetString("c_prog_Name.ToolTip"))
        Me.c_prog_Name.Visible = CType(resources.GetObject("c_prog_Name.Visible"), Boolean)
        Me.c_prog_Name.WordWrap = CType(resources.GetObject("c_prog_Name.WordWrap"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label1, resources.GetString("Label1.Error"))
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label1, CType(resources.GetObject("Label1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label1, CType(resources.GetObject("Label1.IconPadding"), Integer))
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'n_prog_progtype_UniId
        '
        Me.n_prog_progtype_UniId.AccessibleDescription = resources.GetString("n_prog_progtype_UniId.AccessibleDescription")
        Me.n_prog_progtype_UniId.AccessibleName = resources.GetString("n_prog_progtype_UniId.AccessibleName")
        Me.n_prog_progtype_UniId.Anchor = CType(resources.GetObject("n_prog_progtype_UniId.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.n_prog_progtype_UniId.BackColor = System.Drawing.SystemColors.Info
        Me.n_prog_progtype_UniId.BackgroundImage = CType(resources.GetObject("n_prog_progtype_UniId.BackgroundImage"), System.Drawing.Image)
        Me.n_prog_progtype_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "prog_progtype_UniId"))
        Me.n_prog_progtype_UniId.DataSource = Me.ProgramDS.istProgramType
        Me.n_prog_progtype_UniId.DisplayMember = "progtype_Name"
        Me.n_prog_progtype_UniId.Dock = CType(resources.GetObject("n_prog_progtype_UniId.Dock"), System.Windows.Forms.DockStyle)
        Me.n_prog_progtype_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_prog_progtype_UniId.Enabled = CType(resources.GetObject("n_prog_progtype_UniId.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.n_prog_progtype_UniId, resources.GetString("n_prog_progtype_UniId.Error"))
        Me.n_prog_progtype_UniId.Font = CType(resources.GetObject("n_prog_progtype_UniId.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.n_prog_progtype_UniId, CType(resources.GetObject("n_prog_progtype_UniId.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.n_prog_progtype_UniId, CType(resources.GetObject("n_prog_progtype_UniId.IconPadding"), Integer))
        Me.n_prog_progtype_UniId.ImeMode = CType(resources.GetObject("n_prog_progtype_UniId.ImeMode"), System.Windows.Forms.ImeMode)
        Me.n_prog_progtype_UniId.IntegralHeight = CType(resources.GetObject("n_prog_progtype_UniId.IntegralHeight"), Boolean)
        Me.n_prog_progtype_UniId.ItemHeight = CType(resources.GetObject("n_prog_progtype_UniId.ItemHeight"), Integer)
        Me.n_prog_progtype_UniId.Location = CType(resources.GetObject("n_prog_progtype_UniId.Location"), System.Drawing.Point)
        Me.n_prog_progtype_UniId.MaxDropDownItems = CType(resources.GetObject("n_prog_progtype_UniId.MaxDropDownItems"), Integer)
        Me.n_prog_progtype_UniId.MaxLength = CType(resources.GetObject("n_prog_progtype_UniId.MaxLength"), Integer)
        Me.n_prog_progtype_UniId.Name = "n_prog_progtype_UniId"
        Me.n_prog_progtype_UniId.RightToLeft = CType(resources.GetObject("n_prog_progtype_UniId.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.n_prog_progtype_UniId.Size = CType(resources.GetObject("n_prog_progtype_UniId.Size"), System.Drawing.Size)
        Me.n_prog_progtype_UniId.TabIndex = CType(resources.GetObject("n_prog_progtype_UniId.TabIndex"), Integer)
        Me.n_prog_progtype_UniId.Tag = "INPUT"
        Me.n_prog_progtype_UniId.Text = resources.GetString("n_prog_progtype_UniId.Text")
        Me.ToolTip1.SetToolTip(Me.n_prog_progtype_UniId, resources.GetString("n_prog_progtype_UniId.ToolTip"))
        Me.n_prog_progtype_UniId.ValueMember = "progtype_UniId"
        Me.n_prog_progtype_UniId.Visible = CType(resources.GetObject("n_prog_progtype_UniId.Visible"), Boolean)
        '
        'ProgramDS
        '
        Me.ProgramDS.DataSetName = "ProgramDS"
        Me.ProgramDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'n_prog_catalog_UniId
        '
        Me.n_prog_catalog_UniId.AccessibleDescription = resources.GetString("n_prog_catalog_UniId.AccessibleDescription")
        Me.n_prog_catalog_UniId.AccessibleName = resources.GetString("n_prog_catalog_UniId.AccessibleName")
        Me.n_prog_catalog_UniId.Anchor = CType(resources.GetObject("n_prog_catalog_UniId.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.n_prog_catalog_UniId.BackColor = System.Drawing.SystemColors.Info
        Me.n_prog_catalog_UniId.BackgroundImage = CType(resources.GetObject("n_prog_catalog_UniId.BackgroundImage"), System.Drawing.Image)
        Me.n_prog_catalog_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "prog_catalog_UniId"))
        Me.n_prog_catalog_UniId.DataSource = Me.ProgramDS.istCatalog
        Me.n_prog_catalog_UniId.DisplayMember = "catalog_Name"
        Me.n_prog_catalog_UniId.Dock = CType(resources.GetObject("n_prog_catalog_UniId.Dock"), System.Windows.Forms.DockStyle)
        Me.n_prog_catalog_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_prog_catalog_UniId.Enabled = CType(resources.GetObject("n_prog_catalog_UniId.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.n_prog_catalog_UniId, resources.GetString("n_prog_catalog_UniId.Error"))
        Me.n_prog_catalog_UniId.Font = CType(resources.GetObject("n_prog_catalog_UniId.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.n_prog_catalog_UniId, CType(resources.GetObject("n_prog_catalog_UniId.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.n_prog_catalog_UniId, CType(resources.GetObject("n_prog_catalog_UniId.IconPadding"), Integer))
        Me.n_prog_catalog_UniId.ImeMode = CType(resources.GetObject("n_prog_catalog_UniId.ImeMode"), System.Windows.Forms.ImeMode)
        Me.n_prog_catalog_UniId.IntegralHeight = CType(resources.GetObject("n_prog_catalog_UniId.IntegralHeight"), Boolean)
        Me.n_prog_catalog_UniId.ItemHeight = CType(resources.GetObject("n_prog_catalog_UniId.ItemHeight"), Integer)
        Me.n_prog_catalog_UniId.Location = CType(resources.GetObject("n_prog_catalog_UniId.Location"), System.Drawing.Point)
        Me.n_prog_catalog_UniId.MaxDropDownItems = CType(resources.GetObject("n_prog_catalog_UniId.MaxDropDownItems"), Integer)
        Me.n_prog_catalog_UniId.MaxLength = CType(resources.GetObject("n_prog_catalog_UniId.MaxLength"), Integer)
        Me.n_prog_catalog_UniId.Name = "n_prog_catalog_UniId"
        Me.n_prog_catalog_UniId.RightToLeft = CType(resources.GetObject("n_prog_catalog_UniId.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.n_prog_catalog_UniId.Size = CType(resources.GetObject("n_prog_catalog_UniId.Size"), System.Drawing.Size)
        Me.n_prog_catalog_UniId.TabIndex = CType(resources.GetObject("n_prog_catalog_UniId.TabIndex"), Integer)
        Me.n_prog_catalog_UniId.Tag = "INPUT"
        Me.n_prog_catalog_UniId.Text = resources.GetString("n_prog_catalog_UniId.Text")
        Me.ToolTip1.SetToolTip(Me.n_prog_catalog_UniId, resources.GetString("n_prog_catalog_UniId.ToolTip"))
        Me.n_prog_catalog_UniId.ValueMember = "catalog_UniId"
        Me.n_prog_catalog_UniId.Visible = CType(resources.GetObject("n_prog_catalog_UniId.Visible"), Boolean)
        '
        'prog_B2B
        '
        Me.prog_B2B.AccessibleDescription = resources.GetString("prog_B2B.AccessibleDescription")
        Me.prog_B2B.AccessibleName = resources.GetString("prog_B2B.AccessibleName")
        Me.prog_B2B.Anchor = CType(resources.GetObject("prog_B2B.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.prog_B2B.Appearance = CType(resources.GetObject("prog_B2B.Appearance"), System.Windows.Forms.Appearance)
        Me.prog_B2B.BackgroundImage = CType(resources.GetObject("prog_B2B.BackgroundImage"), System.Drawing.Image)
        Me.prog_B2B.CheckAlign = CType(resources.GetObject("prog_B2B.CheckAlign"), System.Drawing.ContentAlignment)
        Me.prog_B2B.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "prog_B2B"))
        Me.prog_B2B.Dock = CType(resources.GetObject("prog_B2B.Dock"), System.Windows.Forms.DockStyle)
        Me.prog_B2B.Enabled = CType(resources.GetObject("prog_B2B.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.prog_B2B, resources.GetString("prog_B2B.Error"))
        Me.prog_B2B.FlatStyle = CType(resources.GetObject("prog_B2B.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.prog_B2B.Font = CType(resources.GetObject("prog_B2B.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.prog_B2B, CType(resources.GetObject("prog_B2B.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.prog_B2B, CType(resources.GetObject("prog_B2B.IconPadding"), Integer))
        Me.prog_B2B.Image = CType(resources.GetObject("prog_B2B.Image"), System.Drawing.Image)
        Me.prog_B2B.ImageAlign = CType(resources.GetObject("prog_B2B.ImageAlign"), System.Drawing.ContentAlignment)
        Me.prog_B2B.ImageIndex = CType(resources.GetObject("prog_B2B.ImageIndex"), Integer)
        Me.prog_B2B.ImeMode = CType(resources.GetObject("prog_B2B.ImeMode"), System.Windows.Forms.ImeMode)
        Me.prog_B2B.Location = CType(resources.GetObject("prog_B2B.Location"), System.Drawing.Point)
        Me.prog_B2B.Name = "prog_B2B"
        Me.prog_B2B.RightToLeft = CType(resources.GetObject("prog_B2B.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.prog_B2B.Size = CType(resources.GetObject("prog_B2B.Size"), System.Drawing.Size)
        Me.prog_B2B.TabIndex = CType(resources.GetObject("prog_B2B.TabIndex"), Integer)
        Me.prog_B2B.Tag = "INPUT"
        Me.prog_B2B.Text = resources.GetString("prog_B2B.Text")
        Me.prog_B2B.TextAlign = CType(resources.GetObject("prog_B2B.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.prog_B2B, resources.GetString("prog_B2B.ToolTip"))
        Me.prog_B2B.Visible = CType(resources.GetObject("prog_B2B.Visible"), Boolean)
        '
        'prog_B2C
        '
        Me.prog_B2C.AccessibleDescription = resources.GetString("prog_B2C.AccessibleDescription")
        Me.prog_B2C.AccessibleName = resources.GetString("prog_B2C.AccessibleName")
        Me.prog_B2C.Anchor = CType(resources.GetObject("prog_B2C.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.prog_B2C.Appearance = CType(resources.GetObject("prog_B2C.Appearance"), System.Windows.Forms.Appearance)
        Me.prog_B2C.BackgroundImage = CType(resources.GetObject("prog_B2C.BackgroundImage"), System.Drawing.Image)
        Me.prog_B2C.CheckAlign = CType(resources.GetObject("prog_B2C.CheckAlign"), System.Drawing.ContentAlignment)
        Me.prog_B2C.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "prog_B2C"))
        Me.prog_B2C.Dock = CType(resources.GetObject("prog_B2C.Dock"), System.Windows.Forms.DockStyle)
        Me.prog_B2C.Enabled = CType(resources.GetObject("prog_B2C.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.prog_B2C, resources.GetString("prog_B2C.Error"))
        Me.prog_B2C.FlatStyle = CType(resources.GetObject("prog_B2C.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.prog_B2C.Font = CType(resources.GetObject("prog_B2C.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.prog_B2C, CType(resources.GetObject("prog_B2C.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.prog_B2C, CType(resources.GetObject("prog_B2C.IconPadding"), Integer))
        Me.prog_B2C.Image = CType(resources.GetObject("prog_B2C.Image"), System.Drawing.Image)
        Me.prog_B2C.ImageAlign = CType(resources.GetObject("prog_B2C.ImageAlign"), System.Drawing.ContentAlignment)
        Me.prog_B2C.ImageIndex = CType(resources.GetObject("prog_B2C.ImageIndex"), Integer)
        Me.prog_B2C.ImeMode = CType(resources.GetObject("prog_B2C.ImeMode"), System.Windows.Forms.ImeMode)
        Me.prog_B2C.Location = CType(resources.GetObject("prog_B2C.Location"), System.Drawing.Point)
        Me.prog_B2C.Name = "prog_B2C"
        Me.prog_B2C.RightToLeft = CType(resources.GetObject("prog_B2C.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.prog_B2C.Size = CType(resources.GetObject("prog_B2C.Size"), System.Drawing.Size)
        Me.prog_B2C.TabIndex = CType(resources.GetObject("prog_B2C.TabIndex"), Integer)
        Me.prog_B2C.Tag = "INPUT"
        Me.prog_B2C.Text = resources.GetString("prog_B2C.Text")
        Me.prog_B2C.TextAlign = CType(resources.GetObject("prog_B2C.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.prog_B2C, resources.GetString("prog_B2C.ToolTip"))
        Me.prog_B2C.Visible = CType(resources.GetObject("prog_B2C.Visible"), Boolean)
        '
        'c_prog_WebHomePage
        '
        Me.c_prog_WebHomePage.AccessibleDescription = resources.GetString("c_prog_WebHomePage.AccessibleDescription")
        Me.c_prog_WebHomePage.AccessibleName = resources.GetString("c_prog_WebHomePage.AccessibleName")
        Me.c_prog_WebHomePage.Anchor = CType(resources.GetObject("c_prog_WebHomePage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.c_prog_WebHomePage.AutoSize = CType(resources.GetObject("c_prog_WebHomePage.AutoSize"), Boolean)
        Me.c_prog_WebHomePage.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_prog_WebHomePage.BackgroundImage = CType(resources.GetObject("c_prog_WebHomePage.BackgroundImage"), System.Drawing.Image)
        Me.c_prog_WebHomePage.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "prog_WebHomePage"))
        Me.c_prog_WebHomePage.Dock = CType(resources.GetObject("c_prog_WebHomePage.Dock"), System.Windows.Forms.DockStyle)
        Me.c_prog_WebHomePage.Enabled = CType(resources.GetObject("c_prog_WebHomePage.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.c_prog_WebHomePage, resources.GetString("c_prog_WebHomePage.Error"))
        Me.c_prog_WebHomePage.Font = CType(resources.GetObject("c_prog_WebHomePage.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.c_prog_WebHomePage, CType(resources.GetObject("c_prog_WebHomePage.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.c_prog_WebHomePage, CType(resources.GetObject("c_prog_WebHomePage.IconPadding"), Integer))
        Me.c_prog_WebHomePage.ImeMode = CType(resources.GetObject("c_prog_WebHomePage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.c_prog_WebHomePage.Location = CType(resources.GetObject("c_prog_WebHomePage.Location"), System.Drawing.Point)
        Me.c_prog_WebHomePage.MaxLength = CType(resources.GetObject("c_prog_WebHomePage.MaxLength"), Integer)
        Me.c_prog_WebHomePage.Multiline = CType(resources.GetObject("c_prog_WebHomePage.Multiline"), Boolean)
        Me.c_prog_WebHomePage.Name = "c_prog_WebHomePage"
        Me.c_prog_WebHomePage.PasswordChar = CType(resources.GetObject("c_prog_WebHomePage.PasswordChar"), Char)
        Me.c_prog_WebHomePage.RightToLeft = CType(resources.GetObject("c_prog_WebHomePage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.c_prog_WebHomePage.ScrollBars = CType(resources.GetObject("c_prog_WebHomePage.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.c_prog_WebHomePage.Size = CType(resources.GetObject("c_prog_WebHomePage.Size"), System.Drawing.Size)
        Me.c_prog_WebHomePage.TabIndex = CType(resources.GetObject("c_prog_WebHomePage.TabIndex"), Integer)
        Me.c_prog_WebHomePage.Tag = "INPUT"
        Me.c_prog_WebHomePage.Text = resources.GetString("c_prog_WebHomePage.Text")
        Me.c_prog_WebHomePage.TextAlign = CType(resources.GetObject("c_prog_WebHomePage.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.c_prog_WebHomePage, resources.GetString("c_prog_WebHomePage.ToolTip"))
        Me.c_prog_WebHomePage.Visible = CType(resources.GetObject("c_prog_WebHomePage.Visible"), Boolean)
        Me.c_prog_WebHomePage.WordWrap = CType(resources.GetObject("c_prog_WebHomePage.WordWrap"), Boolean)
        '
        'c_prog_Comment
        '
        Me.c_prog_Comment.AcceptsReturn = True
        Me.c_prog_Comment.AccessibleDescription = resources.GetString("c_prog_Comment.AccessibleDescription")
        Me.c_prog_Comment.AccessibleName = resources.GetString("c_prog_Comment.AccessibleName")
        Me.c_prog_Comment.Anchor = CType(resources.GetObject("c_prog_Comment.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.c_prog_Comment.AutoSize = CType(resources.GetObject("c_prog_Comment.AutoSize"), Boolean)
        Me.c_prog_Comment.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_prog_Comment.BackgroundImage = CType(resources.GetObject("c_prog_Comment.BackgroundImage"), System.Drawing.Image)
        Me.c_prog_Comment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "prog_Comment"))
        Me.c_prog_Comment.Dock = CType(resources.GetObject("c_prog_Comment.Dock"), System.Windows.Forms.DockStyle)
        Me.c_prog_Comment.Enabled = CType(resources.GetObject("c_prog_Comment.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.c_prog_Comment, resources.GetString("c_prog_Comment.Error"))
        Me.c_prog_Comment.Font = CType(resources.GetObject("c_prog_Comment.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.c_prog_Comment, CType(resources.GetObject("c_prog_Comment.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.c_prog_Comment, CType(resources.GetObject("c_prog_Comment.IconPadding"), Integer))
        Me.c_prog_Comment.ImeMode = CType(resources.GetObject("c_prog_Comment.ImeMode"), System.Windows.Forms.ImeMode)
        Me.c_prog_Comment.Location = CType(resources.GetObject("c_prog_Comment.Location"), System.Drawing.Point)
        Me.c_prog_Comment.MaxLength = CType(resources.GetObject("c_prog_Comment.MaxLength"), Integer)
        Me.c_prog_Comment.Multiline = CType(resources.GetObject("c_prog_Comment.Multiline"), Boolean)
        Me.c_prog_Comment.Name = "c_prog_Comment"
        Me.c_prog_Comment.PasswordChar = CType(resources.GetObject("c_prog_Comment.PasswordChar"), Char)
        Me.c_prog_Comment.RightToLeft = CType(resources.GetObject("c_prog_Comment.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.c_prog_Comment.ScrollBars = CType(resources.GetObject("c_prog_Comment.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.c_prog_Comment.Size = CType(resources.GetObject("c_prog_Comment.Size"), System.Drawing.Size)
        Me.c_prog_Comment.TabIndex = CType(resources.GetObject("c_prog_Comment.TabIndex"), Integer)
        Me.c_prog_Comment.Tag = "INPUT"
        Me.c_prog_Comment.Text = resources.GetString("c_prog_Comment.Text")
        Me.c_prog_Comment.TextAlign = CType(resources.GetObject("c_prog_Comment.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.c_prog_Comment, resources.GetString("c_prog_Comment.ToolTip"))
        Me.c_prog_Comment.Visible = CType(resources.GetObject("c_prog_Comment.Visible"), Boolean)
        Me.c_prog_Comment.WordWrap = CType(resources.GetObject("c_prog_Comment.WordWrap"), Boolean)
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
        Me.Label2.AccessibleName = resources.GetString("Label2.AccessibleName")
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label2, resources.GetString("Label2.Error"))
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label2, CType(resources.GetObject("Label2.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label2, CType(resources.GetObject("Label2.IconPadding"), Integer))
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = CType(resources.GetObject("Label2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2.ImageIndex = CType(resources.GetObject("Label2.ImageIndex"), Integer)
        Me.Label2.ImeMode = CType(resources.GetObject("Label2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = CType(resources.GetObject("Label2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.TabIndex = CType(resources.GetObject("Label2.TabIndex"), Integer)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = resources.GetString("Label3.AccessibleDescription")
        Me.Label3.AccessibleName = resources.GetString("Label3.AccessibleName")
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label3, resources.GetString("Label3.Error"))
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label3, CType(resources.GetObject("Label3.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label3, CType(resources.GetObject("Label3.IconPadding"), Integer))
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.ImageAlign = CType(resources.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label3.ImageIndex = CType(resources.GetObject("Label3.ImageIndex"), Integer)
        Me.Label3.ImeMode = CType(resources.GetObject("Label3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = CType(resources.GetObject("Label3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.TabIndex = CType(resources.GetObject("Label3.TabIndex"), Integer)
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = resources.GetString("Label5.AccessibleDescription")
        Me.Label5.AccessibleName = resources.GetString("Label5.AccessibleName")
        Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
        Me.Label5.Dock = CType(resources.GetObject("Label5.Dock"), System.Windows.Forms.DockStyle)
        Me.Label5.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label5, resources.GetString("Label5.Error"))
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label5, CType(resources.GetObject("Label5.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label5, CType(resources.GetObject("Label5.IconPadding"), Integer))
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.ImageAlign = CType(resources.GetObject("Label5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label5.ImageIndex = CType(resources.GetObject("Label5.ImageIndex"), Integer)
        Me.Label5.ImeMode = CType(resources.GetObject("Label5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = CType(resources.GetObject("Label5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.Label5.TabIndex = CType(resources.GetObject("Label5.TabIndex"), Integer)
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'c_prog_Code
        '
        Me.c_prog_Code.AcceptsEscape = CType(resources.GetObject("c_prog_Code.AcceptsEscape"), Boolean)
        Me.c_prog_Code.AccessibleDescription = resources.GetString("c_prog_Code.AccessibleDescription")
        Me.c_prog_Code.AccessibleName = resources.GetString("c_prog_Code.AccessibleName")
        Me.c_prog_Code.Anchor = CType(resources.GetObject("c_prog_Code.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.c_prog_Code.AutoSize = CType(resources.GetObject("c_prog_Code.AutoSize"), Boolean)
        Me.c_prog_Code.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_prog_Code.BackgroundImage = CType(resources.GetObject("c_prog_Code.BackgroundImage"), System.Drawing.Image)
        Me.c_prog_Code.BorderStyle = CType(resources.GetObject("c_prog_Code.BorderStyle"), System.Windows.Forms.BorderStyle)
        Me.c_prog_Code.CaseSensitive = CType(resources.GetObject("c_prog_Code.CaseSensitive"), Boolean)
        Me.c_prog_Code.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.c_prog_Code.CopyWithLiterals = CType(resources.GetObject("c_prog_Code.CopyWithLiterals"), Boolean)
        Me.c_prog_Code.Culture = CType(resources.GetObject("c_prog_Code.Culture"), Integer)
        Me.c_prog_Code.CurrentTimeZone = CType(resources.GetObject("c_prog_Code.CurrentTimeZone"), Boolean)
        Me.c_prog_Code.CustomFormat = resources.GetString("c_prog_Code.CustomFormat")
        Me.c_prog_Code.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "prog_Code"))
        Me.c_prog_Code.DaylightTimeAdjustment = CType(resources.GetObject("c_prog_Code.DaylightTimeAdjustment"), C1.Win.C1Input.DaylightTimeAdjustmentEnum)
        Me.c_prog_Code.DisplayFormat.CustomFormat = resources.GetString("c_prog_Code.DisplayFormat.CustomFormat")
        Me.c_prog_Code.DisplayFormat.FormatType = CType(resources.GetObject("c_prog_Code.DisplayFormat.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.c_prog_Code.DisplayFormat.Inherit = CType(resources.GetObject("c_prog_Code.DisplayFormat.Inherit"), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.c_prog_Code.DisplayFormat.NullText = resources.GetString("c_prog_Code.DisplayFormat.NullText")
        Me.c_prog_Code.DisplayFormat.TrimEnd = CType(resources.GetObject("c_prog_Code.DisplayFormat.TrimEnd"), Boolean)
        Me.c_prog_Code.DisplayFormat.TrimStart = CType(resources.GetObject("c_prog_Code.DisplayFormat.TrimStart"), Boolean)
        Me.c_prog_Code.Dock = CType(resources.GetObject("c_prog_Code.Dock"), System.Windows.Forms.DockStyle)
        Me.c_prog_Code.EditFormat.CustomFormat = resources.GetString("c_prog_Code.EditFormat.CustomFormat")
        Me.c_prog_Code.EditFormat.FormatType = CType(resources.GetObject("c_prog_Code.EditFormat.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.c_prog_Code.EditFormat.Inherit = CType(resources.GetObject("c_prog_Code.EditFormat.Inherit"), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.c_prog_Code.EditFormat.NullText = resources.GetString("c_prog_Code.EditFormat.NullText")
        Me.c_prog_Code.EditFormat.TrimEnd = CType(resources.GetObject("c_prog_Code.EditFormat.TrimEnd"), Boolean)
        Me.c_prog_Code.EditFormat.TrimStart = CType(resources.GetObject("c_prog_Code.EditFormat.TrimStart"), Boolean)
        Me.c_prog_Code.EditMask = resources.GetString("c_prog_Code.EditMask")
        Me.c_prog_Code.EmptyAsNull = CType(resources.GetObject("c_prog_Code.EmptyAsNull"), Boolean)
        Me.c_prog_Code.Enabled = CType(resources.GetObject("c_prog_Code.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.c_prog_Code, resources.GetString("c_prog_Code.Error"))
        Me.c_prog_Code.ErrorInfo.BeepOnError = CType(resources.GetObject("c_prog_Code.ErrorInfo.BeepOnError"), Boolean)
        Me.c_prog_Code.ErrorInfo.ErrorMessage = resources.GetString("c_prog_Code.ErrorInfo.ErrorMessage")
        Me.c_prog_Code.ErrorInfo.ErrorMessageCaption = resources.GetString("c_prog_Code.ErrorInfo.ErrorMessageCaption")
        Me.c_prog_Code.ErrorInfo.ShowErrorMessage = CType(resources.GetObject("c_prog_Code.ErrorInfo.ShowErrorMessage"), Boolean)
        Me.c_prog_Code.ErrorInfo.ValueOnError = resources.GetObject("c_prog_Code.ErrorInfo.ValueOnError")
        Me.c_prog_Code.Font = CType(resources.GetObject("c_prog_Code.Font"), System.Drawing.Font)
        Me.c_prog_Code.FormatType = CType(resources.GetObject("c_prog_Code.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.c_prog_Code.GMTOffset = CType(resources.GetObject("c_prog_Code.GMTOffset"), System.TimeSpan)
        Me.ErrorProvider.SetIconAlignment(Me.c_prog_Code, CType(resources.GetObject("c_prog_Code.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.c_prog_Code, CType(resources.GetObject("c_prog_Code.IconPadding"), Integer))
        Me.c_prog_Code.ImeMode = CType(resources.GetObject("c_prog_Code.ImeMode"), System.Windows.Forms.ImeMode)
        Me.c_prog_Code.InitialSelection = CType(resources.GetObject("c_prog_Code.InitialSelection"), C1.Win.C1Input.InitialSelectionEnum)
        Me.c_prog_Code.Location = CType(resources.GetObject("c_prog_Code.Location"), System.Drawing.Point)
        Me.c_prog_Code.MaskInfo.AutoTabWhenFilled = CType(resources.GetObject("c_prog_Code.MaskInfo.AutoTabWhenFilled"), Boolean)
        Me.c_prog_Code.MaskInfo.CaseSensitive = CType(resources.GetObject("c_prog_Code.MaskInfo.CaseSensitive"), Boolean)
        Me.c_prog_Code.MaskInfo.CopyWithLiterals = CType(resources.GetObject("c_prog_Code.MaskInfo.CopyWithLiterals"), Boolean)
        Me.c_prog_Code.MaskInfo.EditMask = resources.GetString("c_prog_Code.MaskInfo.EditMask")
        Me.c_prog_Code.MaskInfo.EmptyAsNull = CType(resources.GetObject("c_prog_Code.MaskInfo.EmptyAsNull"), Boolean)
        Me.c_prog_Code.MaskInfo.ErrorMessage = resources.GetString("c_prog_Code.MaskInfo.ErrorMessage")
        Me.c_prog_Code.MaskInfo.Inherit = CType(resources.GetObject("c_prog_Code.MaskInfo.Inherit"), C1.Win.C1Input.MaskInfoInheritFlags)
        Me.c_prog_Code.MaskInfo.PromptChar = CType(resources.GetObject("c_prog_Code.MaskInfo.PromptChar"), Char)
        Me.c_prog_Code.MaskInfo.ShowLiterals = CType(resources.GetObject("c_prog_Code.MaskInfo.ShowLiterals"), C1.Win.C1Input.ShowLiteralsEnum)
        Me.c_prog_Code.MaskInfo.StoredEmptyChar = CType(resources.GetObject("c_prog_Code.MaskInfo.StoredEmptyChar"), Char)
        Me.c_prog_Code.MaxLength = CType(resources.GetObject("c_prog_Code.MaxLength"), Integer)
        Me.c_prog_Code.Multiline = CType(resources.GetObject("c_prog_Code.Multiline"), Boolean)
        Me.c_prog_Code.Name = "c_prog_Code"
        Me.c_prog_Code.NullText = resources.GetString("c_prog_Code.NullText")
        Me.c_prog_Code.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.c_prog_Code.ParseInfo.CaseSensitive = CType(resources.GetObject("c_prog_Code.ParseInfo.CaseSensitive"), Boolean)
        Me.c_prog_Code.ParseInfo.CustomFormat = resources.GetString("c_prog_Code.ParseInfo.CustomFormat")
        Me.c_prog_Code.ParseInfo.DateTimeStyle = CType(resources.GetObject("c_prog_Code.ParseInfo.DateTimeStyle"), C1.Win.C1Input.DateTimeStyleFlags)
        Me.c_prog_Code.ParseInfo.EmptyAsNull = CType(resources.GetObject("c_prog_Code.ParseInfo.EmptyAsNull"), Boolean)
        Me.c_prog_Code.ParseInfo.ErrorMessage = resources.GetString("c_prog_Code.ParseInfo.ErrorMessage")
        Me.c_prog_Code.ParseInfo.FormatType = CType(resources.GetObject("c_prog_Code.ParseInfo.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.c_prog_Code.ParseInfo.Inherit = CType(resources.GetObject("c_prog_Code.ParseInfo.Inherit"), C1.Win.C1Input.ParseInfoInheritFlags)
        Me.c_prog_Code.ParseInfo.NullText = resources.GetString("c_prog_Code.ParseInfo.NullText")
        Me.c_prog_Code.ParseInfo.NumberStyle = CType(resources.GetObject("c_prog_Code.ParseInfo.NumberStyle"), C1.Win.C1Input.NumberStyleFlags)
        Me.c_prog_Code.ParseInfo.TrimEnd = CType(resources.GetObject("c_prog_Code.ParseInfo.TrimEnd"), Boolean)
        Me.c_prog_Code.ParseInfo.TrimStart = CType(resources.GetObject("c_prog_Code.ParseInfo.TrimStart"), Boolean)
        Me.c_prog_Code.PasswordChar = CType(resources.GetObject("c_prog_Code.PasswordChar"), Char)
        Me.c_prog_Code.PostValidation.CaseSensitive = CType(resources.GetObject("c_prog_Code.PostValidation.CaseSensitive"), Boolean)
        Me.c_prog_Code.PostValidation.ErrorMessage = resources.GetString("c_prog_Code.PostValidation.ErrorMessage")
        Me.c_prog_Code.PostValidation.Inherit = CType(resources.GetObject("c_prog_Code.PostValidation.Inherit"), C1.Win.C1Input.PostValidationInheritFlags)
        Me.c_prog_Code.PostValidation.Validation = CType(resources.GetObject("c_prog_Code.PostValidation.Validation"), C1.Win.C1Input.PostValidationTypeEnum)
        Me.c_prog_Code.PostValidation.Values = CType(resources.GetObject("c_prog_Code.PostValidation.Values"), System.Array)
        Me.c_prog_Code.PostValidation.ValuesExcluded = CType(resources.GetObject("c_prog_Code.PostValidation.ValuesExcluded"), System.Array)
        Me.c_prog_Code.PreValidation.CaseSensitive = CType(resources.GetObject("c_prog_Code.PreValidation.CaseSensitive"), Boolean)
        Me.c_prog_Code.PreValidation.ErrorMessage = resources.GetString("c_prog_Code.PreValidation.ErrorMessage")
        Me.c_prog_Code.PreValidation.Inherit = CType(resources.GetObject("c_prog_Code.PreValidation.Inherit"), C1.Win.C1Input.PreValidationInheritFlags)
        Me.c_prog_Code.PreValidation.ItemSeparator = resources.GetString("c_prog_Code.PreValidation.ItemSeparator")
        Me.c_prog_Code.PreValidation.PatternString = resources.GetString("c_prog_Code.PreValidation.PatternString")
        Me.c_prog_Code.PreValidation.RegexOptions = CType(resources.GetObject("c_prog_Code.PreValidation.RegexOptions"), C1.Win.C1Input.RegexOptionFlags)
        Me.c_prog_Code.PreValidation.TrimEnd = CType(resources.GetObject("c_prog_Code.PreValidation.TrimEnd"), Boolean)
        Me.c_prog_Code.PreValidation.TrimStart = CType(resources.GetObject("c_prog_Code.PreValidation.TrimStart"), Boolean)
        Me.c_prog_Code.PreValidation.Validation = CType(resources.GetObject("c_prog_Code.PreValidation.Validation"), C1.Win.C1Input.PreValidationTypeEnum)
        Me.c_prog_Code.RightToLeft = CType(resources.GetObject("c_prog_Code.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.c_prog_Code.ScrollBars = CType(resources.GetObject("c_prog_Code.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.c_prog_Code.ShowFocusRectangle = CType(resources.GetObject("c_prog_Code.ShowFocusRectangle"), Boolean)
        Me.c_prog_Code.Size = CType(resources.GetObject("c_prog_Code.Size"), System.Drawing.Size)
        Me.c_prog_Code.TabIndex = CType(resources.GetObject("c_prog_Code.TabIndex"), Integer)
        Me.c_prog_Code.Tag = resources.GetString("c_prog_Code.Tag")
        Me.c_prog_Code.Text = resources.GetString("c_prog_Code.Text")
        Me.c_prog_Code.TextAlign = CType(resources.GetObject("c_prog_Code.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.c_prog_Code, resources.GetString("c_prog_Code.ToolTip"))
        Me.c_prog_Code.TrimEnd = CType(resources.GetObject("c_prog_Code.TrimEnd"), Boolean)
        Me.c_prog_Code.TrimStart = CType(resources.GetObject("c_prog_Code.TrimStart"), Boolean)
        Me.c_prog_Code.UserCultureOverride = CType(resources.GetObject("c_prog_Code.UserCultureOverride"), Boolean)
        Me.c_prog_Code.Value = resources.GetObject("c_prog_Code.Value")
        Me.c_prog_Code.VerticalAlign = CType(resources.GetObject("c_prog_Code.VerticalAlign"), C1.Win.C1Input.VerticalAlignEnum)
        Me.c_prog_Code.Visible = CType(resources.GetObject("c_prog_Code.Visible"), Boolean)
        Me.c_prog_Code.WordWrap = CType(resources.GetObject("c_prog_Code.WordWrap"), Boolean)
        '
        'ProgramServiceBTN
        '
        Me.ProgramServiceBTN.AccessibleDescription = resources.GetString("ProgramServiceBTN.AccessibleDescription")
        Me.ProgramServiceBTN.AccessibleName = resources.GetString("ProgramServiceBTN.AccessibleName")
        Me.ProgramServiceBTN.Anchor = CType(resources.GetObject("ProgramServiceBTN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ProgramServiceBTN.BackgroundImage = CType(resources.GetObject("ProgramServiceBTN.BackgroundImage"), System.Drawing.Image)
        Me.ProgramServiceBTN.Dock = CType(resources.GetObject("ProgramServiceBTN.Dock"), System.Windows.Forms.DockStyle)
        Me.ProgramServiceBTN.Enabled = CType(resources.GetObject("ProgramServiceBTN.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.ProgramServiceBTN, resources.GetString("ProgramServiceBTN.Error"))
        Me.ProgramServiceBTN.FlatStyle = CType(resources.GetObject("ProgramServiceBTN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ProgramServiceBTN.Font = CType(resources.GetObject("ProgramServiceBTN.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.ProgramServiceBTN, CType(resources.GetObject("ProgramServiceBTN.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.ProgramServiceBTN, CType(resources.GetObject("ProgramServiceBTN.IconPadding"), Integer))
        Me.ProgramServiceBTN.Image = CType(resources.GetObject("ProgramServiceBTN.Image"), System.Drawing.Image)
        Me.ProgramServiceBTN.ImageAlign = CType(resources.GetObject("ProgramServiceBTN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ProgramServiceBTN.ImageIndex = CType(resources.GetObject("ProgramServiceBTN.ImageIndex"), Integer)
        Me.ProgramServiceBTN.ImeMode = CType(resources.GetObject("ProgramServiceBTN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ProgramServiceBTN.Location = CType(resources.GetObject("ProgramServiceBTN.Location"), System.Drawing.Point)
        Me.ProgramServiceBTN.Name = "ProgramServiceBTN"
        Me.ProgramServiceBTN.RightToLeft = CType(resources.GetObject("ProgramServiceBTN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ProgramServiceBTN.Size = CType(resources.GetObject("ProgramServiceBTN.Size"), System.Drawing.Size)
        Me.ProgramServiceBTN.TabIndex = CType(resources.GetObject("ProgramServiceBTN.TabIndex"), Integer)
        Me.ProgramServiceBTN.Text = resources.GetString("ProgramServiceBTN.Text")
        Me.ProgramServiceBTN.TextAlign = CType(resources.GetObject("ProgramServiceBTN.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ProgramServiceBTN, resources.GetString("ProgramServiceBTN.ToolTip"))
        Me.ProgramServiceBTN.Visible = CType(resources.GetObject("ProgramServiceBTN.Visible"), Boolean)
        '
        'ProgramDA
        '
        Me.ProgramDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.ProgramDA.InsertCommand = Me.SqlInsertCommand1
        Me.ProgramDA.SelectCommand = Me.SqlSelectCommand1
        Me.ProgramDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istProgramSP_Select", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("prog_UniId", "prog_UniId"), New System.Data.Common.DataColumnMapping("prog_SysActive", "prog_SysActive"), New System.Data.Common.DataColumnMapping("prog_Name", "prog_Name"), New System.Data.Common.DataColumnMapping("prog_progtype_UniId", "prog_progtype_UniId"), New System.Data.Common.DataColumnMapping("prog_catalog_UniId", "prog_catalog_UniId"), New System.Data.Common.DataColumnMapping("prog_B2B", "prog_B2B"), New System.Data.Common.DataColumnMapping("prog_B2C", "prog_B2C"), New System.Data.Common.DataColumnMapping("prog_Code", "prog_Code"), New System.Data.Common.DataColumnMapping("prog_WebHomePage", "prog_WebHomePage"), New System.Data.Common.DataColumnMapping("prog_Comment", "prog_Comment"), New System.Data.Common.DataColumnMapping("prog_Organizer_UniId", "prog_Organizer_UniId"), New System.Data.Common.DataColumnMapping("prog_Service", "prog_Service"), New System.Data.Common.DataColumnMapping("prog_TurnHandler", "prog_TurnHandler"), New System.Data.Common.DataColumnMapping("prog_Active", "prog_Active"), New System.Data.Common.DataColumnMapping("prog_AllowMoreTurn", "prog_AllowMoreTurn")})})
        Me.ProgramDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istProgramSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_prog_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "prog_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istProgramSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_SysActive", System.Data.SqlDbType.Bit, 1, "prog_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_Name", System.Data.SqlDbType.NVarChar, 50, "prog_Name"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_progtype_UniId", System.Data.SqlDbType.Int, 4, "prog_progtype_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_catalog_UniId", System.Data.SqlDbType.Int, 4, "prog_catalog_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_B2B", System.Data.SqlDbType.Bit, 1, "prog_B2B"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_B2C", System.Data.SqlDbType.Bit, 1, "prog_B2C"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_Code", System.Data.SqlDbType.NVarChar, 10, "prog_Code"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_WebHomePage", System.Data.SqlDbType.NVarChar, 100, "prog_WebHomePage"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_Comment", System.Data.SqlDbType.NVarChar, 1073741823, "prog_Comment"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_organizer_UniId", System.Data.SqlDbType.Int, 4, "prog_Organizer_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_Service", System.Data.SqlDbType.NVarChar, 1000, "prog_Service"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_TurnHandler", System.Data.SqlDbType.Bit, 1, "prog_TurnHandler"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_Active", System.Data.SqlDbType.Bit, 1, "prog_Active"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_AllowMoreTurn", System.Data.SqlDbType.Bit, 1, "prog_AllowMoreTurn"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_RoundTour", System.Data.SqlDbType.Bit, 1, "prog_Roundtour"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istProgramSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istProgramSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_SysActive", System.Data.SqlDbType.Bit, 1, "prog_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_Name", System.Data.SqlDbType.NVarChar, 50, "prog_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_progtype_UniId", System.Data.SqlDbType.Int, 4, "prog_progtype_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_catalog_UniId", System.Data.SqlDbType.Int, 4, "prog_catalog_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_B2B", System.Data.SqlDbType.Bit, 1, "prog_B2B"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_B2C", System.Data.SqlDbType.Bit, 1, "prog_B2C"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_Code", System.Data.SqlDbType.NVarChar, 10, "prog_Code"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_WebHomePage", System.Data.SqlDbType.NVarChar, 100, "prog_WebHomePage"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_Comment", System.Data.SqlDbType.NVarChar, 1073741823, "prog_Comment"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_prog_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "prog_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_UniId", System.Data.SqlDbType.Int, 4, "prog_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_organizer_UniId", System.Data.SqlDbType.Int, 4, "prog_Organizer_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_Service", System.Data.SqlDbType.NVarChar, 1000, "prog_Service"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_TurnHandler", System.Data.SqlDbType.Bit, 1, "prog_TurnHandler"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_Active", System.Data.SqlDbType.Bit, 1, "prog_Active"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_AllowMoreTurn", System.Data.SqlDbType.Bit, 1, "prog_AllowMoreTurn"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@prog_Roundtour", System.Data.SqlDbType.Bit, 1, "prog_Roundtour"))
        '
        'ProgramTree
        '
        Me.ProgramTree.AccessibleDescription = resources.GetString("ProgramTree.AccessibleDescription")
        Me.ProgramTree.AccessibleName = resources.GetString("ProgramTree.AccessibleName")
        Me.ProgramTree.Anchor = CType(resources.GetObject("ProgramTree.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ProgramTree.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ProgramTree.BackgroundImage = CType(resources.GetObject("ProgramTree.BackgroundImage"), System.Drawing.Image)
        Me.ProgramTree.Dock = CType(resources.GetObject("ProgramTree.Dock"), System.Windows.Forms.DockStyle)
        Me.ProgramTree.Enabled = CType(resources.GetObject("ProgramTree.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.ProgramTree, resources.GetString("ProgramTree.Error"))
        Me.ProgramTree.Font = CType(resources.GetObject("ProgramTree.Font"), System.Drawing.Font)
        Me.ProgramTree.FullRowSelect = True
        Me.ProgramTree.HideSelection = False
        Me.ErrorProvider.SetIconAlignment(Me.ProgramTree, CType(resources.GetObject("ProgramTree.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.ProgramTree, CType(resources.GetObject("ProgramTree.IconPadding"), Integer))
        Me.ProgramTree.ImageIndex = CType(resources.GetObject("ProgramTree.ImageIndex"), Integer)
        Me.ProgramTree.ImeMode = CType(resources.GetObject("ProgramTree.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ProgramTree.Indent = CType(resources.GetObject("ProgramTree.Indent"), Integer)
        Me.ProgramTree.ItemHeight = CType(resources.GetObject("ProgramTree.ItemHeight"), Integer)
        Me.ProgramTree.Location = CType(resources.GetObject("ProgramTree.Location"), System.Drawing.Point)
        Me.ProgramTree.Name = "ProgramTree"
        Me.ProgramTree.RightToLeft = CType(resources.GetObject("ProgramTree.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ProgramTree.SelectedImageIndex = CType(resources.GetObject("ProgramTree.SelectedImageIndex"), Integer)
        Me.ProgramTree.Size = CType(resources.GetObject("ProgramTree.Size"), System.Drawing.Size)
        Me.ProgramTree.TabIndex = CType(resources.GetObject("ProgramTree.TabIndex"), Integer)
        Me.ProgramTree.Tag = "CONTROL"
        Me.ProgramTree.Text = resources.GetString("ProgramTree.Text")
        Me.ToolTip1.SetToolTip(Me.ProgramTree, resources.GetString("ProgramTree.ToolTip"))
        Me.ProgramTree.Visible = CType(resources.GetObject("ProgramTree.Visible"), Boolean)
        '
        'CountryView
        '
        Me.CountryView.Table = Me.ProgramDS.istCountry
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = resources.GetString("TabControl1.AccessibleDescription")
        Me.TabControl1.AccessibleName = resources.GetString("TabControl1.AccessibleName")
        Me.TabControl1.Alignment = CType(resources.GetObject("TabControl1.Alignment"), System.Windows.Forms.TabAlignment)
        Me.TabControl1.Anchor = CType(resources.GetObject("TabControl1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Appearance = CType(resources.GetObject("TabControl1.Appearance"), System.Windows.Forms.TabAppearance)
        Me.TabControl1.BackgroundImage = CType(resources.GetObject("TabControl1.BackgroundImage"), System.Drawing.Image)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = CType(resources.GetObject("TabControl1.Dock"), System.Windows.Forms.DockStyle)
        Me.TabControl1.Enabled = CType(resources.GetObject("TabControl1.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.TabControl1, resources.GetString("TabControl1.Error"))
        Me.TabControl1.Font = CType(resources.GetObject("TabControl1.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.TabControl1, CType(resources.GetObject("TabControl1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.TabControl1, CType(resources.GetObject("TabControl1.IconPadding"), Integer))
        Me.TabControl1.ImeMode = CType(resources.GetObject("TabControl1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabControl1.ItemSize = CType(resources.GetObject("TabControl1.ItemSize"), System.Drawing.Size)
        Me.TabControl1.Location = CType(resources.GetObject("TabControl1.Location"), System.Drawing.Point)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = CType(resources.GetObject("TabControl1.Padding"), System.Drawing.Point)
        Me.TabControl1.RightToLeft = CType(resources.GetObject("TabControl1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = CType(resources.GetObject("TabControl1.ShowToolTips"), Boolean)
        Me.TabControl1.Size = CType(resources.GetObject("TabControl1.Size"), System.Drawing.Size)
        Me.TabControl1.TabIndex = CType(resources.GetObject("TabControl1.TabIndex"), Integer)
        Me.TabControl1.Tag = "CONTAINER"
        Me.TabControl1.Text = resources.GetString("TabControl1.Text")
        Me.ToolTip1.SetToolTip(Me.TabControl1, resources.GetString("TabControl1.ToolTip"))
        Me.TabControl1.Visible = CType(resources.GetObject("TabControl1.Visible"), Boolean)
        '
        'TabPage1
        '
        Me.TabPage1.AccessibleDescription = resources.GetString("TabPage1.AccessibleDescription")
        Me.TabPage1.AccessibleName = resources.GetString("TabPage1.AccessibleName")
        Me.TabPage1.Anchor = CType(resources.GetObject("TabPage1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage1.AutoScroll = CType(resources.GetObject("TabPage1.AutoScroll"), Boolean)
        Me.TabPage1.AutoScrollMargin = CType(resources.GetObject("TabPage1.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage1.AutoScrollMinSize = CType(resources.GetObject("TabPage1.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage1.BackgroundImage = CType(resources.GetObject("TabPage1.BackgroundImage"), System.Drawing.Image)
        Me.TabPage1.Controls.Add(Me.ListBox1)
        Me.TabPage1.Controls.Add(Me.ProgCountry_DeleteBTN)
        Me.TabPage1.Controls.Add(Me.ProgCountry_AddNewBTN)
        Me.TabPage1.Controls.Add(Me.n_progcountry_country_UniId)
        Me.TabPage1.Dock = CType(resources.GetObject("TabPage1.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage1.Enabled = CType(resources.GetObject("TabPage1.Enabled"), Boolean)
        Me.TabPage1.Font = CType(resources.GetObject("TabPage1.Font"), System.Drawing.Font)
        Me.TabPage1.ImageIndex = CType(resources.GetObject("TabPage1.ImageIndex"), Integer)
        Me.TabPage1.ImeMode = CType(resources.GetObject("TabPage1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage1.Location = CType(resources.GetObject("TabPage1.Location"), System.Drawing.Point)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.RightToLeft = CType(resources.GetObject("TabPage1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage1.Size = CType(resources.GetObject("TabPage1.Size"), System.Drawing.Size)
        Me.TabPage1.TabIndex = CType(resources.GetObject("TabPage1.TabIndex"), Integer)
        Me.TabPage1.Tag = "CONTAINER"
        Me.TabPage1.Text = resources.GetString("TabPage1.Text")
        Me.ToolTip1.SetToolTip(Me.TabPage1, resources.GetString("TabPage1.ToolTip"))
        Me.TabPage1.ToolTipText = resources.GetString("TabPage1.ToolTipText")
        Me.TabPage1.Visible = CType(resources.GetObject("TabPage1.Visible"), Boolean)
        '
        'ListBox1
        '
        Me.ListBox1.AccessibleDescription = resources.GetString("ListBox1.AccessibleDescription")
        Me.ListBox1.AccessibleName = resources.GetString("ListBox1.AccessibleName")
        Me.ListBox1.Anchor = CType(resources.GetObject("ListBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ListBox1.BackgroundImage = CType(resources.GetObject("ListBox1.BackgroundImage"), System.Drawing.Image)
        Me.ListBox1.ColumnWidth = CType(resources.GetObject("ListBox1.ColumnWidth"), Integer)
        Me.ListBox1.DataSource = Me.ProgramCountryView
        Me.ListBox1.DisplayMember = "country_NameHun"
        Me.ListBox1.Dock = CType(resources.GetObject("ListBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.ListBox1.Enabled = CType(resources.GetObject("ListBox1.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.ListBox1, resources.GetString("ListBox1.Error"))
        Me.ListBox1.Font = CType(resources.GetObject("ListBox1.Font"), System.Drawing.Font)
        Me.ListBox1.HorizontalExtent = CType(resources.GetObject("ListBox1.HorizontalExtent"), Integer)
        Me.ListBox1.HorizontalScrollbar = CType(resources.GetObject("ListBox1.HorizontalScrollbar"), Boolean)
        Me.ErrorProvider.SetIconAlignment(Me.ListBox1, CType(resources.GetObject("ListBox1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.ListBox1, CType(resources.GetObject("ListBox1.IconPadding"), Integer))
        Me.ListBox1.ImeMode = CType(resources.GetObject("ListBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListBox1.IntegralHeight = CType(resources.GetObject("ListBox1.IntegralHeight"), Boolean)
        Me.ListBox1.ItemHeight = CType(resources.GetObject("ListBox1.ItemHeight"), Integer)
        Me.ListBox1.Location = CType(resources.GetObject("ListBox1.Location"), System.Drawing.Point)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.RightToLeft = CType(resources.GetObject("ListBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListBox1.ScrollAlwaysVisible = CType(resources.GetObject("ListBox1.ScrollAlwaysVisible"), Boolean)
        Me.ListBox1.Size = CType(resources.GetObject("ListBox1.Size"), System.Drawing.Size)
        Me.ListBox1.TabIndex = CType(resources.GetObject("ListBox1.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.ListBox1, resources.GetString("ListBox1.ToolTip"))
        Me.ListBox1.ValueMember = "progcountry_UniId"
        Me.ListBox1.Visible = CType(resources.GetObject("ListBox1.Visible"), Boolean)
        '
        'ProgramCountryView
        '
        Me.ProgramCountryView.Table = Me.ProgramDS.istProgramCountry
        '
        'ProgCountry_DeleteBTN
        '
        Me.ProgCountry_DeleteBTN.AccessibleDescription = resources.GetString("ProgCountry_DeleteBTN.AccessibleDescription")
        Me.ProgCountry_DeleteBTN.AccessibleName = resources.GetString("ProgCountry_DeleteBTN.AccessibleName")
        Me.ProgCountry_DeleteBTN.Anchor = CType(resources.GetObject("ProgCountry_DeleteBTN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ProgCountry_DeleteBTN.BackgroundImage = CType(resources.GetObject("ProgCountry_DeleteBTN.BackgroundImage"), System.Drawing.Image)
        Me.ProgCountry_DeleteBTN.Dock = CType(resources.GetObject("ProgCountry_DeleteBTN.Dock"), System.Windows.Forms.DockStyle)
        Me.ProgCountry_DeleteBTN.Enabled = CType(resources.GetObject("ProgCountry_DeleteBTN.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.ProgCountry_DeleteBTN, resources.GetString("ProgCountry_DeleteBTN.Error"))
        Me.ProgCountry_DeleteBTN.FlatStyle = CType(resources.GetObject("ProgCountry_DeleteBTN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ProgCountry_DeleteBTN.Font = CType(resources.GetObject("ProgCountry_DeleteBTN.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.ProgCountry_DeleteBTN, CType(resources.GetObject("ProgCountry_DeleteBTN.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.ProgCountry_DeleteBTN, CType(resources.GetObject("ProgCountry_DeleteBTN.IconPadding"), Integer))
        Me.ProgCountry_DeleteBTN.Image = CType(resources.GetObject("ProgCountry_DeleteBTN.Image"), System.Drawing.Image)
        Me.ProgCountry_DeleteBTN.ImageAlign = CType(resources.GetObject("ProgCountry_DeleteBTN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ProgCountry_DeleteBTN.ImageIndex = CType(resources.GetObject("ProgCountry_DeleteBTN.ImageIndex"), Integer)
        Me.ProgCountry_DeleteBTN.ImageList = Me.ImageList
        Me.ProgCountry_DeleteBTN.ImeMode = CType(resources.GetObject("ProgCountry_DeleteBTN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ProgCountry_DeleteBTN.Location = CType(resources.GetObject("ProgCountry_DeleteBTN.Location"), System.Drawing.Point)
        Me.ProgCountry_DeleteBTN.Name = "ProgCountry_DeleteBTN"
        Me.ProgCountry_DeleteBTN.RightToLeft = CType(resources.GetObject("ProgCountry_DeleteBTN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ProgCountry_DeleteBTN.Size = CType(resources.GetObject("ProgCountry_DeleteBTN.Size"), System.Drawing.Size)
        Me.ProgCountry_DeleteBTN.TabIndex = CType(resources.GetObject("ProgCountry_DeleteBTN.TabIndex"), Integer)
        Me.ProgCountry_DeleteBTN.Tag = "INPUT"
        Me.ProgCountry_DeleteBTN.Text = resources.GetString("ProgCountry_DeleteBTN.Text")
        Me.ProgCountry_DeleteBTN.TextAlign = CType(resources.GetObject("ProgCountry_DeleteBTN.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ProgCountry_DeleteBTN, resources.GetString("ProgCountry_DeleteBTN.ToolTip"))
        Me.ProgCountry_DeleteBTN.Visible = CType(resources.GetObject("ProgCountry_DeleteBTN.Visible"), Boolean)
        '
        'ProgCountry_AddNewBTN
        '
        Me.ProgCountry_AddNewBTN.AccessibleDescription = resources.GetString("ProgCountry_AddNewBTN.AccessibleDescription")
        Me.ProgCountry_AddNewBTN.AccessibleName = resources.GetString("ProgCountry_AddNewBTN.AccessibleName")
        Me.ProgCountry_AddNewBTN.Anchor = CType(resources.GetObject("ProgCountry_AddNewBTN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ProgCountry_AddNewBTN.BackgroundImage = CType(resources.GetObject("ProgCountry_AddNewBTN.BackgroundImage"), System.Drawing.Image)
        Me.ProgCountry_AddNewBTN.Dock = CType(resources.GetObject("ProgCountry_AddNewBTN.Dock"), System.Windows.Forms.DockStyle)
        Me.ProgCountry_AddNewBTN.Enabled = CType(resources.GetObject("ProgCountry_AddNewBTN.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.ProgCountry_AddNewBTN, resources.GetString("ProgCountry_AddNewBTN.Error"))
        Me.ProgCountry_AddNewBTN.FlatStyle = CType(resources.GetObject("ProgCountry_AddNewBTN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ProgCountry_AddNewBTN.Font = CType(resources.GetObject("ProgCountry_AddNewBTN.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.ProgCountry_AddNewBTN, CType(resources.GetObject("ProgCountry_AddNewBTN.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.ProgCountry_AddNewBTN, CType(resources.GetObject("ProgCountry_AddNewBTN.IconPadding"), Integer))
        Me.ProgCountry_AddNewBTN.Image = CType(resources.GetObject("ProgCountry_AddNewBTN.Image"), System.Drawing.Image)
        Me.ProgCountry_AddNewBTN.ImageAlign = CType(resources.GetObject("ProgCountry_AddNewBTN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ProgCountry_AddNewBTN.ImageIndex = CType(resources.GetObject("ProgCountry_AddNewBTN.ImageIndex"), Integer)
        Me.ProgCountry_AddNewBTN.ImageList = Me.ImageList
        Me.ProgCountry_AddNewBTN.ImeMode = CType(resources.GetObject("ProgCountry_AddNewBTN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ProgCountry_AddNewBTN.Location = CType(resources.GetObject("ProgCountry_AddNewBTN.Location"), System.Drawing.Point)
        Me.ProgCountry_AddNewBTN.Name = "ProgCountry_AddNewBTN"
        Me.ProgCountry_AddNewBTN.RightToLeft = CType(resources.GetObject("ProgCountry_AddNewBTN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ProgCountry_AddNewBTN.Size = CType(resources.GetObject("ProgCountry_AddNewBTN.Size"), System.Drawing.Size)
        Me.ProgCountry_AddNewBTN.TabIndex = CType(resources.GetObject("ProgCountry_AddNewBTN.TabIndex"), Integer)
        Me.ProgCountry_AddNewBTN.Tag = "INPUT"
        Me.ProgCountry_AddNewBTN.Text = resources.GetString("ProgCountry_AddNewBTN.Text")
        Me.ProgCountry_AddNewBTN.TextAlign = CType(resources.GetObject("ProgCountry_AddNewBTN.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ProgCountry_AddNewBTN, resources.GetString("ProgCountry_AddNewBTN.ToolTip"))
        Me.ProgCountry_AddNewBTN.Visible = CType(resources.GetObject("ProgCountry_AddNewBTN.Visible"), Boolean)
        '
        'n_progcountry_country_UniId
        '
        Me.n_progcountry_country_UniId.AccessibleDescription = resources.GetString("n_progcountry_country_UniId.AccessibleDescription")
        Me.n_progcountry_country_UniId.AccessibleName = resources.GetString("n_progcountry_country_UniId.AccessibleName")
        Me.n_progcountry_country_UniId.Anchor = CType(resources.GetObject("n_progcountry_country_UniId.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.n_progcountry_country_UniId.BackColor = System.Drawing.SystemColors.Info
        Me.n_progcountry_country_UniId.BackgroundImage = CType(resources.GetObject("n_progcountry_country_UniId.BackgroundImage"), System.Drawing.Image)
        Me.n_progcountry_country_UniId.DataSource = Me.CountryView
        Me.n_progcountry_country_UniId.DisplayMember = "country_NameHun"
        Me.n_progcountry_country_UniId.Dock = CType(resources.GetObject("n_progcountry_country_UniId.Dock"), System.Windows.Forms.DockStyle)
        Me.n_progcountry_country_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_progcountry_country_UniId.Enabled = CType(resources.GetObject("n_progcountry_country_UniId.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.n_progcountry_country_UniId, resources.GetString("n_progcountry_country_UniId.Error"))
        Me.n_progcountry_country_UniId.Font = CType(resources.GetObject("n_progcountry_country_UniId.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.n_progcountry_country_UniId, CType(resources.GetObject("n_progcountry_country_UniId.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.n_progcountry_country_UniId, CType(resources.GetObject("n_progcountry_country_UniId.IconPadding"), Integer))
        Me.n_progcountry_country_UniId.ImeMode = CType(resources.GetObject("n_progcountry_country_UniId.ImeMode"), System.Windows.Forms.ImeMode)
        Me.n_progcountry_country_UniId.IntegralHeight = CType(resources.GetObject("n_progcountry_country_UniId.IntegralHeight"), Boolean)
        Me.n_progcountry_country_UniId.ItemHeight = CType(resources.GetObject("n_progcountry_country_UniId.ItemHeight"), Integer)
        Me.n_progcountry_country_UniId.Location = CType(resources.GetObject("n_progcountry_country_UniId.Location"), System.Drawing.Point)
        Me.n_progcountry_country_UniId.MaxDropDownItems = CType(resources.GetObject("n_progcountry_country_UniId.MaxDropDownItems"), Integer)
        Me.n_progcountry_country_UniId.MaxLength = CType(resources.GetObject("n_progcountry_country_UniId.MaxLength"), Integer)
        Me.n_progcountry_country_UniId.Name = "n_progcountry_country_UniId"
        Me.n_progcountry_country_UniId.RightToLeft = CType(resources.GetObject("n_progcountry_country_UniId.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.n_progcountry_country_UniId.Size = CType(resources.GetObject("n_progcountry_country_UniId.Size"), System.Drawing.Size)
        Me.n_progcountry_country_UniId.TabIndex = CType(resources.GetObject("n_progcountry_country_UniId.TabIndex"), Integer)
        Me.n_progcountry_country_UniId.Tag = "INPUT"
        Me.n_progcountry_country_UniId.Text = resources.GetString("n_progcountry_country_UniId.Text")
        Me.ToolTip1.SetToolTip(Me.n_progcountry_country_UniId, resources.GetString("n_progcountry_country_UniId.ToolTip"))
        Me.n_progcountry_country_UniId.ValueMember = "country_UniId"
        Me.n_progcountry_country_UniId.Visible = CType(resources.GetObject("n_progcountry_country_UniId.Visible"), Boolean)
        '
        'TabPage3
        '
        Me.TabPage3.AccessibleDescription = resources.GetString("TabPage3.AccessibleDescription")
        Me.TabPage3.AccessibleName = resources.GetString("TabPage3.AccessibleName")
        Me.TabPage3.Anchor = CType(resources.GetObject("TabPage3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage3.AutoScroll = CType(resources.GetObject("TabPage3.AutoScroll"), Boolean)
        Me.TabPage3.AutoScrollMargin = CType(resources.GetObject("TabPage3.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage3.AutoScrollMinSize = CType(resources.GetObject("TabPage3.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage3.BackgroundImage = CType(resources.GetObject("TabPage3.BackgroundImage"), System.Drawing.Image)
        Me.TabPage3.Controls.Add(Me.TextBox2)
        Me.TabPage3.Dock = CType(resources.GetObject("TabPage3.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage3.Enabled = CType(resources.GetObject("TabPage3.Enabled"), Boolean)
        Me.TabPage3.Font = CType(resources.GetObject("TabPage3.Font"), System.Drawing.Font)
        Me.TabPage3.ImageIndex = CType(resources.GetObject("TabPage3.ImageIndex"), Integer)
        Me.TabPage3.ImeMode = CType(resources.GetObject("TabPage3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage3.Location = CType(resources.GetObject("TabPage3.Location"), System.Drawing.Point)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.RightToLeft = CType(resources.GetObject("TabPage3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage3.Size = CType(resources.GetObject("TabPage3.Size"), System.Drawing.Size)
        Me.TabPage3.TabIndex = CType(resources.GetObject("TabPage3.TabIndex"), Integer)
        Me.TabPage3.Tag = "CONTAINER"
        Me.TabPage3.Text = resources.GetString("TabPage3.Text")
        Me.ToolTip1.SetToolTip(Me.TabPage3, resources.GetString("TabPage3.ToolTip"))
        Me.TabPage3.ToolTipText = resources.GetString("TabPage3.ToolTipText")
        Me.TabPage3.Visible = CType(resources.GetObject("TabPage3.Visible"), Boolean)
        '
        'TextBox2
        '
        Me.TextBox2.AcceptsReturn = True
        Me.TextBox2.AccessibleDescription = resources.GetString("TextBox2.AccessibleDescription")
        Me.TextBox2.AccessibleName = resources.GetString("TextBox2.AccessibleName")
        Me.TextBox2.Anchor = CType(resources.GetObject("TextBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.AutoSize = CType(resources.GetObject("TextBox2.AutoSize"), Boolean)
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.TextBox2.BackgroundImage = CType(resources.GetObject("TextBox2.BackgroundImage"), System.Drawing.Image)
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "prog_Service"))
        Me.TextBox2.Dock = CType(resources.GetObject("TextBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox2.Enabled = CType(resources.GetObject("TextBox2.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.TextBox2, resources.GetString("TextBox2.Error"))
        Me.TextBox2.Font = CType(resources.GetObject("TextBox2.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.TextBox2, CType(resources.GetObject("TextBox2.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.TextBox2, CType(resources.GetObject("TextBox2.IconPadding"), Integer))
        Me.TextBox2.ImeMode = CType(resources.GetObject("TextBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox2.Location = CType(resources.GetObject("TextBox2.Location"), System.Drawing.Point)
        Me.TextBox2.MaxLength = CType(resources.GetObject("TextBox2.MaxLength"), Integer)
        Me.TextBox2.Multiline = CType(resources.GetObject("TextBox2.Multiline"), Boolean)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.PasswordChar = CType(resources.GetObject("TextBox2.PasswordChar"), Char)
        Me.TextBox2.RightToLeft = CType(resources.GetObject("TextBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox2.ScrollBars = CType(resources.GetObject("TextBox2.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox2.Size = CType(resources.GetObject("TextBox2.Size"), System.Drawing.Size)
        Me.TextBox2.TabIndex = CType(resources.GetObject("TextBox2.TabIndex"), Integer)
        Me.TextBox2.Tag = "INPUT"
        Me.TextBox2.Text = resources.GetString("TextBox2.Text")
        Me.TextBox2.TextAlign = CType(resources.GetObject("TextBox2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.TextBox2, resources.GetString("TextBox2.ToolTip"))
        Me.TextBox2.Visible = CType(resources.GetObject("TextBox2.Visible"), Boolean)
        Me.TextBox2.WordWrap = CType(resources.GetObject("TextBox2.WordWrap"), Boolean)
        '
        'TabPage2
        '
        Me.TabPage2.AccessibleDescription = resources.GetString("TabPage2.AccessibleDescription")
        Me.TabPage2.AccessibleName = resources.GetString("TabPage2.AccessibleName")
        Me.TabPage2.Anchor = CType(resources.GetObject("TabPage2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage2.AutoScroll = CType(resources.GetObject("TabPage2.AutoScroll"), Boolean)
        Me.TabPage2.AutoScrollMargin = CType(resources.GetObject("TabPage2.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage2.AutoScrollMinSize = CType(resources.GetObject("TabPage2.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage2.BackgroundImage = CType(resources.GetObject("TabPage2.BackgroundImage"), System.Drawing.Image)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Controls.Add(Me.c_prog_Comment)
        Me.TabPage2.Dock = CType(resources.GetObject("TabPage2.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage2.Enabled = CType(resources.GetObject("TabPage2.Enabled"), Boolean)
        Me.TabPage2.Font = CType(resources.GetObject("TabPage2.Font"), System.Drawing.Font)
        Me.TabPage2.ImageIndex = CType(resources.GetObject("TabPage2.ImageIndex"), Integer)
        Me.TabPage2.ImeMode = CType(resources.GetObject("TabPage2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage2.Location = CType(resources.GetObject("TabPage2.Location"), System.Drawing.Point)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.RightToLeft = CType(resources.GetObject("TabPage2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage2.Size = CType(resources.GetObject("TabPage2.Size"), System.Drawing.Size)
        Me.TabPage2.TabIndex = CType(resources.GetObject("TabPage2.TabIndex"), Integer)
        Me.TabPage2.Tag = "CONTAINER"
        Me.TabPage2.Text = resources.GetString("TabPage2.Text")
        Me.ToolTip1.SetToolTip(Me.TabPage2, resources.GetString("TabPage2.ToolTip"))
        Me.TabPage2.ToolTipText = resources.GetString("TabPage2.ToolTipText")
        Me.TabPage2.Visible = CType(resources.GetObject("TabPage2.Visible"), Boolean)
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsReturn = True
        Me.TextBox1.AccessibleDescription = resources.GetString("TextBox1.AccessibleDescription")
        Me.TextBox1.AccessibleName = resources.GetString("TextBox1.AccessibleName")
        Me.TextBox1.Anchor = CType(resources.GetObject("TextBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.AutoSize = CType(resources.GetObject("TextBox1.AutoSize"), Boolean)
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.TextBox1.BackgroundImage = CType(resources.GetObject("TextBox1.BackgroundImage"), System.Drawing.Image)
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "prog_Comment"))
        Me.TextBox1.Dock = CType(resources.GetObject("TextBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox1.Enabled = CType(resources.GetObject("TextBox1.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.TextBox1, resources.GetString("TextBox1.Error"))
        Me.TextBox1.Font = CType(resources.GetObject("TextBox1.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.TextBox1, CType(resources.GetObject("TextBox1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.TextBox1, CType(resources.GetObject("TextBox1.IconPadding"), Integer))
        Me.TextBox1.ImeMode = CType(resources.GetObject("TextBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox1.Location = CType(resources.GetObject("TextBox1.Location"), System.Drawing.Point)
        Me.TextBox1.MaxLength = CType(resources.GetObject("TextBox1.MaxLength"), Integer)
        Me.TextBox1.Multiline = CType(resources.GetObject("TextBox1.Multiline"), Boolean)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.PasswordChar = CType(resources.GetObject("TextBox1.PasswordChar"), Char)
        Me.TextBox1.RightToLeft = CType(resources.GetObject("TextBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox1.ScrollBars = CType(resources.GetObject("TextBox1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox1.Size = CType(resources.GetObject("TextBox1.Size"), System.Drawing.Size)
        Me.TextBox1.TabIndex = CType(resources.GetObject("TextBox1.TabIndex"), Integer)
        Me.TextBox1.Tag = "INPUT"
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        Me.TextBox1.TextAlign = CType(resources.GetObject("TextBox1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.TextBox1, resources.GetString("TextBox1.ToolTip"))
        Me.TextBox1.Visible = CType(resources.GetObject("TextBox1.Visible"), Boolean)
        Me.TextBox1.WordWrap = CType(resources.GetObject("TextBox1.WordWrap"), Boolean)
        '
        'TabPage4
        '
        Me.TabPage4.AccessibleDescription = resources.GetString("TabPage4.AccessibleDescription")
        Me.TabPage4.AccessibleName = resources.GetString("TabPage4.AccessibleName")
        Me.TabPage4.Anchor = CType(resources.GetObject("TabPage4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage4.AutoScroll = CType(resources.GetObject("TabPage4.AutoScroll"), Boolean)
        Me.TabPage4.AutoScrollMargin = CType(resources.GetObject("TabPage4.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage4.AutoScrollMinSize = CType(resources.GetObject("TabPage4.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage4.BackgroundImage = CType(resources.GetObject("TabPage4.BackgroundImage"), System.Drawing.Image)
        Me.TabPage4.Controls.Add(Me.AccomPic_DeleteBTN)
        Me.TabPage4.Controls.Add(Me.AccomPic_AddNewBTN)
        Me.TabPage4.Controls.Add(Me.ListBox2)
        Me.TabPage4.Dock = CType(resources.GetObject("TabPage4.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage4.Enabled = CType(resources.GetObject("TabPage4.Enabled"), Boolean)
        Me.TabPage4.Font = CType(resources.GetObject("TabPage4.Font"), System.Drawing.Font)
        Me.TabPage4.ImageIndex = CType(resources.GetObject("TabPage4.ImageIndex"), Integer)
        Me.TabPage4.ImeMode = CType(resources.GetObject("TabPage4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage4.Location = CType(resources.GetObject("TabPage4.Location"), System.Drawing.Point)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.RightToLeft = CType(resources.GetObject("TabPage4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage4.Size = CType(resources.GetObject("TabPage4.Size"), System.Drawing.Size)
        Me.TabPage4.TabIndex = CType(resources.GetObject("TabPage4.TabIndex"), Integer)
        Me.TabPage4.Tag = "CONTAINER"
        Me.TabPage4.Text = resources.GetString("TabPage4.Text")
        Me.ToolTip1.SetToolTip(Me.TabPage4, resources.GetString("TabPage4.ToolTip"))
        Me.TabPage4.ToolTipText = resources.GetString("TabPage4.ToolTipText")
        Me.TabPage4.Visible = CType(resources.GetObject("TabPage4.Visible"), Boolean)
        '
        'AccomPic_DeleteBTN
        '
        Me.AccomPic_DeleteBTN.AccessibleDescription = resources.GetString("AccomPic_DeleteBTN.AccessibleDescription")
        Me.AccomPic_DeleteBTN.AccessibleName = resources.GetString("AccomPic_DeleteBTN.AccessibleName")
        Me.AccomPic_DeleteBTN.Anchor = CType(resources.GetObject("AccomPic_DeleteBTN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AccomPic_DeleteBTN.BackgroundImage = CType(resources.GetObject("AccomPic_DeleteBTN.BackgroundImage"), System.Drawing.Image)
        Me.AccomPic_DeleteBTN.Dock = CType(resources.GetObject("AccomPic_DeleteBTN.Dock"), System.Windows.Forms.DockStyle)
        Me.AccomPic_DeleteBTN.Enabled = CType(resources.GetObject("AccomPic_DeleteBTN.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.AccomPic_DeleteBTN, resources.GetString("AccomPic_DeleteBTN.Error"))
        Me.AccomPic_DeleteBTN.FlatStyle = CType(resources.GetObject("AccomPic_DeleteBTN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.AccomPic_DeleteBTN.Font = CType(resources.GetObject("AccomPic_DeleteBTN.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.AccomPic_DeleteBTN, CType(resources.GetObject("AccomPic_DeleteBTN.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.AccomPic_DeleteBTN, CType(resources.GetObject("AccomPic_DeleteBTN.IconPadding"), Integer))
        Me.AccomPic_DeleteBTN.Image = CType(resources.GetObject("AccomPic_DeleteBTN.Image"), System.Drawing.Image)
        Me.AccomPic_DeleteBTN.ImageAlign = CType(resources.GetObject("AccomPic_DeleteBTN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.AccomPic_DeleteBTN.ImageIndex = CType(resources.GetObject("AccomPic_DeleteBTN.ImageIndex"), Integer)
        Me.AccomPic_DeleteBTN.ImageList = Me.ImageList
        Me.AccomPic_DeleteBTN.ImeMode = CType(resources.GetObject("AccomPic_DeleteBTN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.AccomPic_DeleteBTN.Location = CType(resources.GetObject("AccomPic_DeleteBTN.Location"), System.Drawing.Point)
        Me.AccomPic_DeleteBTN.Name = "AccomPic_DeleteBTN"
        Me.AccomPic_DeleteBTN.RightToLeft = CType(resources.GetObject("AccomPic_DeleteBTN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.AccomPic_DeleteBTN.Size = CType(resources.GetObject("AccomPic_DeleteBTN.Size"), System.Drawing.Size)
        Me.AccomPic_DeleteBTN.TabIndex = CType(resources.GetObject("AccomPic_DeleteBTN.TabIndex"), Integer)
        Me.AccomPic_DeleteBTN.Tag = "INPUT"
        Me.AccomPic_DeleteBTN.Text = resources.GetString("AccomPic_DeleteBTN.Text")
        Me.AccomPic_DeleteBTN.TextAlign = CType(resources.GetObject("AccomPic_DeleteBTN.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.AccomPic_DeleteBTN, resources.GetString("AccomPic_DeleteBTN.ToolTip"))
        Me.AccomPic_DeleteBTN.Visible = CType(resources.GetObject("AccomPic_DeleteBTN.Visible"), Boolean)
        '
        'AccomPic_AddNewBTN
        '
        Me.AccomPic_AddNewBTN.AccessibleDescription = resources.GetString("AccomPic_AddNewBTN.AccessibleDescription")
        Me.AccomPic_AddNewBTN.AccessibleName = resources.GetString("AccomPic_AddNewBTN.AccessibleName")
        Me.AccomPic_AddNewBTN.Anchor = CType(resources.GetObject("AccomPic_AddNewBTN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AccomPic_AddNewBTN.BackgroundImage = CType(resources.GetObject("AccomPic_AddNewBTN.BackgroundImage"), System.Drawing.Image)
        Me.AccomPic_AddNewBTN.Dock = CType(resources.GetObject("AccomPic_AddNewBTN.Dock"), System.Windows.Forms.DockStyle)
        Me.AccomPic_AddNewBTN.Enabled = CType(resources.GetObject("AccomPic_AddNewBTN.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.AccomPic_AddNewBTN, resources.GetString("AccomPic_AddNewBTN.Error"))
        Me.AccomPic_AddNewBTN.FlatStyle = CType(resources.GetObject("AccomPic_AddNewBTN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.AccomPic_AddNewBTN.Font = CType(resources.GetObject("AccomPic_AddNewBTN.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.AccomPic_AddNewBTN, CType(resources.GetObject("AccomPic_AddNewBTN.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.AccomPic_AddNewBTN, CType(resources.GetObject("AccomPic_AddNewBTN.IconPadding"), Integer))
        Me.AccomPic_AddNewBTN.Image = CType(resources.GetObject("AccomPic_AddNewBTN.Image"), System.Drawing.Image)
        Me.AccomPic_AddNewBTN.ImageAlign = CType(resources.GetObject("AccomPic_AddNewBTN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.AccomPic_AddNewBTN.ImageIndex = CType(resources.GetObject("AccomPic_AddNewBTN.ImageIndex"), Integer)
        Me.AccomPic_AddNewBTN.ImageList = Me.ImageList
        Me.AccomPic_AddNewBTN.ImeMode = CType(resources.GetObject("AccomPic_AddNewBTN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.AccomPic_AddNewBTN.Location = CType(resources.GetObject("AccomPic_AddNewBTN.Location"), System.Drawing.Point)
        Me.AccomPic_AddNewBTN.Name = "AccomPic_AddNewBTN"
        Me.AccomPic_AddNewBTN.RightToLeft = CType(resources.GetObject("AccomPic_AddNewBTN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.AccomPic_AddNewBTN.Size = CType(resources.GetObject("AccomPic_AddNewBTN.Size"), System.Drawing.Size)
        Me.AccomPic_AddNewBTN.TabIndex = CType(resources.GetObject("AccomPic_AddNewBTN.TabIndex"), Integer)
        Me.AccomPic_AddNewBTN.Tag = "INPUT"
        Me.AccomPic_AddNewBTN.Text = resources.GetString("AccomPic_AddNewBTN.Text")
        Me.AccomPic_AddNewBTN.TextAlign = CType(resources.GetObject("AccomPic_AddNewBTN.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.AccomPic_AddNewBTN, resources.GetString("AccomPic_AddNewBTN.ToolTip"))
        Me.AccomPic_AddNewBTN.Visible = CType(resources.GetObject("AccomPic_AddNewBTN.Visible"), Boolean)
        '
        'ListBox2
        '
        Me.ListBox2.AccessibleDescription = resources.GetString("ListBox2.AccessibleDescription")
        Me.ListBox2.AccessibleName = resources.GetString("ListBox2.AccessibleName")
        Me.ListBox2.Anchor = CType(resources.GetObject("ListBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ListBox2.BackgroundImage = CType(resources.GetObject("ListBox2.BackgroundImage"), System.Drawing.Image)
        Me.ListBox2.ColumnWidth = CType(resources.GetObject("ListBox2.ColumnWidth"), Integer)
        Me.ListBox2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "prog_UniId"))
        Me.ListBox2.DataSource = Me.ProgramPictureView
        Me.ListBox2.DisplayMember = "progpic_Url"
        Me.ListBox2.Dock = CType(resources.GetObject("ListBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.ListBox2.Enabled = CType(resources.GetObject("ListBox2.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.ListBox2, resources.GetString("ListBox2.Error"))
        Me.ListBox2.Font = CType(resources.GetObject("ListBox2.Font"), System.Drawing.Font)
        Me.ListBox2.HorizontalExtent = CType(resources.GetObject("ListBox2.HorizontalExtent"), Integer)
        Me.ListBox2.HorizontalScrollbar = CType(resources.GetObject("ListBox2.HorizontalScrollbar"), Boolean)
        Me.ErrorProvider.SetIconAlignment(Me.ListBox2, CType(resources.GetObject("ListBox2.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.ListBox2, CType(resources.GetObject("ListBox2.IconPadding"), Integer))
        Me.ListBox2.ImeMode = CType(resources.GetObject("ListBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListBox2.IntegralHeight = CType(resources.GetObject("ListBox2.IntegralHeight"), Boolean)
        Me.ListBox2.ItemHeight = CType(resources.GetObject("ListBox2.ItemHeight"), Integer)
        Me.ListBox2.Location = CType(resources.GetObject("ListBox2.Location"), System.Drawing.Point)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.RightToLeft = CType(resources.GetObject("ListBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListBox2.ScrollAlwaysVisible = CType(resources.GetObject("ListBox2.ScrollAlwaysVisible"), Boolean)
        Me.ListBox2.Size = CType(resources.GetObject("ListBox2.Size"), System.Drawing.Size)
        Me.ListBox2.TabIndex = CType(resources.GetObject("ListBox2.TabIndex"), Integer)
        Me.ListBox2.Tag = ""
        Me.ToolTip1.SetToolTip(Me.ListBox2, resources.GetString("ListBox2.ToolTip"))
        Me.ListBox2.ValueMember = "progpic_prog_UniId"
        Me.ListBox2.Visible = CType(resources.GetObject("ListBox2.Visible"), Boolean)
        '
        'ProgramPictureView
        '
        Me.ProgramPictureView.Table = Me.ProgramDS.istProgramPicture
        '
        'ProgramCountryDA
        '
        Me.ProgramCountryDA.DeleteCommand = Me.SqlDeleteCommand2
        Me.ProgramCountryDA.InsertCommand = Me.SqlInsertCommand2
        Me.ProgramCountryDA.SelectCommand = Me.SqlSelectCommand2
        Me.ProgramCountryDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istProgramCountry", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("progcountry_UniId", "progcountry_UniId"), New System.Data.Common.DataColumnMapping("progcountry_SysActive", "progcountry_SysActive"), New System.Data.Common.DataColumnMapping("progcountry_prog_UniId", "progcountry_prog_UniId"), New System.Data.Common.DataColumnMapping("progcountry_country_UniId", "progcountry_country_UniId")})})
        Me.ProgramCountryDA.UpdateCommand = Me.SqlUpdateCommand2
        '
        'SqlDeleteCommand2
        '
        Me.SqlDeleteCommand2.CommandText = "[istProgramCountrySP_Delete]"
        Me.SqlDeleteCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand2.Connection = Me.Connection
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_progcountry_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "progcountry_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand2
        '
        Me.SqlInsertCommand2.CommandText = "[istProgramCountrySP_Insert]"
        Me.SqlInsertCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand2.Connection = Me.Connection
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progcountry_SysActive", System.Data.SqlDbType.Int, 4, "progcountry_SysActive"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progcountry_prog_UniId", System.Data.SqlDbType.Int, 4, "progcountry_prog_UniId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progcountry_country_UniId", System.Data.SqlDbType.Int, 4, "progcountry_country_UniId"))
        '
        'SqlSelectCommand2
        '
        Me.SqlSelectCommand2.CommandText = "[istProgramCountrySP_Select]"
        Me.SqlSelectCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand2.Connection = Me.Connection
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progcountry_prog_UniId", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand2
        '
        Me.SqlUpdateCommand2.CommandText = "[istProgramCountrySP_Update]"
        Me.SqlUpdateCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand2.Connection = Me.Connection
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progcountry_SysActive", System.Data.SqlDbType.Int, 4, "progcountry_SysActive"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progcountry_prog_UniId", System.Data.SqlDbType.Int, 4, "progcountry_prog_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progcountry_country_UniId", System.Data.SqlDbType.Int, 4, "progcountry_country_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_progcountry_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "progcountry_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progcountry_UniId", System.Data.SqlDbType.Int, 4, "progcountry_UniId"))
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = resources.GetString("Label4.AccessibleDescription")
        Me.Label4.AccessibleName = resources.GetString("Label4.AccessibleName")
        Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
        Me.Label4.Dock = CType(resources.GetObject("Label4.Dock"), System.Windows.Forms.DockStyle)
        Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label4, resources.GetString("Label4.Error"))
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label4, CType(resources.GetObject("Label4.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label4, CType(resources.GetObject("Label4.IconPadding"), Integer))
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.ImageAlign = CType(resources.GetObject("Label4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label4.ImageIndex = CType(resources.GetObject("Label4.ImageIndex"), Integer)
        Me.Label4.ImeMode = CType(resources.GetObject("Label4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = CType(resources.GetObject("Label4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.TabIndex = CType(resources.GetObject("Label4.TabIndex"), Integer)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'n_prog_Organizer_UniId
        '
        Me.n_prog_Organizer_UniId.AccessibleDescription = resources.GetString("n_prog_Organizer_UniId.AccessibleDescription")
        Me.n_prog_Organizer_UniId.AccessibleName = resources.GetString("n_prog_Organizer_UniId.AccessibleName")
        Me.n_prog_Organizer_UniId.Anchor = CType(resources.GetObject("n_prog_Organizer_UniId.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.n_prog_Organizer_UniId.BackColor = System.Drawing.SystemColors.Info
        Me.n_prog_Organizer_UniId.BackgroundImage = CType(resources.GetObject("n_prog_Organizer_UniId.BackgroundImage"), System.Drawing.Image)
        Me.n_prog_Organizer_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "prog_Organizer_UniId"))
        Me.n_prog_Organizer_UniId.DataSource = Me.ProgramDS.istUser
        Me.n_prog_Organizer_UniId.DisplayMember = "user_Name"
        Me.n_prog_Organizer_UniId.Dock = CType(resources.GetObject("n_prog_Organizer_UniId.Dock"), System.Windows.Forms.DockStyle)
        Me.n_prog_Organizer_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_prog_Organizer_UniId.Enabled = CType(resources.GetObject("n_prog_Organizer_UniId.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.n_prog_Organizer_UniId, resources.GetString("n_prog_Organizer_UniId.Error"))
        Me.n_prog_Organizer_UniId.Font = CType(resources.GetObject("n_prog_Organizer_UniId.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.n_prog_Organizer_UniId, CType(resources.GetObject("n_prog_Organizer_UniId.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.n_prog_Organizer_UniId, CType(resources.GetObject("n_prog_Organizer_UniId.IconPadding"), Integer))
        Me.n_prog_Organizer_UniId.ImeMode = CType(resources.GetObject("n_prog_Organizer_UniId.ImeMode"), System.Windows.Forms.ImeMode)
        Me.n_prog_Organizer_UniId.IntegralHeight = CType(resources.GetObject("n_prog_Organizer_UniId.IntegralHeight"), Boolean)
        Me.n_prog_Organizer_UniId.ItemHeight = CType(resources.GetObject("n_prog_Organizer_UniId.ItemHeight"), Integer)
        Me.n_prog_Organizer_UniId.Location = CType(resources.GetObject("n_prog_Organizer_UniId.Location"), System.Drawing.Point)
        Me.n_prog_Organizer_UniId.MaxDropDownItems = CType(resources.GetObject("n_prog_Organizer_UniId.MaxDropDownItems"), Integer)
        Me.n_prog_Organizer_UniId.MaxLength = CType(resources.GetObject("n_prog_Organizer_UniId.MaxLength"), Integer)
        Me.n_prog_Organizer_UniId.Name = "n_prog_Organizer_UniId"
        Me.n_prog_Organizer_UniId.RightToLeft = CType(resources.GetObject("n_prog_Organizer_UniId.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.n_prog_Organizer_UniId.Size = CType(resources.GetObject("n_prog_Organizer_UniId.Size"), System.Drawing.Size)
        Me.n_prog_Organizer_UniId.TabIndex = CType(resources.GetObject("n_prog_Organizer_UniId.TabIndex"), Integer)
        Me.n_prog_Organizer_UniId.Tag = "INPUT"
        Me.n_prog_Organizer_UniId.Text = resources.GetString("n_prog_Organizer_UniId.Text")
        Me.ToolTip1.SetToolTip(Me.n_prog_Organizer_UniId, resources.GetString("n_prog_Organizer_UniId.ToolTip"))
        Me.n_prog_Organizer_UniId.ValueMember = "user_UniId"
        Me.n_prog_Organizer_UniId.Visible = CType(resources.GetObject("n_prog_Organizer_UniId.Visible"), Boolean)
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = resources.GetString("Label8.AccessibleDescription")
        Me.Label8.AccessibleName = resources.GetString("Label8.AccessibleName")
        Me.Label8.Anchor = CType(resources.GetObject("Label8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = CType(resources.GetObject("Label8.AutoSize"), Boolean)
        Me.Label8.Dock = CType(resources.GetObject("Label8.Dock"), System.Windows.Forms.DockStyle)
        Me.Label8.Enabled = CType(resources.GetObject("Label8.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label8, resources.GetString("Label8.Error"))
        Me.Label8.Font = CType(resources.GetObject("Label8.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label8, CType(resources.GetObject("Label8.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label8, CType(resources.GetObject("Label8.IconPadding"), Integer))
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.ImageAlign = CType(resources.GetObject("Label8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label8.ImageIndex = CType(resources.GetObject("Label8.ImageIndex"), Integer)
        Me.Label8.ImeMode = CType(resources.GetObject("Label8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label8.Location = CType(resources.GetObject("Label8.Location"), System.Drawing.Point)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = CType(resources.GetObject("Label8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label8.Size = CType(resources.GetObject("Label8.Size"), System.Drawing.Size)
        Me.Label8.TabIndex = CType(resources.GetObject("Label8.TabIndex"), Integer)
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = CType(resources.GetObject("Label8.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label8, resources.GetString("Label8.ToolTip"))
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
        '
        'prog_TurnHandler
        '
        Me.prog_TurnHandler.AccessibleDescription = resources.GetString("prog_TurnHandler.AccessibleDescription")
        Me.prog_TurnHandler.AccessibleName = resources.GetString("prog_TurnHandler.AccessibleName")
        Me.prog_TurnHandler.Anchor = CType(resources.GetObject("prog_TurnHandler.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.prog_TurnHandler.Appearance = CType(resources.GetObject("prog_TurnHandler.Appearance"), System.Windows.Forms.Appearance)
        Me.prog_TurnHandler.BackgroundImage = CType(resources.GetObject("prog_TurnHandler.BackgroundImage"), System.Drawing.Image)
        Me.prog_TurnHandler.CheckAlign = CType(resources.GetObject("prog_TurnHandler.CheckAlign"), System.Drawing.ContentAlignment)
        Me.prog_TurnHandler.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "prog_TurnHandler"))
        Me.prog_TurnHandler.Dock = CType(resources.GetObject("prog_TurnHandler.Dock"), System.Windows.Forms.DockStyle)
        Me.prog_TurnHandler.Enabled = CType(resources.GetObject("prog_TurnHandler.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.prog_TurnHandler, resources.GetString("prog_TurnHandler.Error"))
        Me.prog_TurnHandler.FlatStyle = CType(resources.GetObject("prog_TurnHandler.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.prog_TurnHandler.Font = CType(resources.GetObject("prog_TurnHandler.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.prog_TurnHandler, CType(resources.GetObject("prog_TurnHandler.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.prog_TurnHandler, CType(resources.GetObject("prog_TurnHandler.IconPadding"), Integer))
        Me.prog_TurnHandler.Image = CType(resources.GetObject("prog_TurnHandler.Image"), System.Drawing.Image)
        Me.prog_TurnHandler.ImageAlign = CType(resources.GetObject("prog_TurnHandler.ImageAlign"), System.Drawing.ContentAlignment)
        Me.prog_TurnHandler.ImageIndex = CType(resources.GetObject("prog_TurnHandler.ImageIndex"), Integer)
        Me.prog_TurnHandler.ImeMode = CType(resources.GetObject("prog_TurnHandler.ImeMode"), System.Windows.Forms.ImeMode)
        Me.prog_TurnHandler.Location = CType(resources.GetObject("prog_TurnHandler.Location"), System.Drawing.Point)
        Me.prog_TurnHandler.Name = "prog_TurnHandler"
        Me.prog_TurnHandler.RightToLeft = CType(resources.GetObject("prog_TurnHandler.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.prog_TurnHandler.Size = CType(resources.GetObject("prog_TurnHandler.Size"), System.Drawing.Size)
        Me.prog_TurnHandler.TabIndex = CType(resources.GetObject("prog_TurnHandler.TabIndex"), Integer)
        Me.prog_TurnHandler.Tag = "INPUT"
        Me.prog_TurnHandler.Text = resources.GetString("prog_TurnHandler.Text")
        Me.prog_TurnHandler.TextAlign = CType(resources.GetObject("prog_TurnHandler.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.prog_TurnHandler, resources.GetString("prog_TurnHandler.ToolTip"))
        Me.prog_TurnHandler.Visible = CType(resources.GetObject("prog_TurnHandler.Visible"), Boolean)
        '
        'prog_Active
        '
        Me.prog_Active.AccessibleDescription = resources.GetString("prog_Active.AccessibleDescription")
        Me.prog_Active.AccessibleName = resources.GetString("prog_Active.AccessibleName")
        Me.prog_Active.Anchor = CType(resources.GetObject("prog_Active.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.prog_Active.Appearance = CType(resources.GetObject("prog_Active.Appearance"), System.Windows.Forms.Appearance)
        Me.prog_Active.BackgroundImage = CType(resources.GetObject("prog_Active.BackgroundImage"), System.Drawing.Image)
        Me.prog_Active.CheckAlign = CType(resources.GetObject("prog_Active.CheckAlign"), System.Drawing.ContentAlignment)
        Me.prog_Active.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "prog_Active"))
        Me.prog_Active.Dock = CType(resources.GetObject("prog_Active.Dock"), System.Windows.Forms.DockStyle)
        Me.prog_Active.Enabled = CType(resources.GetObject("prog_Active.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.prog_Active, resources.GetString("prog_Active.Error"))
        Me.prog_Active.FlatStyle = CType(resources.GetObject("prog_Active.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.prog_Active.Font = CType(resources.GetObject("prog_Active.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.prog_Active, CType(resources.GetObject("prog_Active.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.prog_Active, CType(resources.GetObject("prog_Active.IconPadding"), Integer))
        Me.prog_Active.Image = CType(resources.GetObject("prog_Active.Image"), System.Drawing.Image)
        Me.prog_Active.ImageAlign = CType(resources.GetObject("prog_Active.ImageAlign"), System.Drawing.ContentAlignment)
        Me.prog_Active.ImageIndex = CType(resources.GetObject("prog_Active.ImageIndex"), Integer)
        Me.prog_Active.ImeMode = CType(resources.GetObject("prog_Active.ImeMode"), System.Windows.Forms.ImeMode)
        Me.prog_Active.Location = CType(resources.GetObject("prog_Active.Location"), System.Drawing.Point)
        Me.prog_Active.Name = "prog_Active"
        Me.prog_Active.RightToLeft = CType(resources.GetObject("prog_Active.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.prog_Active.Size = CType(resources.GetObject("prog_Active.Size"), System.Drawing.Size)
        Me.prog_Active.TabIndex = CType(resources.GetObject("prog_Active.TabIndex"), Integer)
        Me.prog_Active.Tag = "INPUT"
        Me.prog_Active.Text = resources.GetString("prog_Active.Text")
        Me.prog_Active.TextAlign = CType(resources.GetObject("prog_Active.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.prog_Active, resources.GetString("prog_Active.ToolTip"))
        Me.prog_Active.Visible = CType(resources.GetObject("prog_Active.Visible"), Boolean)
        '
        'Active
        '
        Me.Active.AccessibleDescription = resources.GetString("Active.AccessibleDescription")
        Me.Active.AccessibleName = resources.GetString("Active.AccessibleName")
        Me.Active.Anchor = CType(resources.GetObject("Active.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Active.Appearance = CType(resources.GetObject("Active.Appearance"), System.Windows.Forms.Appearance)
        Me.Active.BackgroundImage = CType(resources.GetObject("Active.BackgroundImage"), System.Drawing.Image)
        Me.Active.CheckAlign = CType(resources.GetObject("Active.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Active.Checked = True
        Me.Active.Dock = CType(resources.GetObject("Active.Dock"), System.Windows.Forms.DockStyle)
        Me.Active.Enabled = CType(resources.GetObject("Active.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Active, resources.GetString("Active.Error"))
        Me.Active.FlatStyle = CType(resources.GetObject("Active.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Active.Font = CType(resources.GetObject("Active.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Active, CType(resources.GetObject("Active.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Active, CType(resources.GetObject("Active.IconPadding"), Integer))
        Me.Active.Image = CType(resources.GetObject("Active.Image"), System.Drawing.Image)
        Me.Active.ImageAlign = CType(resources.GetObject("Active.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Active.ImageIndex = CType(resources.GetObject("Active.ImageIndex"), Integer)
        Me.Active.ImeMode = CType(resources.GetObject("Active.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Active.Location = CType(resources.GetObject("Active.Location"), System.Drawing.Point)
        Me.Active.Name = "Active"
        Me.Active.RightToLeft = CType(resources.GetObject("Active.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Active.Size = CType(resources.GetObject("Active.Size"), System.Drawing.Size)
        Me.Active.TabIndex = CType(resources.GetObject("Active.TabIndex"), Integer)
        Me.Active.TabStop = True
        Me.Active.Tag = "CONTROL"
        Me.Active.Text = resources.GetString("Active.Text")
        Me.Active.TextAlign = CType(resources.GetObject("Active.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Active, resources.GetString("Active.ToolTip"))
        Me.Active.Visible = CType(resources.GetObject("Active.Visible"), Boolean)
        '
        'Inactive
        '
        Me.Inactive.AccessibleDescription = resources.GetString("Inactive.AccessibleDescription")
        Me.Inactive.AccessibleName = resources.GetString("Inactive.AccessibleName")
        Me.Inactive.Anchor = CType(resources.GetObject("Inactive.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Inactive.Appearance = CType(resources.GetObject("Inactive.Appearance"), System.Windows.Forms.Appearance)
        Me.Inactive.BackgroundImage = CType(resources.GetObject("Inactive.BackgroundImage"), System.Drawing.Image)
        Me.Inactive.CheckAlign = CType(resources.GetObject("Inactive.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Inactive.Dock = CType(resources.GetObject("Inactive.Dock"), System.Windows.Forms.DockStyle)
        Me.Inactive.Enabled = CType(resources.GetObject("Inactive.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Inactive, resources.GetString("Inactive.Error"))
        Me.Inactive.FlatStyle = CType(resources.GetObject("Inactive.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Inactive.Font = CType(resources.GetObject("Inactive.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Inactive, CType(resources.GetObject("Inactive.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Inactive, CType(resources.GetObject("Inactive.IconPadding"), Integer))
        Me.Inactive.Image = CType(resources.GetObject("Inactive.Image"), System.Drawing.Image)
        Me.Inactive.ImageAlign = CType(resources.GetObject("Inactive.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Inactive.ImageIndex = CType(resources.GetObject("Inactive.ImageIndex"), Integer)
        Me.Inactive.ImeMode = CType(resources.GetObject("Inactive.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Inactive.Location = CType(resources.GetObject("Inactive.Location"), System.Drawing.Point)
        Me.Inactive.Name = "Inactive"
        Me.Inactive.RightToLeft = CType(resources.GetObject("Inactive.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Inactive.Size = CType(resources.GetObject("Inactive.Size"), System.Drawing.Size)
        Me.Inactive.TabIndex = CType(resources.GetObject("Inactive.TabIndex"), Integer)
        Me.Inactive.Tag = "CONTROL"
        Me.Inactive.Text = resources.GetString("Inactive.Text")
        Me.Inactive.TextAlign = CType(resources.GetObject("Inactive.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Inactive, resources.GetString("Inactive.ToolTip"))
        Me.Inactive.Visible = CType(resources.GetObject("Inactive.Visible"), Boolean)
        '
        'NextNumber
        '
        Me.NextNumber.AccessibleDescription = resources.GetString("NextNumber.AccessibleDescription")
        Me.NextNumber.AccessibleName = resources.GetString("NextNumber.AccessibleName")
        Me.NextNumber.Anchor = CType(resources.GetObject("NextNumber.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NextNumber.BackgroundImage = CType(resources.GetObject("NextNumber.BackgroundImage"), System.Drawing.Image)
        Me.NextNumber.Dock = CType(resources.GetObject("NextNumber.Dock"), System.Windows.Forms.DockStyle)
        Me.NextNumber.Enabled = CType(resources.GetObject("NextNumber.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.NextNumber, resources.GetString("NextNumber.Error"))
        Me.NextNumber.FlatStyle = CType(resources.GetObject("NextNumber.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.NextNumber.Font = CType(resources.GetObject("NextNumber.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.NextNumber, CType(resources.GetObject("NextNumber.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.NextNumber, CType(resources.GetObject("NextNumber.IconPadding"), Integer))
        Me.NextNumber.Image = CType(resources.GetObject("NextNumber.Image"), System.Drawing.Image)
        Me.NextNumber.ImageAlign = CType(resources.GetObject("NextNumber.ImageAlign"), System.Drawing.ContentAlignment)
        Me.NextNumber.ImageIndex = CType(resources.GetObject("NextNumber.ImageIndex"), Integer)
        Me.NextNumber.ImageList = Me.ImageList
        Me.NextNumber.ImeMode = CType(resources.GetObject("NextNumber.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NextNumber.Location = CType(resources.GetObject("NextNumber.Location"), System.Drawing.Point)
        Me.NextNumber.Name = "NextNumber"
        Me.NextNumber.RightToLeft = CType(resources.GetObject("NextNumber.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NextNumber.Size = CType(resources.GetObject("NextNumber.Size"), System.Drawing.Size)
        Me.NextNumber.TabIndex = CType(resources.GetObject("NextNumber.TabIndex"), Integer)
        Me.NextNumber.Tag = "INPUT"
        Me.NextNumber.Text = resources.GetString("NextNumber.Text")
        Me.NextNumber.TextAlign = CType(resources.GetObject("NextNumber.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.NextNumber, resources.GetString("NextNumber.ToolTip"))
        Me.NextNumber.Visible = CType(resources.GetObject("NextNumber.Visible"), Boolean)
        '
        'prog_AllowMoreTurn
        '
        Me.prog_AllowMoreTurn.AccessibleDescription = resources.GetString("prog_AllowMoreTurn.AccessibleDescription")
        Me.prog_AllowMoreTurn.AccessibleName = resources.GetString("prog_AllowMoreTurn.AccessibleName")
        Me.prog_AllowMoreTurn.Anchor = CType(resources.GetObject("prog_AllowMoreTurn.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.prog_AllowMoreTurn.Appearance = CType(resources.GetObject("prog_AllowMoreTurn.Appearance"), System.Windows.Forms.Appearance)
        Me.prog_AllowMoreTurn.BackgroundImage = CType(resources.GetObject("prog_AllowMoreTurn.BackgroundImage"), System.Drawing.Image)
        Me.prog_AllowMoreTurn.CheckAlign = CType(resources.GetObject("prog_AllowMoreTurn.CheckAlign"), System.Drawing.ContentAlignment)
        Me.prog_AllowMoreTurn.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "prog_AllowMoreTurn"))
        Me.prog_AllowMoreTurn.Dock = CType(resources.GetObject("prog_AllowMoreTurn.Dock"), System.Windows.Forms.DockStyle)
        Me.prog_AllowMoreTurn.Enabled = CType(resources.GetObject("prog_AllowMoreTurn.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.prog_AllowMoreTurn, resources.GetString("prog_AllowMoreTurn.Error"))
        Me.prog_AllowMoreTurn.FlatStyle = CType(resources.GetObject("prog_AllowMoreTurn.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.prog_AllowMoreTurn.Font = CType(resources.GetObject("prog_AllowMoreTurn.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.prog_AllowMoreTurn, CType(resources.GetObject("prog_AllowMoreTurn.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.prog_AllowMoreTurn, CType(resources.GetObject("prog_AllowMoreTurn.IconPadding"), Integer))
        Me.prog_AllowMoreTurn.Image = CType(resources.GetObject("prog_AllowMoreTurn.Image"), System.Drawing.Image)
        Me.prog_AllowMoreTurn.ImageAlign = CType(resources.GetObject("prog_AllowMoreTurn.ImageAlign"), System.Drawing.ContentAlignment)
        Me.prog_AllowMoreTurn.ImageIndex = CType(resources.GetObject("prog_AllowMoreTurn.ImageIndex"), Integer)
        Me.prog_AllowMoreTurn.ImeMode = CType(resources.GetObject("prog_AllowMoreTurn.ImeMode"), System.Windows.Forms.ImeMode)
        Me.prog_AllowMoreTurn.Location = CType(resources.GetObject("prog_AllowMoreTurn.Location"), System.Drawing.Point)
        Me.prog_AllowMoreTurn.Name = "prog_AllowMoreTurn"
        Me.prog_AllowMoreTurn.RightToLeft = CType(resources.GetObject("prog_AllowMoreTurn.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.prog_AllowMoreTurn.Size = CType(resources.GetObject("prog_AllowMoreTurn.Size"), System.Drawing.Size)
        Me.prog_AllowMoreTurn.TabIndex = CType(resources.GetObject("prog_AllowMoreTurn.TabIndex"), Integer)
        Me.prog_AllowMoreTurn.Tag = "INPUT"
        Me.prog_AllowMoreTurn.Text = resources.GetString("prog_AllowMoreTurn.Text")
        Me.prog_AllowMoreTurn.TextAlign = CType(resources.GetObject("prog_AllowMoreTurn.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.prog_AllowMoreTurn, resources.GetString("prog_AllowMoreTurn.ToolTip"))
        Me.prog_AllowMoreTurn.Visible = CType(resources.GetObject("prog_AllowMoreTurn.Visible"), Boolean)
        '
        'prog_Roundtour
        '
        Me.prog_Roundtour.AccessibleDescription = resources.GetString("prog_Roundtour.AccessibleDescription")
        Me.prog_Roundtour.AccessibleName = resources.GetString("prog_Roundtour.AccessibleName")
        Me.prog_Roundtour.Anchor = CType(resources.GetObject("prog_Roundtour.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.prog_Roundtour.Appearance = CType(resources.GetObject("prog_Roundtour.Appearance"), System.Windows.Forms.Appearance)
        Me.prog_Roundtour.BackgroundImage = CType(resources.GetObject("prog_Roundtour.BackgroundImage"), System.Drawing.Image)
        Me.prog_Roundtour.CheckAlign = CType(resources.GetObject("prog_Roundtour.CheckAlign"), System.Drawing.ContentAlignment)
        Me.prog_Roundtour.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "prog_Roundtour"))
        Me.prog_Roundtour.Dock = CType(resources.GetObject("prog_Roundtour.Dock"), System.Windows.Forms.DockStyle)
        Me.prog_Roundtour.Enabled = CType(resources.GetObject("prog_Roundtour.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.prog_Roundtour, resources.GetString("prog_Roundtour.Error"))
        Me.prog_Roundtour.FlatStyle = CType(resources.GetObject("prog_Roundtour.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.prog_Roundtour.Font = CType(resources.GetObject("prog_Roundtour.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.prog_Roundtour, CType(resources.GetObject("prog_Roundtour.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.prog_Roundtour, CType(resources.GetObject("prog_Roundtour.IconPadding"), Integer))
        Me.prog_Roundtour.Image = CType(resources.GetObject("prog_Roundtour.Image"), System.Drawing.Image)
        Me.prog_Roundtour.ImageAlign = CType(resources.GetObject("prog_Roundtour.ImageAlign"), System.Drawing.ContentAlignment)
        Me.prog_Roundtour.ImageIndex = CType(resources.GetObject("prog_Roundtour.ImageIndex"), Integer)
        Me.prog_Roundtour.ImeMode = CType(resources.GetObject("prog_Roundtour.ImeMode"), System.Windows.Forms.ImeMode)
        Me.prog_Roundtour.Location = CType(resources.GetObject("prog_Roundtour.Location"), System.Drawing.Point)
        Me.prog_Roundtour.Name = "prog_Roundtour"
        Me.prog_Roundtour.RightToLeft = CType(resources.GetObject("prog_Roundtour.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.prog_Roundtour.Size = CType(resources.GetObject("prog_Roundtour.Size"), System.Drawing.Size)
        Me.prog_Roundtour.TabIndex = CType(resources.GetObject("prog_Roundtour.TabIndex"), Integer)
        Me.prog_Roundtour.Tag = "INPUT"
        Me.prog_Roundtour.Text = resources.GetString("prog_Roundtour.Text")
        Me.prog_Roundtour.TextAlign = CType(resources.GetObject("prog_Roundtour.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.prog_Roundtour, resources.GetString("prog_Roundtour.ToolTip"))
        Me.prog_Roundtour.Visible = CType(resources.GetObject("prog_Roundtour.Visible"), Boolean)
        '
        'ProgramPictureDA
        '
        Me.ProgramPictureDA.DeleteCommand = Me.SqlDeleteCommand3
        Me.ProgramPictureDA.InsertCommand = Me.SqlInsertCommand3
        Me.ProgramPictureDA.SelectCommand = Me.SqlSelectCommand3
        Me.ProgramPictureDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istProgramPicture", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("progpic_UniId", "progpic_UniId"), New System.Data.Common.DataColumnMapping("progpic_prog_UniId", "progpic_prog_UniId"), New System.Data.Common.DataColumnMapping("progpic_Url", "progpic_Url")})})
        Me.ProgramPictureDA.UpdateCommand = Me.SqlUpdateCommand3
        '
        'SqlDeleteCommand3
        '
        Me.SqlDeleteCommand3.CommandText = "[istProgramPictureSP_Delete]"
        Me.SqlDeleteCommand3.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand3.Connection = Me.Connection
        Me.SqlDeleteCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_progpic_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "progpic_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand3
        '
        Me.SqlInsertCommand3.CommandText = "[istProgramPictureSP_Insert]"
        Me.SqlInsertCommand3.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand3.Connection = Me.Connection
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progpic_prog_UniId", System.Data.SqlDbType.Int, 4, "progpic_prog_UniId"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progpic_Url", System.Data.SqlDbType.NVarChar, 1000, "progpic_Url"))
        '
        'SqlSelectCommand3
        '
        Me.SqlSelectCommand3.CommandText = "[istProgramPictureSP_Select]"
        Me.SqlSelectCommand3.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand3.Connection = Me.Connection
        Me.SqlSelectCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progpic_prog_UniId", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand3
        '
        Me.SqlUpdateCommand3.CommandText = "[istProgramPictureSP_Update]"
        Me.SqlUpdateCommand3.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand3.Connection = Me.Connection
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progpic_prog_UniId", System.Data.SqlDbType.Int, 4, "progpic_prog_UniId"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progpic_Url", System.Data.SqlDbType.NVarChar, 1000, "progpic_Url"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_progpic_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "progpic_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progpic_UniId", System.Data.SqlDbType.Int, 4, "progpic_UniId"))
        '
        'daldelorProgram
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.prog_Roundtour)
        Me.Controls.Add(Me.prog_AllowMoreTurn)
        Me.Controls.Add(Me.NextNumber)
        Me.Controls.Add(Me.Inactive)
        Me.Controls.Add(Me.Active)
        Me.Controls.Add(Me.prog_Active)
        Me.Controls.Add(Me.prog_TurnHandler)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.n_prog_Organizer_UniId)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ProgramTree)
        Me.Controls.Add(Me.ProgramServiceBTN)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.c_prog_Code)
        Me.Controls.Add(Me.n_prog_progtype_UniId)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.c_prog_Name)
        Me.Controls.Add(Me.n_prog_catalog_UniId)
        Me.Controls.Add(Me.prog_B2B)
        Me.Controls.Add(Me.prog_B2C)
        Me.Controls.Add(Me.c_prog_WebHomePage)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Log = True
        Me.LogFields = "prog_Name"
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "daldelorProgram"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Controls.SetChildIndex(Me.c_prog_WebHomePage, 0)
        Me.Controls.SetChildIndex(Me.prog_B2C, 0)
        Me.Controls.SetChildIndex(Me.prog_B2B, 0)
        Me.Controls.SetChildIndex(Me.n_prog_catalog_UniId, 0)
        Me.Controls.SetChildIndex(Me.c_prog_Name, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.n_prog_progtype_UniId, 0)
        Me.Controls.SetChildIndex(Me.c_prog_Code, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.ProgramServiceBTN, 0)
        Me.Controls.SetChildIndex(Me.ProgramTree, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.n_prog_Organizer_UniId, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.prog_TurnHandler, 0)
        Me.Controls.SetChildIndex(Me.prog_Active, 0)
        Me.Controls.SetChildIndex(Me.Active, 0)
        Me.Controls.SetChildIndex(Me.Inactive, 0)
        Me.Controls.SetChildIndex(Me.NextNumber, 0)
        Me.Controls.SetChildIndex(Me.prog_AllowMoreTurn, 0)
        Me.Controls.SetChildIndex(Me.prog_Roundtour, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_prog_Code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountryView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.ProgramCountryView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        CType(Me.ProgramPictureView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
