Partial Public Class daldelorProgramService
    Inherits CaltaVik.DataForm

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorProgramService))
        Me.ProgramService_TabControl = New System.Windows.Forms.TabControl
        Me.ProgramService_TabPage = New System.Windows.Forms.TabPage
        Me.n_progserv_headcount_UniId = New System.Windows.Forms.ComboBox
        Me.ProgramServiceDS = New Reservation.ProgramServiceDS
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.progserv_NonGroup = New System.Windows.Forms.ComboBox
        Me.NonGroupView = New System.Data.DataView
        Me.progserv_Group = New System.Windows.Forms.ComboBox
        Me.GroupView = New System.Data.DataView
        Me.progserv_SubGroup = New System.Windows.Forms.ComboBox
        Me.SubGroupView = New System.Data.DataView
        Me.Label28 = New System.Windows.Forms.Label
        Me.n_progserv_supply_UniId = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.n_progserv_transdirection_UniId = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.n_progserv_transgroup_UniId = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.c_accom_Name = New System.Windows.Forms.TextBox
        Me.c_accom_Code = New System.Windows.Forms.TextBox
        Me.n_progserv_AccomRoomType_UniId = New System.Windows.Forms.ComboBox
        Me.AccomRoomTypeView = New System.Data.DataView
        Me.AccomodationBTN = New System.Windows.Forms.Button
        Me.progserv_Required = New System.Windows.Forms.CheckBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.progserv_Insured = New System.Windows.Forms.CheckBox
        Me.progserv_Invoiceable = New System.Windows.Forms.CheckBox
        Me.progserv_B2B = New System.Windows.Forms.CheckBox
        Me.progserv_B2C = New System.Windows.Forms.CheckBox
        Me.c_client_Name = New System.Windows.Forms.TextBox
        Me.SupplierBTN = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.c_progserv_ForeignName = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.c_progserv_Comment = New System.Windows.Forms.TextBox
        Me.ServiceMultiplierButton = New System.Windows.Forms.Button
        Me.ServicePrice_TabPage = New System.Windows.Forms.TabPage
        Me.servprice_DateFrom = New C1.Win.C1Input.C1DateEdit
        Me.ServicePriceView = New System.Data.DataView
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.MultipleBTN = New System.Windows.Forms.Button
        Me.ModifyBTN = New System.Windows.Forms.Button
        Me.AddNewBTN = New System.Windows.Forms.Button
        Me.SaveBTN = New System.Windows.Forms.Button
        Me.DeleteBTN = New System.Windows.Forms.Button
        Me.CancelBTN = New System.Windows.Forms.Button
        Me.servprice_Name = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.servprice_B2C = New System.Windows.Forms.CheckBox
        Me.servprice_B2B = New System.Windows.Forms.CheckBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.servprice_DateTo = New C1.Win.C1Input.C1DateEdit
        Me.n_servprice_servrule_UniId = New System.Windows.Forms.ComboBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.SupplyPricePNL = New System.Windows.Forms.Panel
        Me.n_servprice_SupplyPrice = New C1.Win.C1Input.C1TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.n_servprice_SupplyPriceCurrencyRate = New C1.Win.C1Input.C1TextBox
        Me.n_servprice_supplycurr_UniId = New System.Windows.Forms.ComboBox
        Me.CurrencySupplyPrice = New System.Data.DataView
        Me.Label20 = New System.Windows.Forms.Label
        Me.n_servprice_supplyunittype_UniId = New System.Windows.Forms.ComboBox
        Me.UnitTypeSupplyPrice = New System.Data.DataView
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.BrokZoneNamePNL = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.n_servprice_brokzonename_UniId = New System.Windows.Forms.ComboBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.BrokeragePNL = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.n_servprice_Brokerage = New C1.Win.C1Input.C1TextBox
        Me.BrokeragePercentPNL = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.n_servprice_BrokeragePercent = New System.Windows.Forms.NumericUpDown
        Me.servprice_BrokeragePercentBit = New System.Windows.Forms.CheckBox
        Me.AgeLimitGB = New System.Windows.Forms.GroupBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.n_servprice_AgeFrom = New System.Windows.Forms.NumericUpDown
        Me.n_servprice_AgeTo = New System.Windows.Forms.NumericUpDown
        Me.Label35 = New System.Windows.Forms.Label
        Me.PricePercentPNL = New System.Windows.Forms.Panel
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.servprice_PricePercent = New System.Windows.Forms.NumericUpDown
        Me.StartDaysGB = New System.Windows.Forms.GroupBox
        Me.servprice_Saturday = New System.Windows.Forms.CheckBox
        Me.servprice_Sunday = New System.Windows.Forms.CheckBox
        Me.servprice_Thursday = New System.Windows.Forms.CheckBox
        Me.servprice_Friday = New System.Windows.Forms.CheckBox
        Me.servprice_Tuesday = New System.Windows.Forms.CheckBox
        Me.servprice_Wednesday = New System.Windows.Forms.CheckBox
        Me.servprice_Monday = New System.Windows.Forms.CheckBox
        Me.TripLengthGB = New System.Windows.Forms.GroupBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.n_servprice_ExtensionFrom = New System.Windows.Forms.NumericUpDown
        Me.n_servprice_ExtensionTo = New System.Windows.Forms.NumericUpDown
        Me.Label17 = New System.Windows.Forms.Label
        Me.PricePNL = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.n_servprice_priceunittype_UniId = New System.Windows.Forms.ComboBox
        Me.UnitTypePrice = New System.Data.DataView
        Me.n_servprice_PriceGross = New C1.Win.C1Input.C1TextBox
        Me.n_servprice_pricecurr_UniId = New System.Windows.Forms.ComboBox
        Me.CurrencyPrice = New System.Data.DataView
        Me.Label9 = New System.Windows.Forms.Label
        Me.n_servprice_Margin = New C1.Win.C1Input.C1TextBox
        Me.n_servprice_MarginPercent = New System.Windows.Forms.NumericUpDown
        Me.servprice_MarginPercentBit = New System.Windows.Forms.CheckBox
        Me.n_servprice_PriceVat = New C1.Win.C1Input.C1TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.n_servprice_PriceNet = New C1.Win.C1Input.C1TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.servprice_Gross = New System.Windows.Forms.RadioButton
        Me.servprice_Supply = New System.Windows.Forms.RadioButton
        Me.n_progserv_RealizeService_TechId = New System.Windows.Forms.ComboBox
        Me.RealizeServiceView = New System.Data.DataView
        Me.c_progserv_Name = New System.Windows.Forms.TextBox
        Me.n_progserv_ServType_UniId = New System.Windows.Forms.ComboBox
        Me.ReferenceView = New System.Data.DataView
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TransportLineBack = New System.Data.DataView
        Me.TransportLineThere = New System.Data.DataView
        Me.ServiceTree = New System.Windows.Forms.TreeView
        Me.ProgramServiceDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ServicePriceGrid = New System.Windows.Forms.DataGrid
        Me.ServicePriceStyle = New System.Windows.Forms.DataGridTableStyle
        Me.PriceID = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DateFrom = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DateTo = New System.Windows.Forms.DataGridTextBoxColumn
        Me.GrossPrice = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ServRuleName = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ServicePriceDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand2 = New System.Data.SqlClient.SqlCommand
        Me.PartnerMenu = New C1.Win.C1Command.C1ContextMenu
        Me.Insert_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.Insert_Command = New C1.Win.C1Command.C1Command
        Me.Delete_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.Delete_Command = New C1.Win.C1Command.C1Command
        Me._CommandHolder = New C1.Win.C1Command.C1CommandHolder
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProgramService_TabControl.SuspendLayout()
        Me.ProgramService_TabPage.SuspendLayout()
        CType(Me.ProgramServiceDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NonGroupView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubGroupView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccomRoomTypeView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ServicePrice_TabPage.SuspendLayout()
        CType(Me.servprice_DateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServicePriceView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.servprice_DateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SupplyPricePNL.SuspendLayout()
        CType(Me.n_servprice_SupplyPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_servprice_SupplyPriceCurrencyRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrencySupplyPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitTypeSupplyPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BrokZoneNamePNL.SuspendLayout()
        Me.BrokeragePNL.SuspendLayout()
        CType(Me.n_servprice_Brokerage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BrokeragePercentPNL.SuspendLayout()
        CType(Me.n_servprice_BrokeragePercent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AgeLimitGB.SuspendLayout()
        CType(Me.n_servprice_AgeFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_servprice_AgeTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PricePercentPNL.SuspendLayout()
        CType(Me.servprice_PricePercent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StartDaysGB.SuspendLayout()
        Me.TripLengthGB.SuspendLayout()
        CType(Me.n_servprice_ExtensionFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_servprice_ExtensionTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PricePNL.SuspendLayout()
        CType(Me.UnitTypePrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_servprice_PriceGross, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrencyPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_servprice_Margin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_servprice_MarginPercent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_servprice_PriceVat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_servprice_PriceNet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RealizeServiceView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReferenceView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransportLineBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransportLineThere, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServicePriceGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._CommandHolder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.RowFilter = "progserv_UniId <> 0"
        Me.ParentView.Table = Me.ProgramServiceDS.istProgramService
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ProgramService_TabControl
        '
        Me.ProgramService_TabControl.Controls.Add(Me.ProgramService_TabPage)
        Me.ProgramService_TabControl.Controls.Add(Me.ServicePrice_TabPage)
        Me.ProgramService_TabControl.ItemSize = New System.Drawing.Size(81, 18)
        Me.ProgramService_TabControl.Location = New System.Drawing.Point(304, 80)
        Me.ProgramService_TabControl.Name = "ProgramService_TabControl"
        Me.ProgramService_TabControl.SelectedIndex = 0
        Me.ProgramService_TabControl.Size = New System.Drawing.Size(384, 496)
        Me.ProgramService_TabControl.TabIndex = 0
        Me.ProgramService_TabControl.Tag = "CONTAINER"
        '
        'ProgramService_TabPage
        '
        Me.ProgramService_TabPage.Controls.Add(Me.n_progserv_headcount_UniId)
        Me.ProgramService_TabPage.Controls.Add(Me.Label40)
        Me.ProgramService_TabPage.Controls.Add(Me.Label37)
        Me.ProgramService_TabPage.Controls.Add(Me.GroupBox4)
        Me.ProgramService_TabPage.Controls.Add(Me.Label30)
        Me.ProgramService_TabPage.Controls.Add(Me.Label29)
        Me.ProgramService_TabPage.Controls.Add(Me.GroupBox6)
        Me.ProgramService_TabPage.Controls.Add(Me.progserv_NonGroup)
        Me.ProgramService_TabPage.Controls.Add(Me.progserv_Group)
        Me.ProgramService_TabPage.Controls.Add(Me.progserv_SubGroup)
        Me.ProgramService_TabPage.Controls.Add(Me.Label28)
        Me.ProgramService_TabPage.Controls.Add(Me.n_progserv_supply_UniId)
        Me.ProgramService_TabPage.Controls.Add(Me.Label25)
        Me.ProgramService_TabPage.Controls.Add(Me.n_progserv_transdirection_UniId)
        Me.ProgramService_TabPage.Controls.Add(Me.Label12)
        Me.ProgramService_TabPage.Controls.Add(Me.n_progserv_transgroup_UniId)
        Me.ProgramService_TabPage.Controls.Add(Me.Label3)
        Me.ProgramService_TabPage.Controls.Add(Me.c_accom_Name)
        Me.ProgramService_TabPage.Controls.Add(Me.c_accom_Code)
        Me.ProgramService_TabPage.Controls.Add(Me.n_progserv_AccomRoomType_UniId)
        Me.ProgramService_TabPage.Controls.Add(Me.AccomodationBTN)
        Me.ProgramService_TabPage.Controls.Add(Me.progserv_Required)
        Me.ProgramService_TabPage.Controls.Add(Me.Label16)
        Me.ProgramService_TabPage.Controls.Add(Me.Label15)
        Me.ProgramService_TabPage.Controls.Add(Me.progserv_Insured)
        Me.ProgramService_TabPage.Controls.Add(Me.progserv_Invoiceable)
        Me.ProgramService_TabPage.Controls.Add(Me.progserv_B2B)
        Me.ProgramService_TabPage.Controls.Add(Me.progserv_B2C)
        Me.ProgramService_TabPage.Controls.Add(Me.c_client_Name)
        Me.ProgramService_TabPage.Controls.Add(Me.SupplierBTN)
        Me.ProgramService_TabPage.Controls.Add(Me.Label7)
        Me.ProgramService_TabPage.Controls.Add(Me.c_progserv_ForeignName)
        Me.ProgramService_TabPage.Controls.Add(Me.Label14)
        Me.ProgramService_TabPage.Controls.Add(Me.c_progserv_Comment)
        Me.ProgramService_TabPage.Controls.Add(Me.ServiceMultiplierButton)
        Me.ProgramService_TabPage.Location = New System.Drawing.Point(4, 22)
        Me.ProgramService_TabPage.Name = "ProgramService_TabPage"
        Me.ProgramService_TabPage.Size = New System.Drawing.Size(376, 470)
        Me.ProgramService_TabPage.TabIndex = 0
        Me.ProgramService_TabPage.Tag = "CONTAINER"
        Me.ProgramService_TabPage.Text = "Szolgáltatások"
        '
        'n_progserv_headcount_UniId
        '
        Me.n_progserv_headcount_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_progserv_headcount_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "progserv_headcount_UniId"))
        Me.n_progserv_headcount_UniId.DataSource = Me.ProgramServiceDS.istHeadcount
        Me.n_progserv_headcount_UniId.DisplayMember = "headcount_Name"
        Me.n_progserv_headcount_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_progserv_headcount_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.n_progserv_headcount_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_progserv_headcount_UniId.ItemHeight = 13
        Me.n_progserv_headcount_UniId.Location = New System.Drawing.Point(112, 256)
        Me.n_progserv_headcount_UniId.Name = "n_progserv_headcount_UniId"
        Me.n_progserv_headcount_UniId.Size = New System.Drawing.Size(256, 21)
        Me.n_progserv_headcount_UniId.TabIndex = 106
        Me.n_progserv_headcount_UniId.Tag = ""
        Me.n_progserv_headcount_UniId.ValueMember = "headcount_UniId"
        '
        'ProgramServiceDS
        '
        Me.ProgramServiceDS.DataSetName = "ProgramServiceDS"
        Me.ProgramServiceDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'Label40
        '
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(8, 256)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(104, 16)
        Me.Label40.TabIndex = 107
        Me.Label40.Text = "Létszámkezelés:"
        '
        'Label37
        '
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(8, 280)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(104, 16)
        Me.Label37.TabIndex = 103
        Me.Label37.Text = "Megjegyzés:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(8, 56)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(360, 8)
        Me.GroupBox4.TabIndex = 102
        Me.GroupBox4.TabStop = False
        '
        'Label30
        '
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(184, 96)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(72, 16)
        Me.Label30.TabIndex = 101
        Me.Label30.Text = "Kizáró csop:"
        '
        'Label29
        '
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(8, 96)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(120, 16)
        Me.Label29.TabIndex = 100
        Me.Label29.Text = "Köt. csoport:"
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(8, 120)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(360, 8)
        Me.GroupBox6.TabIndex = 99
        Me.GroupBox6.TabStop = False
        '
        'progserv_NonGroup
        '
        Me.progserv_NonGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.progserv_NonGroup.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "progserv_NonGroup"))
        Me.progserv_NonGroup.DataSource = Me.NonGroupView
        Me.progserv_NonGroup.DisplayMember = "Name"
        Me.progserv_NonGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.progserv_NonGroup.Enabled = False
        Me.progserv_NonGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.progserv_NonGroup, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.progserv_NonGroup.ItemHeight = 13
        Me.progserv_NonGroup.Location = New System.Drawing.Point(256, 96)
        Me.progserv_NonGroup.Name = "progserv_NonGroup"
        Me.progserv_NonGroup.Size = New System.Drawing.Size(40, 21)
        Me.progserv_NonGroup.TabIndex = 6
        Me.progserv_NonGroup.Tag = ""
        Me.progserv_NonGroup.ValueMember = "Name"
        '
        'NonGroupView
        '
        Me.NonGroupView.Table = Me.ProgramServiceDS.istNonGroup
        '
        'progserv_Group
        '
        Me.progserv_Group.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.progserv_Group.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "progserv_Group"))
        Me.progserv_Group.DataSource = Me.GroupView
        Me.progserv_Group.DisplayMember = "Name"
        Me.progserv_Group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.progserv_Group.Enabled = False
        Me.progserv_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.progserv_Group, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.progserv_Group.ItemHeight = 13
        Me.progserv_Group.Location = New System.Drawing.Point(128, 96)
        Me.progserv_Group.Name = "progserv_Group"
        Me.progserv_Group.Size = New System.Drawing.Size(40, 21)
        Me.progserv_Group.TabIndex = 5
        Me.progserv_Group.Tag = ""
        Me.progserv_Group.ValueMember = "Name"
        '
        'GroupView
        '
        Me.GroupView.Table = Me.ProgramServiceDS.istGroup
        '
        'progserv_SubGroup
        '
        Me.progserv_SubGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.progserv_SubGroup.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "progserv_SubGroup"))
        Me.progserv_SubGroup.DataSource = Me.SubGroupView
        Me.progserv_SubGroup.DisplayMember = "Name"
        Me.progserv_SubGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.progserv_SubGroup.Enabled = False
        Me.progserv_SubGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.progserv_SubGroup, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.progserv_SubGroup.ItemHeight = 13
        Me.progserv_SubGroup.Location = New System.Drawing.Point(128, 72)
        Me.progserv_SubGroup.Name = "progserv_SubGroup"
        Me.progserv_SubGroup.Size = New System.Drawing.Size(40, 21)
        Me.progserv_SubGroup.TabIndex = 3
        Me.progserv_SubGroup.Tag = "INPUT"
        Me.progserv_SubGroup.ValueMember = "Name"
        '
        'SubGroupView
        '
        Me.SubGroupView.Table = Me.ProgramServiceDS.istGroup
        '
        'Label28
        '
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(8, 72)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(120, 16)
        Me.Label28.TabIndex = 94
        Me.Label28.Text = "Alárendelt köt. csop.:"
        '
        'n_progserv_supply_UniId
        '
        Me.n_progserv_supply_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_progserv_supply_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "progserv_supply_UniId"))
        Me.n_progserv_supply_UniId.DataSource = Me.ProgramServiceDS.istSupply
        Me.n_progserv_supply_UniId.DisplayMember = "supply_NameHun"
        Me.n_progserv_supply_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_progserv_supply_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.n_progserv_supply_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_progserv_supply_UniId.ItemHeight = 13
        Me.n_progserv_supply_UniId.Location = New System.Drawing.Point(112, 184)
        Me.n_progserv_supply_UniId.Name = "n_progserv_supply_UniId"
        Me.n_progserv_supply_UniId.Size = New System.Drawing.Size(256, 21)
        Me.n_progserv_supply_UniId.TabIndex = 11
        Me.n_progserv_supply_UniId.Tag = ""
        Me.n_progserv_supply_UniId.ValueMember = "supply_UniId"
        '
        'Label25
        '
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(8, 184)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 16)
        Me.Label25.TabIndex = 92
        Me.Label25.Text = "Ellátás:"
        '
        'n_progserv_transdirection_UniId
        '
        Me.n_progserv_transdirection_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_progserv_transdirection_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "progserv_transdirection_UniId"))
        Me.n_progserv_transdirection_UniId.DataSource = Me.ProgramServiceDS.istTransportDirection
        Me.n_progserv_transdirection_UniId.DisplayMember = "transdirection_Name"
        Me.n_progserv_transdirection_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_progserv_transdirection_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.n_progserv_transdirection_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_progserv_transdirection_UniId.ItemHeight = 13
        Me.n_progserv_transdirection_UniId.Location = New System.Drawing.Point(112, 232)
        Me.n_progserv_transdirection_UniId.Name = "n_progserv_transdirection_UniId"
        Me.n_progserv_transdirection_UniId.Size = New System.Drawing.Size(256, 21)
        Me.n_progserv_transdirection_UniId.TabIndex = 13
        Me.n_progserv_transdirection_UniId.Tag = ""
        Me.n_progserv_transdirection_UniId.ValueMember = "transdirection_UniId"
        '
        'Label12
        '
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(8, 232)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 16)
        Me.Label12.TabIndex = 91
        Me.Label12.Text = "Közlekedés irány:"
        '
        'n_progserv_transgroup_UniId
        '
        Me.n_progserv_transgroup_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_progserv_transgroup_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "progserv_transgroup_UniId"))
        Me.n_progserv_transgroup_UniId.DataSource = Me.ProgramServiceDS.istTransportGroup
        Me.n_progserv_transgroup_UniId.DisplayMember = "transgroup_Name"
        Me.n_progserv_transgroup_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_progserv_transgroup_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.n_progserv_transgroup_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_progserv_transgroup_UniId.ItemHeight = 13
        Me.n_progserv_transgroup_UniId.Location = New System.Drawing.Point(112, 208)
        Me.n_progserv_transgroup_UniId.Name = "n_progserv_transgroup_UniId"
        Me.n_progserv_transgroup_UniId.Size = New System.Drawing.Size(256, 21)
        Me.n_progserv_transgroup_UniId.TabIndex = 12
        Me.n_progserv_transgroup_UniId.Tag = ""
        Me.n_progserv_transgroup_UniId.ValueMember = "transgroup_UniId"
        '
        'Label3
        '
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(8, 208)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 16)
        Me.Label3.TabIndex = 89
        Me.Label3.Text = "Közlekedés:"
        '
        'c_accom_Name
        '
        Me.c_accom_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_accom_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "accom_Name"))
        Me.c_accom_Name.Enabled = False
        Me.c_accom_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.c_accom_Name, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.c_accom_Name.Location = New System.Drawing.Point(112, 136)
        Me.c_accom_Name.Name = "c_accom_Name"
        Me.c_accom_Name.Size = New System.Drawing.Size(184, 20)
        Me.c_accom_Name.TabIndex = 7
        Me.c_accom_Name.Tag = ""
        Me.c_accom_Name.Text = ""
        '
        'c_accom_Code
        '
        Me.c_accom_Code.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_accom_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "accom_Code"))
        Me.c_accom_Code.Enabled = False
        Me.c_accom_Code.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_accom_Code.Location = New System.Drawing.Point(296, 136)
        Me.c_accom_Code.MaxLength = 5
        Me.c_accom_Code.Name = "c_accom_Code"
        Me.c_accom_Code.Size = New System.Drawing.Size(48, 20)
        Me.c_accom_Code.TabIndex = 8
        Me.c_accom_Code.Tag = ""
        Me.c_accom_Code.Text = ""
        '
        'n_progserv_AccomRoomType_UniId
        '
        Me.n_progserv_AccomRoomType_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_progserv_AccomRoomType_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "progserv_AccomRoomType_UniId"))
        Me.n_progserv_AccomRoomType_UniId.DataSource = Me.AccomRoomTypeView
        Me.n_progserv_AccomRoomType_UniId.DisplayMember = "roomtype_Name"
        Me.n_progserv_AccomRoomType_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_progserv_AccomRoomType_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.n_progserv_AccomRoomType_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_progserv_AccomRoomType_UniId.ItemHeight = 13
        Me.n_progserv_AccomRoomType_UniId.Location = New System.Drawing.Point(112, 160)
        Me.n_progserv_AccomRoomType_UniId.Name = "n_progserv_AccomRoomType_UniId"
        Me.n_progserv_AccomRoomType_UniId.Size = New System.Drawing.Size(256, 21)
        Me.n_progserv_AccomRoomType_UniId.TabIndex = 10
        Me.n_progserv_AccomRoomType_UniId.Tag = ""
        Me.n_progserv_AccomRoomType_UniId.ValueMember = "accomroomtype_UniId"
        '
        'AccomRoomTypeView
        '
        Me.AccomRoomTypeView.Table = Me.ProgramServiceDS.istRoomType
        '
        'AccomodationBTN
        '
        Me.AccomodationBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AccomodationBTN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AccomodationBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AccomodationBTN.Location = New System.Drawing.Point(344, 136)
        Me.AccomodationBTN.Name = "AccomodationBTN"
        Me.AccomodationBTN.Size = New System.Drawing.Size(24, 20)
        Me.AccomodationBTN.TabIndex = 9
        Me.AccomodationBTN.Tag = ""
        Me.AccomodationBTN.Text = "..."
        Me.ToolTip.SetToolTip(Me.AccomodationBTN, "Szállásnyilvántartás")
        '
        'progserv_Required
        '
        Me.progserv_Required.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "progserv_Required"))
        Me.progserv_Required.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.progserv_Required.Location = New System.Drawing.Point(184, 72)
        Me.progserv_Required.Name = "progserv_Required"
        Me.progserv_Required.Size = New System.Drawing.Size(112, 16)
        Me.progserv_Required.TabIndex = 4
        Me.progserv_Required.Tag = "INPUT"
        Me.progserv_Required.Text = "Kötelező"
        '
        'Label16
        '
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(8, 160)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 16)
        Me.Label16.TabIndex = 61
        Me.Label16.Text = "Szobatípus:"
        '
        'Label15
        '
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(8, 136)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 16)
        Me.Label15.TabIndex = 58
        Me.Label15.Text = "Szállás:"
        '
        'progserv_Insured
        '
        Me.progserv_Insured.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "progserv_Insured"))
        Me.progserv_Insured.Enabled = False
        Me.progserv_Insured.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.progserv_Insured.Location = New System.Drawing.Point(112, 392)
        Me.progserv_Insured.Name = "progserv_Insured"
        Me.progserv_Insured.Size = New System.Drawing.Size(128, 24)
        Me.progserv_Insured.TabIndex = 15
        Me.progserv_Insured.Tag = "INPUT"
        Me.progserv_Insured.Text = "Útlemondás alapja"
        '
        'progserv_Invoiceable
        '
        Me.progserv_Invoiceable.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "progserv_Invoiceable"))
        Me.progserv_Invoiceable.Enabled = False
        Me.progserv_Invoiceable.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.progserv_Invoiceable.Location = New System.Drawing.Point(240, 392)
        Me.progserv_Invoiceable.Name = "progserv_Invoiceable"
        Me.progserv_Invoiceable.TabIndex = 16
        Me.progserv_Invoiceable.Tag = "INPUT"
        Me.progserv_Invoiceable.Text = "Számlázandó"
        '
        'progserv_B2B
        '
        Me.progserv_B2B.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "progserv_B2B"))
        Me.progserv_B2B.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.progserv_B2B.Location = New System.Drawing.Point(112, 416)
        Me.progserv_B2B.Name = "progserv_B2B"
        Me.progserv_B2B.Size = New System.Drawing.Size(72, 24)
        Me.progserv_B2B.TabIndex = 17
        Me.progserv_B2B.Tag = "INPUT"
        Me.progserv_B2B.Text = "B2B"
        '
        'progserv_B2C
        '
        Me.progserv_B2C.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "progserv_B2C"))
        Me.progserv_B2C.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.progserv_B2C.Location = New System.Drawing.Point(240, 416)
        Me.progserv_B2C.Name = "progserv_B2C"
        Me.progserv_B2C.Size = New System.Drawing.Size(72, 24)
        Me.progserv_B2C.TabIndex = 18
        Me.progserv_B2C.Tag = "INPUT"
        Me.progserv_B2C.Text = "B2C"
        '
        'c_client_Name
        '
        Me.c_client_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_client_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "client_Name"))
        Me.c_client_Name.Enabled = False
        Me.c_client_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.c_client_Name, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.c_client_Name.Location = New System.Drawing.Point(112, 32)
        Me.c_client_Name.Multiline = True
        Me.c_client_Name.Name = "c_client_Name"
        Me.c_client_Name.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.c_client_Name.Size = New System.Drawing.Size(232, 20)
        Me.c_client_Name.TabIndex = 1
        Me.c_client_Name.Tag = ""
        Me.c_client_Name.Text = ""
        '
        'SupplierBTN
        '
        Me.SupplierBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SupplierBTN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SupplierBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SupplierBTN.Location = New System.Drawing.Point(344, 32)
        Me.SupplierBTN.Name = "SupplierBTN"
        Me.SupplierBTN.Size = New System.Drawing.Size(24, 20)
        Me.SupplierBTN.TabIndex = 2
        Me.SupplierBTN.Tag = ""
        Me.SupplierBTN.Text = "..."
        '
        'Label7
        '
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(8, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 16)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Szállító:"
        '
        'c_progserv_ForeignName
        '
        Me.c_progserv_ForeignName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_progserv_ForeignName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "progserv_ForeignName"))
        Me.c_progserv_ForeignName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.c_progserv_ForeignName, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.c_progserv_ForeignName.Location = New System.Drawing.Point(112, 8)
        Me.c_progserv_ForeignName.Name = "c_progserv_ForeignName"
        Me.c_progserv_ForeignName.Size = New System.Drawing.Size(256, 20)
        Me.c_progserv_ForeignName.TabIndex = 0
        Me.c_progserv_ForeignName.Tag = "INPUT"
        Me.c_progserv_ForeignName.Text = ""
        '
        'Label14
        '
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 16)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "Idegennév:"
        '
        'c_progserv_Comment
        '
        Me.c_progserv_Comment.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_progserv_Comment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "progserv_Comment"))
        Me.c_progserv_Comment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.c_progserv_Comment, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.c_progserv_Comment.Location = New System.Drawing.Point(112, 280)
        Me.c_progserv_Comment.MaxLength = 500
        Me.c_progserv_Comment.Multiline = True
        Me.c_progserv_Comment.Name = "c_progserv_Comment"
        Me.c_progserv_Comment.Size = New System.Drawing.Size(256, 104)
        Me.c_progserv_Comment.TabIndex = 14
        Me.c_progserv_Comment.Tag = "INPUT"
        Me.c_progserv_Comment.Text = ""
        '
        'ServiceMultiplierButton
        '
        Me.ServiceMultiplierButton.Enabled = False
        Me.ServiceMultiplierButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ServiceMultiplierButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ServiceMultiplierButton.ImageIndex = 5
        Me.ServiceMultiplierButton.ImageList = Me.ImageList
        Me.ServiceMultiplierButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ServiceMultiplierButton.Location = New System.Drawing.Point(192, 440)
        Me.ServiceMultiplierButton.Name = "ServiceMultiplierButton"
        Me.ServiceMultiplierButton.Size = New System.Drawing.Size(176, 24)
        Me.ServiceMultiplierButton.TabIndex = 148
        Me.ServiceMultiplierButton.Tag = ""
        Me.ServiceMultiplierButton.Text = "     Szolgáltatást többszöröz"
        '
        'ServicePrice_TabPage
        '
        Me.ServicePrice_TabPage.Controls.Add(Me.servprice_DateFrom)
        Me.ServicePrice_TabPage.Controls.Add(Me.Panel2)
        Me.ServicePrice_TabPage.Controls.Add(Me.servprice_Name)
        Me.ServicePrice_TabPage.Controls.Add(Me.Label36)
        Me.ServicePrice_TabPage.Controls.Add(Me.servprice_B2C)
        Me.ServicePrice_TabPage.Controls.Add(Me.servprice_B2B)
        Me.ServicePrice_TabPage.Controls.Add(Me.Label58)
        Me.ServicePrice_TabPage.Controls.Add(Me.servprice_DateTo)
        Me.ServicePrice_TabPage.Controls.Add(Me.n_servprice_servrule_UniId)
        Me.ServicePrice_TabPage.Controls.Add(Me.Label23)
        Me.ServicePrice_TabPage.Controls.Add(Me.Label1)
        Me.ServicePrice_TabPage.Controls.Add(Me.GroupBox5)
        Me.ServicePrice_TabPage.Controls.Add(Me.SupplyPricePNL)
        Me.ServicePrice_TabPage.Controls.Add(Me.BrokZoneNamePNL)
        Me.ServicePrice_TabPage.Controls.Add(Me.BrokeragePNL)
        Me.ServicePrice_TabPage.Controls.Add(Me.BrokeragePercentPNL)
        Me.ServicePrice_TabPage.Controls.Add(Me.AgeLimitGB)
        Me.ServicePrice_TabPage.Controls.Add(Me.PricePercentPNL)
        Me.ServicePrice_TabPage.Controls.Add(Me.StartDaysGB)
        Me.ServicePrice_TabPage.Controls.Add(Me.TripLengthGB)
        Me.ServicePrice_TabPage.Controls.Add(Me.PricePNL)
        Me.ServicePrice_TabPage.Location = New System.Drawing.Point(4, 22)
        Me.ServicePrice_TabPage.Name = "ServicePrice_TabPage"
        Me.ServicePrice_TabPage.Size = New System.Drawing.Size(376, 470)
        Me.ServicePrice_TabPage.TabIndex = 1
        Me.ServicePrice_TabPage.Text = "Árak"
        '
        'servprice_DateFrom
        '
        Me.servprice_DateFrom.AllowDbNull = False
        Me.servprice_DateFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.servprice_DateFrom.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.servprice_DateFrom.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ServicePriceView, "servprice_DateFrom"))
        Me.servprice_DateFrom.Enabled = False
        Me.servprice_DateFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.servprice_DateFrom.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.servprice_DateFrom.Location = New System.Drawing.Point(96, 8)
        Me.servprice_DateFrom.Name = "servprice_DateFrom"
        Me.servprice_DateFrom.Size = New System.Drawing.Size(128, 20)
        Me.servprice_DateFrom.TabIndex = 0
        Me.servprice_DateFrom.Tag = "INPUT"
        Me.servprice_DateFrom.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'ServicePriceView
        '
        Me.ServicePriceView.Sort = "servprice_DateFrom"
        Me.ServicePriceView.Table = Me.ProgramServiceDS.istServicePrice
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.MultipleBTN)
        Me.Panel2.Controls.Add(Me.ModifyBTN)
        Me.Panel2.Controls.Add(Me.AddNewBTN)
        Me.Panel2.Controls.Add(Me.SaveBTN)
        Me.Panel2.Controls.Add(Me.DeleteBTN)
        Me.Panel2.Controls.Add(Me.CancelBTN)
        Me.Panel2.Location = New System.Drawing.Point(0, 400)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(376, 72)
        Me.Panel2.TabIndex = 13
        '
        'MultipleBTN
        '
        Me.MultipleBTN.Enabled = False
        Me.MultipleBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MultipleBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MultipleBTN.ImageIndex = 5
        Me.MultipleBTN.ImageList = Me.ImageList
        Me.MultipleBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MultipleBTN.Location = New System.Drawing.Point(8, 40)
        Me.MultipleBTN.Name = "MultipleBTN"
        Me.MultipleBTN.Size = New System.Drawing.Size(88, 24)
        Me.MultipleBTN.TabIndex = 148
        Me.MultipleBTN.Tag = ""
        Me.MultipleBTN.Text = "     Többszöröz"
        '
        'ModifyBTN
        '
        Me.ModifyBTN.Enabled = False
        Me.ModifyBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ModifyBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ModifyBTN.ImageIndex = 1
        Me.ModifyBTN.ImageList = Me.ImageList
        Me.ModifyBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ModifyBTN.Location = New System.Drawing.Point(280, 8)
        Me.ModifyBTN.Name = "ModifyBTN"
        Me.ModifyBTN.Size = New System.Drawing.Size(88, 24)
        Me.ModifyBTN.TabIndex = 150
        Me.ModifyBTN.Tag = ""
        Me.ModifyBTN.Text = "     Módosítás"
        '
        'AddNewBTN
        '
        Me.AddNewBTN.Enabled = False
        Me.AddNewBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AddNewBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AddNewBTN.ImageIndex = 0
        Me.AddNewBTN.ImageList = Me.ImageList
        Me.AddNewBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AddNewBTN.Location = New System.Drawing.Point(184, 8)
        Me.AddNewBTN.Name = "AddNewBTN"
        Me.AddNewBTN.Size = New System.Drawing.Size(88, 24)
        Me.AddNewBTN.TabIndex = 149
        Me.AddNewBTN.Tag = ""
        Me.AddNewBTN.Text = "     Hozzáadás"
        '
        'SaveBTN
        '
        Me.SaveBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SaveBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SaveBTN.ImageIndex = 3
        Me.SaveBTN.ImageList = Me.ImageList
        Me.SaveBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SaveBTN.Location = New System.Drawing.Point(184, 40)
        Me.SaveBTN.Name = "SaveBTN"
        Me.SaveBTN.Size = New System.Drawing.Size(88, 24)
        Me.SaveBTN.TabIndex = 28
        Me.SaveBTN.Tag = ""
        Me.SaveBTN.Text = "    Mentés"
        Me.SaveBTN.Visible = False
        '
        'DeleteBTN
        '
        Me.DeleteBTN.Enabled = False
        Me.DeleteBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DeleteBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeleteBTN.ImageIndex = 2
        Me.DeleteBTN.ImageList = Me.ImageList
        Me.DeleteBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DeleteBTN.Location = New System.Drawing.Point(280, 40)
        Me.DeleteBTN.Name = "DeleteBTN"
        Me.DeleteBTN.Size = New System.Drawing.Size(88, 24)
        Me.DeleteBTN.TabIndex = 151
        Me.DeleteBTN.Tag = ""
        Me.DeleteBTN.Text = "    Törlés"
        '
        'CancelBTN
        '
        Me.CancelBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CancelBTN.ImageIndex = 4
        Me.CancelBTN.ImageList = Me.ImageList
        Me.CancelBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CancelBTN.Location = New System.Drawing.Point(280, 40)
        Me.CancelBTN.Name = "CancelBTN"
        Me.CancelBTN.Size = New System.Drawing.Size(88, 24)
        Me.CancelBTN.TabIndex = 29
        Me.CancelBTN.Tag = ""
        Me.CancelBTN.Text = "    Mégse"
        Me.CancelBTN.Visible = False
        '
        'servprice_Name
        '
        Me.servprice_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.servprice_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ServicePriceView, "servprice_Name"))
        Me.servprice_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.servprice_Name, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.servprice_Name.Location = New System.Drawing.Point(96, 56)
        Me.servprice_Name.Name = "servprice_Name"
        Me.servprice_Name.Size = New System.Drawing.Size(272, 20)
        Me.servprice_Name.TabIndex = 3
        Me.servprice_Name.Tag = "INPUT"
        Me.servprice_Name.Text = ""
        '
        'Label36
        '
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(8, 56)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(88, 16)
        Me.Label36.TabIndex = 153
        Me.Label36.Text = "Megnevezés:"
        '
        'servprice_B2C
        '
        Me.servprice_B2C.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ServicePriceView, "servprice_B2C"))
        Me.servprice_B2C.Enabled = False
        Me.servprice_B2C.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.servprice_B2C.Location = New System.Drawing.Point(168, 80)
        Me.servprice_B2C.Name = "servprice_B2C"
        Me.servprice_B2C.Size = New System.Drawing.Size(72, 24)
        Me.servprice_B2C.TabIndex = 5
        Me.servprice_B2C.Tag = "INPUT"
        Me.servprice_B2C.Text = "B2C"
        '
        'servprice_B2B
        '
        Me.servprice_B2B.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ServicePriceView, "servprice_B2B"))
        Me.servprice_B2B.Enabled = False
        Me.servprice_B2B.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.servprice_B2B.Location = New System.Drawing.Point(96, 80)
        Me.servprice_B2B.Name = "servprice_B2B"
        Me.servprice_B2B.Size = New System.Drawing.Size(72, 24)
        Me.servprice_B2B.TabIndex = 4
        Me.servprice_B2B.Tag = "INPUT"
        Me.servprice_B2B.Text = "B2B"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Symbol", 8.25!)
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(224, 8)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(16, 16)
        Me.Label58.TabIndex = 2
        Me.Label58.Text = "-"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'servprice_DateTo
        '
        Me.servprice_DateTo.AllowDbNull = False
        Me.servprice_DateTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.servprice_DateTo.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.servprice_DateTo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ServicePriceView, "servprice_DateTo"))
        Me.servprice_DateTo.Enabled = False
        Me.servprice_DateTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.servprice_DateTo.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.servprice_DateTo.Location = New System.Drawing.Point(240, 8)
        Me.servprice_DateTo.Name = "servprice_DateTo"
        Me.servprice_DateTo.Size = New System.Drawing.Size(128, 20)
        Me.servprice_DateTo.TabIndex = 1
        Me.servprice_DateTo.Tag = "INPUT"
        Me.servprice_DateTo.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'n_servprice_servrule_UniId
        '
        Me.n_servprice_servrule_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_servprice_servrule_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ServicePriceView, "servprice_servrule_UniId"))
        Me.n_servprice_servrule_UniId.DataSource = Me.ProgramServiceDS.istServiceRule
        Me.n_servprice_servrule_UniId.DisplayMember = "servrule_Name"
        Me.n_servprice_servrule_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_servprice_servrule_UniId.Enabled = False
        Me.n_servprice_servrule_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconPadding(Me.n_servprice_servrule_UniId, -290)
        Me.n_servprice_servrule_UniId.ItemHeight = 13
        Me.n_servprice_servrule_UniId.Location = New System.Drawing.Point(96, 32)
        Me.n_servprice_servrule_UniId.Name = "n_servprice_servrule_UniId"
        Me.n_servprice_servrule_UniId.Size = New System.Drawing.Size(272, 21)
        Me.n_servprice_servrule_UniId.TabIndex = 2
        Me.n_servprice_servrule_UniId.Tag = "INPUT"
        Me.n_servprice_servrule_UniId.ValueMember = "servrule_UniId"
        '
        'Label23
        '
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(8, 32)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(88, 16)
        Me.Label23.TabIndex = 73
        Me.Label23.Text = "Szabály:"
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Időszak:"
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(8, 100)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(360, 8)
        Me.GroupBox5.TabIndex = 178
        Me.GroupBox5.TabStop = False
        '
        'SupplyPricePNL
        '
        Me.SupplyPricePNL.Controls.Add(Me.n_servprice_SupplyPrice)
        Me.SupplyPricePNL.Controls.Add(Me.Label6)
        Me.SupplyPricePNL.Controls.Add(Me.Label22)
        Me.SupplyPricePNL.Controls.Add(Me.n_servprice_SupplyPriceCurrencyRate)
        Me.SupplyPricePNL.Controls.Add(Me.n_servprice_supplycurr_UniId)
        Me.SupplyPricePNL.Controls.Add(Me.Label20)
        Me.SupplyPricePNL.Controls.Add(Me.n_servprice_supplyunittype_UniId)
        Me.SupplyPricePNL.Controls.Add(Me.GroupBox1)
        Me.SupplyPricePNL.Location = New System.Drawing.Point(0, 259)
        Me.SupplyPricePNL.Name = "SupplyPricePNL"
        Me.SupplyPricePNL.Size = New System.Drawing.Size(376, 57)
        Me.SupplyPricePNL.TabIndex = 8
        Me.SupplyPricePNL.Tag = "CONTAINER"
        Me.SupplyPricePNL.Visible = False
        '
        'n_servprice_SupplyPrice
        '
        Me.n_servprice_SupplyPrice.AllowDbNull = False
        Me.n_servprice_SupplyPrice.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_servprice_SupplyPrice.CustomFormat = "#####,####0.#0"
        Me.n_servprice_SupplyPrice.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ServicePriceView, "servprice_SupplyPrice"))
        Me.n_servprice_SupplyPrice.DataType = GetType(Decimal)
        Me.n_servprice_SupplyPrice.Enabled = False
        Me.n_servprice_SupplyPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_servprice_SupplyPrice.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.n_servprice_SupplyPrice.Location = New System.Drawing.Point(96, 12)
        Me.n_servprice_SupplyPrice.Name = "n_servprice_SupplyPrice"
        Me.n_servprice_SupplyPrice.NumericInputKeys = CType(16, C1.Win.C1Input.NumericInputKeyFlags)
        Me.n_servprice_SupplyPrice.Size = New System.Drawing.Size(96, 19)
        Me.n_servprice_SupplyPrice.TabIndex = 0
        Me.n_servprice_SupplyPrice.Tag = "INPUT"
        Me.n_servprice_SupplyPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(192, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 16)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "HUF"
        '
        'Label22
        '
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(8, 36)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(88, 16)
        Me.Label22.TabIndex = 64
        Me.Label22.Text = "Árfolyam:"
        '
        'n_servprice_SupplyPriceCurrencyRate
        '
        Me.n_servprice_SupplyPriceCurrencyRate.AllowDbNull = False
        Me.n_servprice_SupplyPriceCurrencyRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_servprice_SupplyPriceCurrencyRate.CustomFormat = "#####,####0.#0"
        Me.n_servprice_SupplyPriceCurrencyRate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ServicePriceView, "servprice_SupplyPriceCurrencyRate"))
        Me.n_servprice_SupplyPriceCurrencyRate.DataType = GetType(Decimal)
        Me.n_servprice_SupplyPriceCurrencyRate.Enabled = False
        Me.n_servprice_SupplyPriceCurrencyRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_servprice_SupplyPriceCurrencyRate.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.n_servprice_SupplyPriceCurrencyRate.Location = New System.Drawing.Point(96, 36)
        Me.n_servprice_SupplyPriceCurrencyRate.Name = "n_servprice_SupplyPriceCurrencyRate"
        Me.n_servprice_SupplyPriceCurrencyRate.NumericInputKeys = CType(0, C1.Win.C1Input.NumericInputKeyFlags)
        Me.n_servprice_SupplyPriceCurrencyRate.Size = New System.Drawing.Size(96, 19)
        Me.n_servprice_SupplyPriceCurrencyRate.TabIndex = 3
        Me.n_servprice_SupplyPriceCurrencyRate.Tag = Nothing
        Me.n_servprice_SupplyPriceCurrencyRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'n_servprice_supplycurr_UniId
        '
        Me.n_servprice_supplycurr_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_servprice_supplycurr_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ServicePriceView, "servprice_supplycurr_UniId"))
        Me.n_servprice_supplycurr_UniId.DataSource = Me.CurrencySupplyPrice
        Me.n_servprice_supplycurr_UniId.DisplayMember = "curr_Name"
        Me.n_servprice_supplycurr_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_servprice_supplycurr_UniId.Enabled = False
        Me.n_servprice_supplycurr_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_servprice_supplycurr_UniId.ItemHeight = 13
        Me.n_servprice_supplycurr_UniId.Location = New System.Drawing.Point(192, 12)
        Me.n_servprice_supplycurr_UniId.Name = "n_servprice_supplycurr_UniId"
        Me.n_servprice_supplycurr_UniId.Size = New System.Drawing.Size(64, 21)
        Me.n_servprice_supplycurr_UniId.TabIndex = 1
        Me.n_servprice_supplycurr_UniId.Tag = "INPUT"
        Me.n_servprice_supplycurr_UniId.ValueMember = "curr_UniId"
        '
        'CurrencySupplyPrice
        '
        Me.CurrencySupplyPrice.Table = Me.ProgramServiceDS.istCurrency
        '
        'Label20
        '
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(8, 14)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(88, 16)
        Me.Label20.TabIndex = 58
        Me.Label20.Text = "Bekerülési ár:"
        '
        'n_servprice_supplyunittype_UniId
        '
        Me.n_servprice_supplyunittype_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_servprice_supplyunittype_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ServicePriceView, "servprice_supplyunittype_UniId"))
        Me.n_servprice_supplyunittype_UniId.DataSource = Me.UnitTypeSupplyPrice
        Me.n_servprice_supplyunittype_UniId.DisplayMember = "unittype_Name"
        Me.n_servprice_supplyunittype_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_servprice_supplyunittype_UniId.Enabled = False
        Me.n_servprice_supplyunittype_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_servprice_supplyunittype_UniId.ItemHeight = 13
        Me.n_servprice_supplyunittype_UniId.Location = New System.Drawing.Point(256, 12)
        Me.n_servprice_supplyunittype_UniId.Name = "n_servprice_supplyunittype_UniId"
        Me.n_servprice_supplyunittype_UniId.Size = New System.Drawing.Size(112, 21)
        Me.n_servprice_supplyunittype_UniId.TabIndex = 2
        Me.n_servprice_supplyunittype_UniId.Tag = "INPUT"
        Me.n_servprice_supplyunittype_UniId.ValueMember = "unittype_UniId"
        '
        'UnitTypeSupplyPrice
        '
        Me.UnitTypeSupplyPrice.Table = Me.ProgramServiceDS.istUnitType
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(360, 8)
        Me.GroupBox1.TabIndex = 179
        Me.GroupBox1.TabStop = False
        '
        'BrokZoneNamePNL
        '
        Me.BrokZoneNamePNL.Controls.Add(Me.Label19)
        Me.BrokZoneNamePNL.Controls.Add(Me.n_servprice_brokzonename_UniId)
        Me.BrokZoneNamePNL.Controls.Add(Me.GroupBox3)
        Me.BrokZoneNamePNL.Location = New System.Drawing.Point(0, 315)
        Me.BrokZoneNamePNL.Name = "BrokZoneNamePNL"
        Me.BrokZoneNamePNL.Size = New System.Drawing.Size(376, 35)
        Me.BrokZoneNamePNL.TabIndex = 9
        Me.BrokZoneNamePNL.Tag = "CONTAINER"
        Me.BrokZoneNamePNL.Visible = False
        '
        'Label19
        '
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(8, 14)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(88, 16)
        Me.Label19.TabIndex = 57
        Me.Label19.Text = "Jutaléksáv:"
        '
        'n_servprice_brokzonename_UniId
        '
        Me.n_servprice_brokzonename_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_servprice_brokzonename_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ServicePriceView, "servprice_brokzonename_UniId"))
        Me.n_servprice_brokzonename_UniId.DataSource = Me.ProgramServiceDS.istBrokerageZoneName
        Me.n_servprice_brokzonename_UniId.DisplayMember = "brokzonename_Name"
        Me.n_servprice_brokzonename_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_servprice_brokzonename_UniId.Enabled = False
        Me.n_servprice_brokzonename_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_servprice_brokzonename_UniId.ItemHeight = 13
        Me.n_servprice_brokzonename_UniId.Location = New System.Drawing.Point(96, 12)
        Me.n_servprice_brokzonename_UniId.Name = "n_servprice_brokzonename_UniId"
        Me.n_servprice_brokzonename_UniId.Size = New System.Drawing.Size(272, 21)
        Me.n_servprice_brokzonename_UniId.TabIndex = 0
        Me.n_servprice_brokzonename_UniId.Tag = "INPUT"
        Me.n_servprice_brokzonename_UniId.ValueMember = "brokzonename_UniId"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(360, 8)
        Me.GroupBox3.TabIndex = 180
        Me.GroupBox3.TabStop = False
        '
        'BrokeragePNL
        '
        Me.BrokeragePNL.Controls.Add(Me.Label10)
        Me.BrokeragePNL.Controls.Add(Me.n_servprice_Brokerage)
        Me.BrokeragePNL.Location = New System.Drawing.Point(0, 353)
        Me.BrokeragePNL.Name = "BrokeragePNL"
        Me.BrokeragePNL.Size = New System.Drawing.Size(376, 24)
        Me.BrokeragePNL.TabIndex = 10
        Me.BrokeragePNL.Tag = "CONTAINER"
        Me.BrokeragePNL.Visible = False
        '
        'Label10
        '
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(8, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 16)
        Me.Label10.TabIndex = 36
        Me.Label10.Text = "Jutalék össz.:"
        '
        'n_servprice_Brokerage
        '
        Me.n_servprice_Brokerage.AllowDbNull = False
        Me.n_servprice_Brokerage.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_servprice_Brokerage.CustomFormat = "#####,####0.#0"
        Me.n_servprice_Brokerage.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ServicePriceView, "servprice_Brokerage"))
        Me.n_servprice_Brokerage.DataType = GetType(Decimal)
        Me.n_servprice_Brokerage.Enabled = False
        Me.n_servprice_Brokerage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_servprice_Brokerage.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.n_servprice_Brokerage.Location = New System.Drawing.Point(96, 0)
        Me.n_servprice_Brokerage.Name = "n_servprice_Brokerage"
        Me.n_servprice_Brokerage.NumericInputKeys = CType(16, C1.Win.C1Input.NumericInputKeyFlags)
        Me.n_servprice_Brokerage.Size = New System.Drawing.Size(96, 19)
        Me.n_servprice_Brokerage.TabIndex = 0
        Me.n_servprice_Brokerage.Tag = Nothing
        Me.n_servprice_Brokerage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BrokeragePercentPNL
        '
        Me.BrokeragePercentPNL.Controls.Add(Me.Label2)
        Me.BrokeragePercentPNL.Controls.Add(Me.n_servprice_BrokeragePercent)
        Me.BrokeragePercentPNL.Controls.Add(Me.servprice_BrokeragePercentBit)
        Me.BrokeragePercentPNL.Location = New System.Drawing.Point(0, 376)
        Me.BrokeragePercentPNL.Name = "BrokeragePercentPNL"
        Me.BrokeragePercentPNL.Size = New System.Drawing.Size(376, 21)
        Me.BrokeragePercentPNL.TabIndex = 11
        Me.BrokeragePercentPNL.Tag = "CONTAINER"
        Me.BrokeragePercentPNL.Visible = False
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(8, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 16)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "Jutalék %:"
        '
        'n_servprice_BrokeragePercent
        '
        Me.n_servprice_BrokeragePercent.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_servprice_BrokeragePercent.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ServicePriceView, "servprice_BrokeragePercent"))
        Me.n_servprice_BrokeragePercent.DecimalPlaces = 2
        Me.n_servprice_BrokeragePercent.Enabled = False
        Me.n_servprice_BrokeragePercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_servprice_BrokeragePercent.Location = New System.Drawing.Point(96, 0)
        Me.n_servprice_BrokeragePercent.Name = "n_servprice_BrokeragePercent"
        Me.n_servprice_BrokeragePercent.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.n_servprice_BrokeragePercent.Size = New System.Drawing.Size(72, 20)
        Me.n_servprice_BrokeragePercent.TabIndex = 0
        Me.n_servprice_BrokeragePercent.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'servprice_BrokeragePercentBit
        '
        Me.servprice_BrokeragePercentBit.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ServicePriceView, "servprice_BrokeragePercentBit"))
        Me.servprice_BrokeragePercentBit.Enabled = False
        Me.servprice_BrokeragePercentBit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.servprice_BrokeragePercentBit.Location = New System.Drawing.Point(168, 0)
        Me.servprice_BrokeragePercentBit.Name = "servprice_BrokeragePercentBit"
        Me.servprice_BrokeragePercentBit.Size = New System.Drawing.Size(32, 22)
        Me.servprice_BrokeragePercentBit.TabIndex = 1
        Me.servprice_BrokeragePercentBit.Tag = "INPUT"
        Me.servprice_BrokeragePercentBit.Text = "%"
        '
        'AgeLimitGB
        '
        Me.AgeLimitGB.Controls.Add(Me.Label24)
        Me.AgeLimitGB.Controls.Add(Me.Label33)
        Me.AgeLimitGB.Controls.Add(Me.Label34)
        Me.AgeLimitGB.Controls.Add(Me.n_servprice_AgeFrom)
        Me.AgeLimitGB.Controls.Add(Me.n_servprice_AgeTo)
        Me.AgeLimitGB.Controls.Add(Me.Label35)
        Me.AgeLimitGB.Location = New System.Drawing.Point(8, 116)
        Me.AgeLimitGB.Name = "AgeLimitGB"
        Me.AgeLimitGB.Size = New System.Drawing.Size(360, 44)
        Me.AgeLimitGB.TabIndex = 6
        Me.AgeLimitGB.TabStop = False
        Me.AgeLimitGB.Tag = "CONTAINER"
        Me.AgeLimitGB.Text = " Korhatár:"
        Me.AgeLimitGB.Visible = False
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(320, 18)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(24, 16)
        Me.Label24.TabIndex = 187
        Me.Label24.Text = "-ig"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(144, 18)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(24, 16)
        Me.Label33.TabIndex = 186
        Me.Label33.Text = "-tól"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(192, 18)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(72, 16)
        Me.Label34.TabIndex = 185
        Me.Label34.Text = "Maximum:"
        '
        'n_servprice_AgeFrom
        '
        Me.n_servprice_AgeFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_servprice_AgeFrom.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ServicePriceView, "servprice_AgeFrom"))
        Me.n_servprice_AgeFrom.Enabled = False
        Me.n_servprice_AgeFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_servprice_AgeFrom.Location = New System.Drawing.Point(88, 16)
        Me.n_servprice_AgeFrom.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.n_servprice_AgeFrom.Name = "n_servprice_AgeFrom"
        Me.n_servprice_AgeFrom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.n_servprice_AgeFrom.Size = New System.Drawing.Size(56, 20)
        Me.n_servprice_AgeFrom.TabIndex = 0
        Me.n_servprice_AgeFrom.Tag = "INPUT"
        Me.n_servprice_AgeFrom.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'n_servprice_AgeTo
        '
        Me.n_servprice_AgeTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_servprice_AgeTo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ServicePriceView, "servprice_AgeTo"))
        Me.n_servprice_AgeTo.Enabled = False
        Me.n_servprice_AgeTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_servprice_AgeTo.Location = New System.Drawing.Point(264, 16)
        Me.n_servprice_AgeTo.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.n_servprice_AgeTo.Name = "n_servprice_AgeTo"
        Me.n_servprice_AgeTo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.n_servprice_AgeTo.Size = New System.Drawing.Size(56, 20)
        Me.n_servprice_AgeTo.TabIndex = 1
        Me.n_servprice_AgeTo.Tag = "INPUT"
        Me.n_servprice_AgeTo.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(16, 18)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(72, 16)
        Me.Label35.TabIndex = 179
        Me.Label35.Text = "Minimum:"
        '
        'PricePercentPNL
        '
        Me.PricePercentPNL.Controls.Add(Me.Label18)
        Me.PricePercentPNL.Controls.Add(Me.Label5)
        Me.PricePercentPNL.Controls.Add(Me.servprice_PricePercent)
        Me.PricePercentPNL.Location = New System.Drawing.Point(0, 172)
        Me.PricePercentPNL.Name = "PricePercentPNL"
        Me.PricePercentPNL.Size = New System.Drawing.Size(376, 32)
        Me.PricePercentPNL.TabIndex = 7
        Me.PricePercentPNL.Tag = "CONTAINER"
        Me.PricePercentPNL.Visible = False
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(176, 8)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 16)
        Me.Label18.TabIndex = 186
        Me.Label18.Text = "Menny. egys.:"
        '
        'Label5
        '
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(8, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 16)
        Me.Label5.TabIndex = 175
        Me.Label5.Text = "Ár százalék:"
        '
        'servprice_PricePercent
        '
        Me.servprice_PricePercent.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.servprice_PricePercent.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ServicePriceView, "servprice_PricePercent"))
        Me.servprice_PricePercent.Enabled = False
        Me.servprice_PricePercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.servprice_PricePercent.Location = New System.Drawing.Point(96, 8)
        Me.servprice_PricePercent.Name = "servprice_PricePercent"
        Me.servprice_PricePercent.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.servprice_PricePercent.Size = New System.Drawing.Size(56, 20)
        Me.servprice_PricePercent.TabIndex = 11
        Me.servprice_PricePercent.Tag = "INPUT"
        Me.servprice_PricePercent.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'StartDaysGB
        '
        Me.StartDaysGB.Controls.Add(Me.servprice_Saturday)
        Me.StartDaysGB.Controls.Add(Me.servprice_Sunday)
        Me.StartDaysGB.Controls.Add(Me.servprice_Thursday)
        Me.StartDaysGB.Controls.Add(Me.servprice_Friday)
        Me.StartDaysGB.Controls.Add(Me.servprice_Tuesday)
        Me.StartDaysGB.Controls.Add(Me.servprice_Wednesday)
        Me.StartDaysGB.Controls.Add(Me.servprice_Monday)
        Me.StartDaysGB.Location = New System.Drawing.Point(8, 116)
        Me.StartDaysGB.Name = "StartDaysGB"
        Me.StartDaysGB.Size = New System.Drawing.Size(360, 80)
        Me.StartDaysGB.TabIndex = 6
        Me.StartDaysGB.TabStop = False
        Me.StartDaysGB.Text = " Indulási napok:"
        Me.StartDaysGB.Visible = False
        '
        'servprice_Saturday
        '
        Me.servprice_Saturday.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ServicePriceView, "servprice_Saturday"))
        Me.servprice_Saturday.Enabled = False
        Me.servprice_Saturday.Location = New System.Drawing.Point(104, 48)
        Me.servprice_Saturday.Name = "servprice_Saturday"
        Me.servprice_Saturday.Size = New System.Drawing.Size(80, 24)
        Me.servprice_Saturday.TabIndex = 5
        Me.servprice_Saturday.Tag = "INPUT"
        Me.servprice_Saturday.Text = "Szombat"
        '
        'servprice_Sunday
        '
        Me.servprice_Sunday.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ServicePriceView, "servprice_Sunday"))
        Me.servprice_Sunday.Enabled = False
        Me.servprice_Sunday.Location = New System.Drawing.Point(184, 48)
        Me.servprice_Sunday.Name = "servprice_Sunday"
        Me.servprice_Sunday.Size = New System.Drawing.Size(80, 24)
        Me.servprice_Sunday.TabIndex = 6
        Me.servprice_Sunday.Tag = "INPUT"
        Me.servprice_Sunday.Text = "Vasárnap"
        '
        'servprice_Thursday
        '
        Me.servprice_Thursday.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ServicePriceView, "servprice_Thursday"))
        Me.servprice_Thursday.Enabled = False
        Me.servprice_Thursday.Location = New System.Drawing.Point(264, 24)
        Me.servprice_Thursday.Name = "servprice_Thursday"
        Me.servprice_Thursday.Size = New System.Drawing.Size(80, 24)
        Me.servprice_Thursday.TabIndex = 3
        Me.servprice_Thursday.Tag = "INPUT"
        Me.servprice_Thursday.Text = "Csütörtök"
        '
        'servprice_Friday
        '
        Me.servprice_Friday.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ServicePriceView, "servprice_Friday"))
        Me.servprice_Friday.Enabled = False
        Me.servprice_Friday.Location = New System.Drawing.Point(24, 48)
        Me.servprice_Friday.Name = "servprice_Friday"
        Me.servprice_Friday.Size = New System.Drawing.Size(80, 24)
        Me.servprice_Friday.TabIndex = 4
        Me.servprice_Friday.Tag = "INPUT"
        Me.servprice_Friday.Text = "Péntek"
        '
        'servprice_Tuesday
        '
        Me.servprice_Tuesday.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ServicePriceView, "servprice_Tuesday"))
        Me.servprice_Tuesday.Enabled = False
        Me.servprice_Tuesday.Location = New System.Drawing.Point(104, 24)
        Me.servprice_Tuesday.Name = "servprice_Tuesday"
        Me.servprice_Tuesday.Size = New System.Drawing.Size(80, 24)
        Me.servprice_Tuesday.TabIndex = 1
        Me.servprice_Tuesday.Tag = "INPUT"
        Me.servprice_Tuesday.Text = "Kedd"
        '
        'servprice_Wednesday
        '
        Me.servprice_Wednesday.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ServicePriceView, "servprice_Wednesday"))
        Me.servprice_Wednesday.Enabled = False
        Me.servprice_Wednesday.Location = New System.Drawing.Point(184, 24)
        Me.servprice_Wednesday.Name = "servprice_Wednesday"
        Me.servprice_Wednesday.Size = New System.Drawing.Size(80, 24)
        Me.servprice_Wednesday.TabIndex = 2
        Me.servprice_Wednesday.Tag = "INPUT"
        Me.servprice_Wednesday.Text = "Szerda"
        '
        'servprice_Monday
        '
        Me.servprice_Monday.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ServicePriceView, "servprice_Monday"))
        Me.servprice_Monday.Enabled = False
        Me.servprice_Monday.Location = New System.Drawing.Point(24, 24)
        Me.servprice_Monday.Name = "servprice_Monday"
        Me.servprice_Monday.Size = New System.Drawing.Size(80, 24)
        Me.servprice_Monday.TabIndex = 0
        Me.servprice_Monday.Tag = "INPUT"
        Me.servprice_Monday.Text = "Hétfő"
        '
        'TripLengthGB
        '
        Me.TripLengthGB.Controls.Add(Me.Label32)
        Me.TripLengthGB.Controls.Add(Me.Label31)
        Me.TripLengthGB.Controls.Add(Me.Label21)
        Me.TripLengthGB.Controls.Add(Me.n_servprice_ExtensionFrom)
        Me.TripLengthGB.Controls.Add(Me.n_servprice_ExtensionTo)
        Me.TripLengthGB.Controls.Add(Me.Label17)
        Me.TripLengthGB.Location = New System.Drawing.Point(8, 202)
        Me.TripLengthGB.Name = "TripLengthGB"
        Me.TripLengthGB.Size = New System.Drawing.Size(360, 56)
        Me.TripLengthGB.TabIndex = 7
        Me.TripLengthGB.TabStop = False
        Me.TripLengthGB.Tag = ""
        Me.TripLengthGB.Text = " Utzás időtartama:"
        Me.TripLengthGB.Visible = False
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(320, 26)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(24, 16)
        Me.Label32.TabIndex = 187
        Me.Label32.Text = "nap"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(144, 26)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(24, 16)
        Me.Label31.TabIndex = 186
        Me.Label31.Text = "nap"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(192, 26)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 16)
        Me.Label21.TabIndex = 185
        Me.Label21.Text = "Maximum:"
        '
        'n_servprice_ExtensionFrom
        '
        Me.n_servprice_ExtensionFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_servprice_ExtensionFrom.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ServicePriceView, "servprice_ExtensionFrom"))
        Me.n_servprice_ExtensionFrom.Enabled = False
        Me.n_servprice_ExtensionFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_servprice_ExtensionFrom.Location = New System.Drawing.Point(88, 24)
        Me.n_servprice_ExtensionFrom.Name = "n_servprice_ExtensionFrom"
        Me.n_servprice_ExtensionFrom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.n_servprice_ExtensionFrom.Size = New System.Drawing.Size(56, 20)
        Me.n_servprice_ExtensionFrom.TabIndex = 0
        Me.n_servprice_ExtensionFrom.Tag = "INPUT"
        Me.n_servprice_ExtensionFrom.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'n_servprice_ExtensionTo
        '
        Me.n_servprice_ExtensionTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_servprice_ExtensionTo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ServicePriceView, "servprice_ExtensionTo"))
        Me.n_servprice_ExtensionTo.Enabled = False
        Me.n_servprice_ExtensionTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_servprice_ExtensionTo.Location = New System.Drawing.Point(264, 24)
        Me.n_servprice_ExtensionTo.Name = "n_servprice_ExtensionTo"
        Me.n_servprice_ExtensionTo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.n_servprice_ExtensionTo.Size = New System.Drawing.Size(56, 20)
        Me.n_servprice_ExtensionTo.TabIndex = 1
        Me.n_servprice_ExtensionTo.Tag = "INPUT"
        Me.n_servprice_ExtensionTo.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(16, 26)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 16)
        Me.Label17.TabIndex = 179
        Me.Label17.Text = "Minimum:"
        '
        'PricePNL
        '
        Me.PricePNL.Controls.Add(Me.Label11)
        Me.PricePNL.Controls.Add(Me.n_servprice_priceunittype_UniId)
        Me.PricePNL.Controls.Add(Me.n_servprice_PriceGross)
        Me.PricePNL.Controls.Add(Me.n_servprice_pricecurr_UniId)
        Me.PricePNL.Controls.Add(Me.Label9)
        Me.PricePNL.Controls.Add(Me.n_servprice_Margin)
        Me.PricePNL.Controls.Add(Me.n_servprice_MarginPercent)
        Me.PricePNL.Controls.Add(Me.servprice_MarginPercentBit)
        Me.PricePNL.Controls.Add(Me.n_servprice_PriceVat)
        Me.PricePNL.Controls.Add(Me.Label26)
        Me.PricePNL.Controls.Add(Me.n_servprice_PriceNet)
        Me.PricePNL.Controls.Add(Me.Label27)
        Me.PricePNL.Controls.Add(Me.servprice_Gross)
        Me.PricePNL.Controls.Add(Me.servprice_Supply)
        Me.PricePNL.Location = New System.Drawing.Point(0, 160)
        Me.PricePNL.Name = "PricePNL"
        Me.PricePNL.Size = New System.Drawing.Size(376, 100)
        Me.PricePNL.TabIndex = 7
        Me.PricePNL.Tag = "CONTAINER"
        Me.PricePNL.Visible = False
        '
        'Label11
        '
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(8, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 16)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "Eladási ár:"
        '
        'n_servprice_priceunittype_UniId
        '
        Me.n_servprice_priceunittype_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_servprice_priceunittype_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ServicePriceView, "servprice_priceunittype_UniId"))
        Me.n_servprice_priceunittype_UniId.DataSource = Me.UnitTypePrice
        Me.n_servprice_priceunittype_UniId.DisplayMember = "unittype_Name"
        Me.n_servprice_priceunittype_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_servprice_priceunittype_UniId.Enabled = False
        Me.n_servprice_priceunittype_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_servprice_priceunittype_UniId.ItemHeight = 13
        Me.n_servprice_priceunittype_UniId.Location = New System.Drawing.Point(256, 8)
        Me.n_servprice_priceunittype_UniId.Name = "n_servprice_priceunittype_UniId"
        Me.n_servprice_priceunittype_UniId.Size = New System.Drawing.Size(112, 21)
        Me.n_servprice_priceunittype_UniId.TabIndex = 2
        Me.n_servprice_priceunittype_UniId.Tag = "INPUT"
        Me.n_servprice_priceunittype_UniId.ValueMember = "unittype_UniId"
        '
        'UnitTypePrice
        '
        Me.UnitTypePrice.Table = Me.ProgramServiceDS.istUnitType
        '
        'n_servprice_PriceGross
        '
        Me.n_servprice_PriceGross.AllowDbNull = False
        Me.n_servprice_PriceGross.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_servprice_PriceGross.CustomFormat = "#####,####0.#0"
        Me.n_servprice_PriceGross.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ServicePriceView, "servprice_PriceGross"))
        Me.n_servprice_PriceGross.DataType = GetType(Decimal)
        Me.n_servprice_PriceGross.Enabled = False
        Me.n_servprice_PriceGross.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_servprice_PriceGross.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.ErrorProvider.SetIconAlignment(Me.n_servprice_PriceGross, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_servprice_PriceGross.Location = New System.Drawing.Point(96, 8)
        Me.n_servprice_PriceGross.Name = "n_servprice_PriceGross"
        Me.n_servprice_PriceGross.NumericInputKeys = CType(16, C1.Win.C1Input.NumericInputKeyFlags)
        Me.n_servprice_PriceGross.Size = New System.Drawing.Size(96, 19)
        Me.n_servprice_PriceGross.TabIndex = 0
        Me.n_servprice_PriceGross.Tag = Nothing
        Me.n_servprice_PriceGross.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'n_servprice_pricecurr_UniId
        '
        Me.n_servprice_pricecurr_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_servprice_pricecurr_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ServicePriceView, "servprice_pricecurr_UniId"))
        Me.n_servprice_pricecurr_UniId.DataSource = Me.CurrencyPrice
        Me.n_servprice_pricecurr_UniId.DisplayMember = "curr_Name"
        Me.n_servprice_pricecurr_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_servprice_pricecurr_UniId.Enabled = False
        Me.n_servprice_pricecurr_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_servprice_pricecurr_UniId.ItemHeight = 13
        Me.n_servprice_pricecurr_UniId.Location = New System.Drawing.Point(192, 8)
        Me.n_servprice_pricecurr_UniId.Name = "n_servprice_pricecurr_UniId"
        Me.n_servprice_pricecurr_UniId.Size = New System.Drawing.Size(64, 21)
        Me.n_servprice_pricecurr_UniId.TabIndex = 1
        Me.n_servprice_pricecurr_UniId.Tag = "INPUT"
        Me.n_servprice_pricecurr_UniId.ValueMember = "curr_UniId"
        '
        'CurrencyPrice
        '
        Me.CurrencyPrice.Table = Me.ProgramServiceDS.istCurrency
        '
        'Label9
        '
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(8, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 16)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "Bruttó árrés:"
        '
        'n_servprice_Margin
        '
        Me.n_servprice_Margin.AllowDbNull = False
        Me.n_servprice_Margin.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_servprice_Margin.CustomFormat = "#####,####0.#0"
        Me.n_servprice_Margin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ServicePriceView, "servprice_Margin"))
        Me.n_servprice_Margin.DataType = GetType(Decimal)
        Me.n_servprice_Margin.Enabled = False
        Me.n_servprice_Margin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_servprice_Margin.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.ErrorProvider.SetIconAlignment(Me.n_servprice_Margin, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_servprice_Margin.Location = New System.Drawing.Point(96, 32)
        Me.n_servprice_Margin.Name = "n_servprice_Margin"
        Me.n_servprice_Margin.NumericInputKeys = CType(16, C1.Win.C1Input.NumericInputKeyFlags)
        Me.n_servprice_Margin.Size = New System.Drawing.Size(96, 19)
        Me.n_servprice_Margin.TabIndex = 3
        Me.n_servprice_Margin.Tag = Nothing
        Me.n_servprice_Margin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'n_servprice_MarginPercent
        '
        Me.n_servprice_MarginPercent.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_servprice_MarginPercent.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ServicePriceView, "servprice_MarginPercent"))
        Me.n_servprice_MarginPercent.Enabled = False
        Me.n_servprice_MarginPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_servprice_MarginPercent.Location = New System.Drawing.Point(192, 32)
        Me.n_servprice_MarginPercent.Name = "n_servprice_MarginPercent"
        Me.n_servprice_MarginPercent.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.n_servprice_MarginPercent.Size = New System.Drawing.Size(64, 20)
        Me.n_servprice_MarginPercent.TabIndex = 4
        Me.n_servprice_MarginPercent.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'servprice_MarginPercentBit
        '
        Me.servprice_MarginPercentBit.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ServicePriceView, "servprice_MarginPrecentBit"))
        Me.servprice_MarginPercentBit.Enabled = False
        Me.servprice_MarginPercentBit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.servprice_MarginPercentBit.Location = New System.Drawing.Point(256, 32)
        Me.servprice_MarginPercentBit.Name = "servprice_MarginPercentBit"
        Me.servprice_MarginPercentBit.Size = New System.Drawing.Size(32, 22)
        Me.servprice_MarginPercentBit.TabIndex = 5
        Me.servprice_MarginPercentBit.Tag = ""
        Me.servprice_MarginPercentBit.Text = "%"
        '
        'n_servprice_PriceVat
        '
        Me.n_servprice_PriceVat.AllowDbNull = False
        Me.n_servprice_PriceVat.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_servprice_PriceVat.CustomFormat = "#####,####0.#0"
        Me.n_servprice_PriceVat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ServicePriceView, "servprice_PriceVat"))
        Me.n_servprice_PriceVat.DataType = GetType(Decimal)
        Me.n_servprice_PriceVat.Enabled = False
        Me.n_servprice_PriceVat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_servprice_PriceVat.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.ErrorProvider.SetIconAlignment(Me.n_servprice_PriceVat, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_servprice_PriceVat.Location = New System.Drawing.Point(96, 56)
        Me.n_servprice_PriceVat.Name = "n_servprice_PriceVat"
        Me.n_servprice_PriceVat.NumericInputKeys = CType(16, C1.Win.C1Input.NumericInputKeyFlags)
        Me.n_servprice_PriceVat.Size = New System.Drawing.Size(96, 19)
        Me.n_servprice_PriceVat.TabIndex = 6
        Me.n_servprice_PriceVat.Tag = Nothing
        Me.n_servprice_PriceVat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(8, 56)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(88, 16)
        Me.Label26.TabIndex = 165
        Me.Label26.Text = "Áfa:"
        '
        'n_servprice_PriceNet
        '
        Me.n_servprice_PriceNet.AllowDbNull = False
        Me.n_servprice_PriceNet.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_servprice_PriceNet.CustomFormat = "#####,####0.#0"
        Me.n_servprice_PriceNet.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ServicePriceView, "servprice_PriceNet"))
        Me.n_servprice_PriceNet.DataType = GetType(Decimal)
        Me.n_servprice_PriceNet.Enabled = False
        Me.n_servprice_PriceNet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_servprice_PriceNet.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.ErrorProvider.SetIconAlignment(Me.n_servprice_PriceNet, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_servprice_PriceNet.Location = New System.Drawing.Point(96, 80)
        Me.n_servprice_PriceNet.Name = "n_servprice_PriceNet"
        Me.n_servprice_PriceNet.NumericInputKeys = CType(16, C1.Win.C1Input.NumericInputKeyFlags)
        Me.n_servprice_PriceNet.Size = New System.Drawing.Size(96, 19)
        Me.n_servprice_PriceNet.TabIndex = 7
        Me.n_servprice_PriceNet.Tag = Nothing
        Me.n_servprice_PriceNet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(8, 80)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(88, 16)
        Me.Label27.TabIndex = 166
        Me.Label27.Text = "Nettó ár:"
        '
        'servprice_Gross
        '
        Me.servprice_Gross.Checked = True
        Me.servprice_Gross.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ServicePriceView, "servprice_Gross"))
        Me.servprice_Gross.Enabled = False
        Me.servprice_Gross.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.servprice_Gross.Location = New System.Drawing.Point(200, 56)
        Me.servprice_Gross.Name = "servprice_Gross"
        Me.servprice_Gross.Size = New System.Drawing.Size(88, 22)
        Me.servprice_Gross.TabIndex = 8
        Me.servprice_Gross.TabStop = True
        Me.servprice_Gross.Tag = "INPUT"
        Me.servprice_Gross.Text = "Eladási ár"
        '
        'servprice_Supply
        '
        Me.servprice_Supply.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ServicePriceView, "servprice_Supply"))
        Me.servprice_Supply.Enabled = False
        Me.servprice_Supply.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.servprice_Supply.Location = New System.Drawing.Point(200, 80)
        Me.servprice_Supply.Name = "servprice_Supply"
        Me.servprice_Supply.Size = New System.Drawing.Size(88, 16)
        Me.servprice_Supply.TabIndex = 9
        Me.servprice_Supply.Tag = "INPUT"
        Me.servprice_Supply.Text = "Bekerülési ár"
        '
        'n_progserv_RealizeService_TechId
        '
        Me.n_progserv_RealizeService_TechId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_progserv_RealizeService_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "progserv_RealizeService_TechId"))
        Me.n_progserv_RealizeService_TechId.DataSource = Me.RealizeServiceView
        Me.n_progserv_RealizeService_TechId.DisplayMember = "FullName"
        Me.n_progserv_RealizeService_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_progserv_RealizeService_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.n_progserv_RealizeService_TechId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_progserv_RealizeService_TechId.ItemHeight = 13
        Me.n_progserv_RealizeService_TechId.Location = New System.Drawing.Point(392, 32)
        Me.n_progserv_RealizeService_TechId.Name = "n_progserv_RealizeService_TechId"
        Me.n_progserv_RealizeService_TechId.Size = New System.Drawing.Size(296, 21)
        Me.n_progserv_RealizeService_TechId.TabIndex = 1
        Me.n_progserv_RealizeService_TechId.Tag = "INPUT"
        Me.n_progserv_RealizeService_TechId.ValueMember = "realserv_TechId"
        '
        'RealizeServiceView
        '
        Me.RealizeServiceView.RowFilter = "realserv_Margin = 0 OR realserv_TechId = 0"
        Me.RealizeServiceView.Table = Me.ProgramServiceDS.istRealizeService
        '
        'c_progserv_Name
        '
        Me.c_progserv_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_progserv_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "progserv_Name"))
        Me.c_progserv_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.c_progserv_Name, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.c_progserv_Name.Location = New System.Drawing.Point(392, 8)
        Me.c_progserv_Name.Name = "c_progserv_Name"
        Me.c_progserv_Name.Size = New System.Drawing.Size(296, 20)
        Me.c_progserv_Name.TabIndex = 0
        Me.c_progserv_Name.Tag = "INPUT"
        Me.c_progserv_Name.Text = ""
        '
        'n_progserv_ServType_UniId
        '
        Me.n_progserv_ServType_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_progserv_ServType_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "progserv_ServType_UniId"))
        Me.n_progserv_ServType_UniId.DataSource = Me.ProgramServiceDS.istServiceType
        Me.n_progserv_ServType_UniId.DisplayMember = "servtype_Name"
        Me.n_progserv_ServType_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_progserv_ServType_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.n_progserv_ServType_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_progserv_ServType_UniId.ItemHeight = 13
        Me.n_progserv_ServType_UniId.Location = New System.Drawing.Point(392, 56)
        Me.n_progserv_ServType_UniId.Name = "n_progserv_ServType_UniId"
        Me.n_progserv_ServType_UniId.Size = New System.Drawing.Size(296, 21)
        Me.n_progserv_ServType_UniId.TabIndex = 2
        Me.n_progserv_ServType_UniId.Tag = "INPUT"
        Me.n_progserv_ServType_UniId.ValueMember = "servtype_UniId"
        '
        'ReferenceView
        '
        Me.ReferenceView.Sort = "progserv_UniId DESC"
        Me.ReferenceView.Table = Me.ProgramServiceDS.istProgramService
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(304, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Számlaelem:"
        '
        'Label13
        '
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(304, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 16)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "Megnevezés:"
        '
        'Label8
        '
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(304, 56)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 16)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "Típus:"
        '
        'TransportLineBack
        '
        Me.TransportLineBack.RowFilter = "transline_Back = 1 OR transline_UniId = 0"
        '
        'TransportLineThere
        '
        Me.TransportLineThere.RowFilter = "transline_There = 1 OR transline_UniId = 0"
        '
        'ServiceTree
        '
        Me.ServiceTree.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ServiceTree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ServiceTree.HideSelection = False
        Me.ServiceTree.ImageIndex = -1
        Me.ServiceTree.Indent = 19
        Me.ServiceTree.ItemHeight = 16
        Me.ServiceTree.Location = New System.Drawing.Point(8, 8)
        Me.ServiceTree.Name = "ServiceTree"
        Me.ServiceTree.SelectedImageIndex = -1
        Me.ServiceTree.Size = New System.Drawing.Size(288, 304)
        Me.ServiceTree.TabIndex = 15
        Me.ServiceTree.Tag = "CONTROL"
        '
        'ProgramServiceDA
        '
        Me.ProgramServiceDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.ProgramServiceDA.InsertCommand = Me.SqlInsertCommand1
        Me.ProgramServiceDA.SelectCommand = Me.SqlSelectCommand1
        Me.ProgramServiceDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istProgramService", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("progserv_UniId", "progserv_UniId"), New System.Data.Common.DataColumnMapping("progserv_SysActive", "progserv_SysActive"), New System.Data.Common.DataColumnMapping("progserv_prog_UniId", "progserv_prog_UniId"), New System.Data.Common.DataColumnMapping("progserv_accomroomtype_UniId", "progserv_accomroomtype_UniId"), New System.Data.Common.DataColumnMapping("progserv_servtype_UniId", "progserv_servtype_UniId"), New System.Data.Common.DataColumnMapping("progserv_realizeservice_TechId", "progserv_realizeservice_TechId"), New System.Data.Common.DataColumnMapping("progserv_client_TechId", "progserv_client_TechId"), New System.Data.Common.DataColumnMapping("progserv_accom_UniId", "progserv_accom_UniId"), New System.Data.Common.DataColumnMapping("progserv_transgroup_UniId", "progserv_transgroup_UniId"), New System.Data.Common.DataColumnMapping("progserv_transdirection_UniId", "progserv_transdirection_UniId"), New System.Data.Common.DataColumnMapping("progserv_supply_UniId", "progserv_supply_UniId"), New System.Data.Common.DataColumnMapping("progserv_Required", "progserv_Required"), New System.Data.Common.DataColumnMapping("progserv_Name", "progserv_Name"), New System.Data.Common.DataColumnMapping("progserv_ForeignName", "progserv_ForeignName"), New System.Data.Common.DataColumnMapping("progserv_Comment", "progserv_Comment"), New System.Data.Common.DataColumnMapping("progserv_B2B", "progserv_B2B"), New System.Data.Common.DataColumnMapping("progserv_B2C", "progserv_B2C"), New System.Data.Common.DataColumnMapping("progserv_Insured", "progserv_Insured"), New System.Data.Common.DataColumnMapping("progserv_Invoiceable", "progserv_Invoiceable"), New System.Data.Common.DataColumnMapping("progserv_MoreTurn", "progserv_MoreTurn"), New System.Data.Common.DataColumnMapping("progserv_ts", "progserv_ts"), New System.Data.Common.DataColumnMapping("progserv_Group", "progserv_Group"), New System.Data.Common.DataColumnMapping("progserv_SubGroup", "progserv_SubGroup"), New System.Data.Common.DataColumnMapping("progserv_NonGroup", "progserv_NonGroup"), New System.Data.Common.DataColumnMapping("progserv_headcount_UniId", "progserv_headcount_UniId"), New System.Data.Common.DataColumnMapping("accom_Name", "accom_Name"), New System.Data.Common.DataColumnMapping("accom_Code", "accom_Code"), New System.Data.Common.DataColumnMapping("client_Name", "client_Name"), New System.Data.Common.DataColumnMapping("city_Name", "city_Name"), New System.Data.Common.DataColumnMapping("city_UniId", "city_UniId")})})
        Me.ProgramServiceDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istProgramServiceSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_progserv_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "progserv_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@deleteAll", System.Data.SqlDbType.Bit, 1))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istProgramServiceSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_SysActive", System.Data.SqlDbType.Bit, 1, "progserv_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_prog_UniId", System.Data.SqlDbType.Int, 4, "progserv_prog_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_accomroomtype_UniId", System.Data.SqlDbType.Int, 4, "progserv_accomroomtype_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_servtype_UniId", System.Data.SqlDbType.Int, 4, "progserv_servtype_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_realizeservice_TechId", System.Data.SqlDbType.Int, 4, "progserv_realizeservice_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_client_TechId", System.Data.SqlDbType.Int, 4, "progserv_client_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_accom_UniId", System.Data.SqlDbType.Int, 4, "progserv_accom_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_Required", System.Data.SqlDbType.Bit, 1, "progserv_Required"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_Name", System.Data.SqlDbType.NVarChar, 200, "progserv_Name"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_ForeignName", System.Data.SqlDbType.NVarChar, 200, "progserv_ForeignName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_Comment", System.Data.SqlDbType.NVarChar, 500, "progserv_Comment"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_B2B", System.Data.SqlDbType.Bit, 1, "progserv_B2B"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_B2C", System.Data.SqlDbType.Bit, 1, "progserv_B2C"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_Insured", System.Data.SqlDbType.Bit, 1, "progserv_Insured"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_Invoiceable", System.Data.SqlDbType.Bit, 1, "progserv_Invoiceable"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_MoreTurn", System.Data.SqlDbType.Bit, 1, "progserv_MoreTurn"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_transgroup_UniId", System.Data.SqlDbType.Int, 4, "progserv_transgroup_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_transdirection_UniId", System.Data.SqlDbType.Int, 4, "progserv_transdirection_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_supply_UniId", System.Data.SqlDbType.Int, 4, "progserv_supply_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_Group", System.Data.SqlDbType.NVarChar, 10, "progserv_Group"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_SubGroup", System.Data.SqlDbType.NVarChar, 10, "progserv_SubGroup"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_NonGroup", System.Data.SqlDbType.NVarChar, 10, "progserv_NonGroup"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_headcount_UniId", System.Data.SqlDbType.Int, 4, "progserv_headcount_UniId"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istProgramServiceSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_prog_UniId", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istProgramServiceSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_SysActive", System.Data.SqlDbType.Bit, 1, "progserv_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_prog_UniId", System.Data.SqlDbType.Int, 4, "progserv_prog_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_accomroomtype_UniId", System.Data.SqlDbType.Int, 4, "progserv_accomroomtype_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_servtype_UniId", System.Data.SqlDbType.Int, 4, "progserv_servtype_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_realizeservice_TechId", System.Data.SqlDbType.Int, 4, "progserv_realizeservice_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_client_TechId", System.Data.SqlDbType.Int, 4, "progserv_client_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_accom_UniId", System.Data.SqlDbType.Int, 4, "progserv_accom_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_Required", System.Data.SqlDbType.Bit, 1, "progserv_Required"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_Name", System.Data.SqlDbType.NVarChar, 200, "progserv_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_ForeignName", System.Data.SqlDbType.NVarChar, 200, "progserv_ForeignName"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_Comment", System.Data.SqlDbType.NVarChar, 500, "progserv_Comment"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_B2B", System.Data.SqlDbType.Bit, 1, "progserv_B2B"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_B2C", System.Data.SqlDbType.Bit, 1, "progserv_B2C"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_Insured", System.Data.SqlDbType.Bit, 1, "progserv_Insured"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_Invoiceable", System.Data.SqlDbType.Bit, 1, "progserv_Invoiceable"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_MoreTurn", System.Data.SqlDbType.Bit, 1, "progserv_MoreTurn"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_transgroup_UniId", System.Data.SqlDbType.Int, 4, "progserv_transgroup_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_transdirection_UniId", System.Data.SqlDbType.Int, 4, "progserv_transdirection_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_progserv_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "progserv_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_UniId", System.Data.SqlDbType.Int, 4, "progserv_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_supply_UniId", System.Data.SqlDbType.Int, 4, "progserv_supply_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_Group", System.Data.SqlDbType.NVarChar, 10, "progserv_Group"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_SubGroup", System.Data.SqlDbType.NVarChar, 10, "progserv_SubGroup"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_NonGroup", System.Data.SqlDbType.NVarChar, 10, "progserv_NonGroup"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_headcount_UniId", System.Data.SqlDbType.Int, 4, "progserv_headcount_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@progserv_MID", System.Data.SqlDbType.Int, 4, "progserv_MID"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@updateAll", System.Data.SqlDbType.Bit, 1))
        '
        'ServicePriceGrid
        '
        Me.ServicePriceGrid.AllowNavigation = False
        Me.ServicePriceGrid.AllowSorting = False
        Me.ServicePriceGrid.CaptionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ServicePriceGrid.CaptionText = "Árak"
        Me.ServicePriceGrid.DataMember = ""
        Me.ServicePriceGrid.DataSource = Me.ServicePriceView
        Me.ServicePriceGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ServicePriceGrid.Location = New System.Drawing.Point(8, 320)
        Me.ServicePriceGrid.Name = "ServicePriceGrid"
        Me.ServicePriceGrid.ReadOnly = True
        Me.ServicePriceGrid.RowHeaderWidth = 15
        Me.ServicePriceGrid.Size = New System.Drawing.Size(288, 256)
        Me.ServicePriceGrid.TabIndex = 16
        Me.ServicePriceGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.ServicePriceStyle})
        '
        'ServicePriceStyle
        '
        Me.ServicePriceStyle.AllowSorting = False
        Me.ServicePriceStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ServicePriceStyle.DataGrid = Me.ServicePriceGrid
        Me.ServicePriceStyle.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.PriceID, Me.DateFrom, Me.DateTo, Me.GrossPrice, Me.ServRuleName})
        Me.ServicePriceStyle.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ServicePriceStyle.MappingName = "istServicePrice"
        Me.ServicePriceStyle.RowHeaderWidth = 15
        Me.ServicePriceStyle.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'PriceID
        '
        Me.PriceID.Format = ""
        Me.PriceID.FormatInfo = Nothing
        Me.PriceID.MappingName = "servprice_UniId"
        Me.PriceID.NullText = ""
        Me.PriceID.ReadOnly = True
        Me.PriceID.Width = 0
        '
        'DateFrom
        '
        Me.DateFrom.Format = "yyyy.MM.dd."
        Me.DateFrom.FormatInfo = Nothing
        Me.DateFrom.HeaderText = "-tól"
        Me.DateFrom.MappingName = "servprice_DateFrom"
        Me.DateFrom.NullText = ""
        Me.DateFrom.Width = 70
        '
        'DateTo
        '
        Me.DateTo.Format = "yyyy.MM.dd."
        Me.DateTo.FormatInfo = Nothing
        Me.DateTo.HeaderText = "-ig"
        Me.DateTo.MappingName = "servprice_DateTo"
        Me.DateTo.NullText = ""
        Me.DateTo.Width = 70
        '
        'GrossPrice
        '
        Me.GrossPrice.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.GrossPrice.Format = "#####,####0.#0"
        Me.GrossPrice.FormatInfo = Nothing
        Me.GrossPrice.HeaderText = "Bruttó ár ."
        Me.GrossPrice.MappingName = "servprice_PriceGross"
        Me.GrossPrice.NullText = ""
        Me.GrossPrice.Width = 70
        '
        'ServRuleName
        '
        Me.ServRuleName.Format = ""
        Me.ServRuleName.FormatInfo = Nothing
        Me.ServRuleName.HeaderText = "Szabály"
        Me.ServRuleName.MappingName = "servrule_Name"
        Me.ServRuleName.NullText = ""
        Me.ServRuleName.ReadOnly = True
        Me.ServRuleName.Width = 80
        '
        'ServicePriceDA
        '
        Me.ServicePriceDA.DeleteCommand = Me.SqlDeleteCommand2
        Me.ServicePriceDA.InsertCommand = Me.SqlInsertCommand2
        Me.ServicePriceDA.SelectCommand = Me.SqlSelectCommand2
        Me.ServicePriceDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istServicePrice", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("servprice_UniId", "servprice_UniId"), New System.Data.Common.DataColumnMapping("servprice_TechId", "servprice_TechId"), New System.Data.Common.DataColumnMapping("servprice_SysActive", "servprice_SysActive"), New System.Data.Common.DataColumnMapping("servprice_brokzonename_UniId", "servprice_brokzonename_UniId"), New System.Data.Common.DataColumnMapping("servprice_progserv_UniId", "servprice_progserv_UniId"), New System.Data.Common.DataColumnMapping("servprice_supplycurr_UniId", "servprice_supplycurr_UniId"), New System.Data.Common.DataColumnMapping("servprice_supplyunittype_UniId", "servprice_supplyunittype_UniId"), New System.Data.Common.DataColumnMapping("servprice_pricecurr_UniId", "servprice_pricecurr_UniId"), New System.Data.Common.DataColumnMapping("servprice_priceunittype_UniId", "servprice_priceunittype_UniId"), New System.Data.Common.DataColumnMapping("servprice_servrule_UniId", "servprice_servrule_UniId"), New System.Data.Common.DataColumnMapping("servprice_SupplyPrice", "servprice_SupplyPrice"), New System.Data.Common.DataColumnMapping("servprice_SupplyPriceCurrencyRate", "servprice_SupplyPriceCurrencyRate"), New System.Data.Common.DataColumnMapping("servprice_PriceGross", "servprice_PriceGross"), New System.Data.Common.DataColumnMapping("servprice_PriceNet", "servprice_PriceNet"), New System.Data.Common.DataColumnMapping("servprice_PriceVat", "servprice_PriceVat"), New System.Data.Common.DataColumnMapping("servprice_Margin", "servprice_Margin"), New System.Data.Common.DataColumnMapping("servprice_MarginPercent", "servprice_MarginPercent"), New System.Data.Common.DataColumnMapping("servprice_Brokerage", "servprice_Brokerage"), New System.Data.Common.DataColumnMapping("servprice_BrokeragePercent", "servprice_BrokeragePercent"), New System.Data.Common.DataColumnMapping("servprice_DateFrom", "servprice_DateFrom"), New System.Data.Common.DataColumnMapping("servprice_DateTo", "servprice_DateTo"), New System.Data.Common.DataColumnMapping("servprice_Gross", "servprice_Gross"), New System.Data.Common.DataColumnMapping("servprice_Net", "servprice_Net"), New System.Data.Common.DataColumnMapping("servprice_MarginPrecentBit", "servprice_MarginPrecentBit"), New System.Data.Common.DataColumnMapping("servprice_BrokeragePercentBit", "servprice_BrokeragePercentBit"), New System.Data.Common.DataColumnMapping("servprice_B2B", "servprice_B2B"), New System.Data.Common.DataColumnMapping("servprice_B2C", "servprice_B2C"), New System.Data.Common.DataColumnMapping("servprice_PricePercent", "servprice_PricePercent"), New System.Data.Common.DataColumnMapping("servprice_PricePercentBit", "servprice_PricePercentBit"), New System.Data.Common.DataColumnMapping("servprice_Supply", "servprice_Supply"), New System.Data.Common.DataColumnMapping("servprice_ExtensionFrom", "servprice_ExtensionFrom"), New System.Data.Common.DataColumnMapping("servprice_ExtensionTo", "servprice_ExtensionTo"), New System.Data.Common.DataColumnMapping("servprice_Monday", "servprice_Monday"), New System.Data.Common.DataColumnMapping("servprice_Tuesday", "servprice_Tuesday"), New System.Data.Common.DataColumnMapping("servprice_Wednesday", "servprice_Wednesday"), New System.Data.Common.DataColumnMapping("servprice_Thursday", "servprice_Thursday"), New System.Data.Common.DataColumnMapping("servprice_Friday", "servprice_Friday"), New System.Data.Common.DataColumnMapping("servprice_Saturday", "servprice_Saturday"), New System.Data.Common.DataColumnMapping("servprice_Sunday", "servprice_Sunday"), New System.Data.Common.DataColumnMapping("servrule_Name", "servrule_Name"), New System.Data.Common.DataColumnMapping("servprice_Name", "servprice_Name"), New System.Data.Common.DataColumnMapping("servprice_AgeFrom", "servprice_AgeFrom"), New System.Data.Common.DataColumnMapping("servprice_AgeTo", "servprice_AgeTo")})})
        Me.ServicePriceDA.UpdateCommand = Me.SqlUpdateCommand2
        '
        'SqlDeleteCommand2
        '
        Me.SqlDeleteCommand2.CommandText = "[istServicePriceSP_Delete]"
        Me.SqlDeleteCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand2.Connection = Me.Connection
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_servprice_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "servprice_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand2
        '
        Me.SqlInsertCommand2.CommandText = "[istServicePriceSP_Insert]"
        Me.SqlInsertCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand2.Connection = Me.Connection
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_TechId", System.Data.SqlDbType.Int, 4, "servprice_TechId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_SysActive", System.Data.SqlDbType.Bit, 1, "servprice_SysActive"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_brokzonename_UniId", System.Data.SqlDbType.Int, 4, "servprice_brokzonename_UniId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_progserv_UniId", System.Data.SqlDbType.Int, 4, "servprice_progserv_UniId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_supplycurr_UniId", System.Data.SqlDbType.Int, 4, "servprice_supplycurr_UniId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_supplyunittype_UniId", System.Data.SqlDbType.Int, 4, "servprice_supplyunittype_UniId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_pricecurr_UniId", System.Data.SqlDbType.Int, 4, "servprice_pricecurr_UniId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_priceunittype_UniId", System.Data.SqlDbType.Int, 4, "servprice_priceunittype_UniId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_servrule_UniId", System.Data.SqlDbType.Int, 4, "servprice_servrule_UniId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_SupplyPrice", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "servprice_SupplyPrice", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_SupplyPriceCurrencyRate", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(2, Byte), "servprice_SupplyPriceCurrencyRate", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_PriceGross", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "servprice_PriceGross", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_PriceNet", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "servprice_PriceNet", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_PriceVat", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "servprice_PriceVat", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Margin", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "servprice_Margin", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_MarginPercent", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "servprice_MarginPercent", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Brokerage", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "servprice_Brokerage", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_BrokeragePercent", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "servprice_BrokeragePercent", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_DateFrom", System.Data.SqlDbType.DateTime, 8, "servprice_DateFrom"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_DateTo", System.Data.SqlDbType.DateTime, 8, "servprice_DateTo"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Gross", System.Data.SqlDbType.Bit, 1, "servprice_Gross"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Net", System.Data.SqlDbType.Bit, 1, "servprice_Net"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_MarginPrecentBit", System.Data.SqlDbType.Bit, 1, "servprice_MarginPrecentBit"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_BrokeragePercentBit", System.Data.SqlDbType.Bit, 1, "servprice_BrokeragePercentBit"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_B2B", System.Data.SqlDbType.Bit, 1, "servprice_B2B"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_B2C", System.Data.SqlDbType.Bit, 1, "servprice_B2C"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_PricePercent", System.Data.SqlDbType.Int, 4, "servprice_PricePercent"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_PricePercentBit", System.Data.SqlDbType.Bit, 1, "servprice_PricePercentBit"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Supply", System.Data.SqlDbType.Bit, 1, "servprice_Supply"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_ExtensionFrom", System.Data.SqlDbType.Int, 4, "servprice_ExtensionFrom"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_ExtensionTo", System.Data.SqlDbType.Int, 4, "servprice_ExtensionTo"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Monday", System.Data.SqlDbType.Bit, 1, "servprice_Monday"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Tuesday", System.Data.SqlDbType.Bit, 1, "servprice_Tuesday"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Wednesday", System.Data.SqlDbType.Bit, 1, "servprice_Wednesday"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Thursday", System.Data.SqlDbType.Bit, 1, "servprice_Thursday"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Friday", System.Data.SqlDbType.Bit, 1, "servprice_Friday"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Saturday", System.Data.SqlDbType.Bit, 1, "servprice_Saturday"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Sunday", System.Data.SqlDbType.Bit, 1, "servprice_Sunday"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Name", System.Data.SqlDbType.NVarChar, 100, "servprice_Name"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_AgeFrom", System.Data.SqlDbType.Int, 4, "servprice_AgeFrom"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_AgeTo", System.Data.SqlDbType.Int, 4, "servprice_AgeTo"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@gecizes", System.Data.SqlDbType.Int, 4))
        '
        'SqlSelectCommand2
        '
        Me.SqlSelectCommand2.CommandText = "[istServicePriceSP_Select]"
        Me.SqlSelectCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand2.Connection = Me.Connection
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_progserv_UniId", System.Data.SqlDbType.Int, 4))
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DateFilterType", System.Data.SqlDbType.Int, 4))
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DateFrom", System.Data.SqlDbType.DateTime, 8))
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DateTo", System.Data.SqlDbType.DateTime, 8))
        '
        'SqlUpdateCommand2
        '
        Me.SqlUpdateCommand2.CommandText = "[istServicePriceSP_Update]"
        Me.SqlUpdateCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand2.Connection = Me.Connection
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_TechId", System.Data.SqlDbType.Int, 4, "servprice_TechId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_SysActive", System.Data.SqlDbType.Bit, 1, "servprice_SysActive"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_brokzonename_UniId", System.Data.SqlDbType.Int, 4, "servprice_brokzonename_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_progserv_UniId", System.Data.SqlDbType.Int, 4, "servprice_progserv_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_supplycurr_UniId", System.Data.SqlDbType.Int, 4, "servprice_supplycurr_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_supplyunittype_UniId", System.Data.SqlDbType.Int, 4, "servprice_supplyunittype_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_pricecurr_UniId", System.Data.SqlDbType.Int, 4, "servprice_pricecurr_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_priceunittype_UniId", System.Data.SqlDbType.Int, 4, "servprice_priceunittype_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_servrule_UniId", System.Data.SqlDbType.Int, 4, "servprice_servrule_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_SupplyPrice", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "servprice_SupplyPrice", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_SupplyPriceCurrencyRate", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(2, Byte), "servprice_SupplyPriceCurrencyRate", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_PriceGross", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "servprice_PriceGross", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_PriceNet", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "servprice_PriceNet", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_PriceVat", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "servprice_PriceVat", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Margin", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "servprice_Margin", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_MarginPercent", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "servprice_MarginPercent", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Brokerage", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "servprice_Brokerage", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_BrokeragePercent", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "servprice_BrokeragePercent", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_DateFrom", System.Data.SqlDbType.DateTime, 8, "servprice_DateFrom"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_DateTo", System.Data.SqlDbType.DateTime, 8, "servprice_DateTo"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Gross", System.Data.SqlDbType.Bit, 1, "servprice_Gross"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Net", System.Data.SqlDbType.Bit, 1, "servprice_Net"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_MarginPrecentBit", System.Data.SqlDbType.Bit, 1, "servprice_MarginPrecentBit"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_BrokeragePercentBit", System.Data.SqlDbType.Bit, 1, "servprice_BrokeragePercentBit"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_B2B", System.Data.SqlDbType.Bit, 1, "servprice_B2B"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_B2C", System.Data.SqlDbType.Bit, 1, "servprice_B2C"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_PricePercent", System.Data.SqlDbType.Int, 4, "servprice_PricePercent"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_servprice_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "servprice_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_UniId", System.Data.SqlDbType.Int, 4, "servprice_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_PricePercentBit", System.Data.SqlDbType.Bit, 1, "servprice_PricePercentBit"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Supply", System.Data.SqlDbType.Bit, 1, "servprice_Supply"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_ExtensionFrom", System.Data.SqlDbType.Int, 4, "servprice_ExtensionFrom"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_ExtensionTo", System.Data.SqlDbType.Int, 4, "servprice_ExtensionTo"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Monday", System.Data.SqlDbType.Bit, 1, "servprice_Monday"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Tuesday", System.Data.SqlDbType.Bit, 1, "servprice_Tuesday"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Wednesday", System.Data.SqlDbType.Bit, 1, "servprice_Wednesday"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Thursday", System.Data.SqlDbType.Bit, 1, "servprice_Thursday"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Friday", System.Data.SqlDbType.Bit, 1, "servprice_Friday"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Saturday", System.Data.SqlDbType.Bit, 1, "servprice_Saturday"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Sunday", System.Data.SqlDbType.Bit, 1, "servprice_Sunday"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_Name", System.Data.SqlDbType.NVarChar, 100, "servprice_Name"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_AgeFrom", System.Data.SqlDbType.Int, 4, "servprice_AgeFrom"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_AgeTo", System.Data.SqlDbType.Int, 4, "servprice_AgeTo"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@servprice_MID", System.Data.SqlDbType.Int, 4, "servprice_MID"))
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
        Me.Delete_Command.ImageIndex = 7
        Me.Delete_Command.Name = "Delete_Command"
        Me.Delete_Command.Text = "Törlés"
        '
        '_CommandHolder
        '
        Me._CommandHolder.Commands.Add(Me.PartnerMenu)
        Me._CommandHolder.Commands.Add(Me.Insert_Command)
        Me._CommandHolder.Commands.Add(Me.Delete_Command)
        Me._CommandHolder.ImageList = Me.ImageList
        Me._CommandHolder.Owner = Me
        Me._CommandHolder.SmoothImages = False
        '
        'daldelorProgramService
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(696, 583)
        Me.Controls.Add(Me.ServicePriceGrid)
        Me.Controls.Add(Me.ServiceTree)
        Me.Controls.Add(Me.ProgramService_TabControl)
        Me.Controls.Add(Me.n_progserv_RealizeService_TechId)
        Me.Controls.Add(Me.c_progserv_Name)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.n_progserv_ServType_UniId)
        Me.Controls.Add(Me.Label8)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Log = True
        Me.LogFields = "progserv_Name"
        Me.Name = "daldelorProgramService"
        Me.Text = ""
        Me.TranIsolationLevel = System.Data.IsolationLevel.Serializable
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.n_progserv_ServType_UniId, 0)
        Me.Controls.SetChildIndex(Me.Label13, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.c_progserv_Name, 0)
        Me.Controls.SetChildIndex(Me.n_progserv_RealizeService_TechId, 0)
        Me.Controls.SetChildIndex(Me.ProgramService_TabControl, 0)
        Me.Controls.SetChildIndex(Me.ServiceTree, 0)
        Me.Controls.SetChildIndex(Me.ServicePriceGrid, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProgramService_TabControl.ResumeLayout(False)
        Me.ProgramService_TabPage.ResumeLayout(False)
        CType(Me.ProgramServiceDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NonGroupView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubGroupView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccomRoomTypeView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ServicePrice_TabPage.ResumeLayout(False)
        CType(Me.servprice_DateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServicePriceView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.servprice_DateTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SupplyPricePNL.ResumeLayout(False)
        CType(Me.n_servprice_SupplyPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_servprice_SupplyPriceCurrencyRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrencySupplyPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitTypeSupplyPrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BrokZoneNamePNL.ResumeLayout(False)
        Me.BrokeragePNL.ResumeLayout(False)
        CType(Me.n_servprice_Brokerage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BrokeragePercentPNL.ResumeLayout(False)
        CType(Me.n_servprice_BrokeragePercent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AgeLimitGB.ResumeLayout(False)
        CType(Me.n_servprice_AgeFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_servprice_AgeTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PricePercentPNL.ResumeLayout(False)
        CType(Me.servprice_PricePercent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StartDaysGB.ResumeLayout(False)
        Me.TripLengthGB.ResumeLayout(False)
        CType(Me.n_servprice_ExtensionFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_servprice_ExtensionTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PricePNL.ResumeLayout(False)
        CType(Me.UnitTypePrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_servprice_PriceGross, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrencyPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_servprice_Margin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_servprice_MarginPercent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_servprice_PriceVat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_servprice_PriceNet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RealizeServiceView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReferenceView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransportLineBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransportLineThere, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServicePriceGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._CommandHolder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
