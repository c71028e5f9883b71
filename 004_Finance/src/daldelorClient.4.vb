Imports System.Data.SqlClient
Imports C1.Win.C1Command
Imports C1.Win.C1Input

Partial Public Class daldelorClient
    Inherits CaltaVik.DataForm

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorClient))
        Me.client_Supplier = New System.Windows.Forms.CheckBox
        Me.client_Client = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.c_Client_TAXNumber = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.c_Client_code = New System.Windows.Forms.TextBox
        Me.c_client_Bankname = New System.Windows.Forms.TextBox
        Me.c_client_Name = New System.Windows.Forms.TextBox
        Me.l_Client_code = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.l_client_Name = New System.Windows.Forms.Label
        Me.client_Active = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ClientDS = New ClientDS
        Me.Label19 = New System.Windows.Forms.Label
        Me.c_client_KeepBookingClientCode = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.c_client_SupplierBookingCode = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.c_client_ClientBookingCode = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.client_Reseller = New System.Windows.Forms.CheckBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.client_Representation = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.client_ResellerAgent = New System.Windows.Forms.CheckBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.client_ResellerConsignee = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.client_OrganizerConsignee = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.client_OrganizerAgent = New System.Windows.Forms.CheckBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.client_Organizer = New System.Windows.Forms.CheckBox
        Me.l_inv_Country = New System.Windows.Forms.Label
        Me.client_User_TechId = New System.Windows.Forms.ComboBox
        Me.client_Office_TechId = New System.Windows.Forms.ComboBox
        Me.ClientDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.client_date = New C1.Win.C1Input.C1DateEdit
        Me.client_clienttype_UniId = New System.Windows.Forms.ComboBox
        Me.client_country_UniId = New System.Windows.Forms.ComboBox
        Me.ClientAvailGrid = New CaltaVik.AvailGrid
        Me.Label14 = New System.Windows.Forms.Label
        Me.client_client_TechId = New System.Windows.Forms.ComboBox
        Me.ClientView = New System.Data.DataView
        Me.c_Comment = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.c_client_ContactPhone = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.c_client_ContactName = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label16 = New System.Windows.Forms.Label
        Me.client_CustomDeadlineDays = New System.Windows.Forms.NumericUpDown
        Me.client_CustomDeadline = New System.Windows.Forms.CheckBox
        Me.c_client_PCC = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.c_client_airline_BSPCode = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.AgencyTypePanel = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.client_ResellerMixed = New System.Windows.Forms.CheckBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.client_OrganizerMixed = New System.Windows.Forms.CheckBox
        Me.BrokerageZoneBTN = New System.Windows.Forms.Button
        Me.TravelAgencyBTN = New System.Windows.Forms.Button
        Me.client_B2C = New System.Windows.Forms.CheckBox
        Me.client_B2B = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TravelAgencyMenu = New C1.Win.C1Command.C1ContextMenu
        Me.InsertInland_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.InsertInland_Command = New C1.Win.C1Command.C1Command
        Me.InsertForeign_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.InsertForeign_Command = New C1.Win.C1Command.C1Command
        Me.Passenger_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.Passenger_Command = New C1.Win.C1Command.C1Command
        Me.C1CommandLink1 = New C1.Win.C1Command.C1CommandLink
        Me.Airline_MenuItem = New C1.Win.C1Command.C1Command
        Me.Delete_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.Delete_Command = New C1.Win.C1Command.C1Command
        Me.InsertOrganizer_Command = New C1.Win.C1Command.C1Command
        Me.InsertReseller_Command = New C1.Win.C1Command.C1Command
        Me._CommandHolder = New C1.Win.C1Command.C1CommandHolder
        Me.OfficeCHB = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label24 = New System.Windows.Forms.Label
        Me.trag_UID = New System.Windows.Forms.TextBox
        Me.ClientRequiredFieldsDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand2 = New System.Data.SqlClient.SqlCommand
        Me.ClientRequiredFieldDS = New ClientRequiredFieldDS
        Me.Label27 = New System.Windows.Forms.Label
        Me.client_Guide = New System.Windows.Forms.TextBox
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.client_date, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.client_CustomDeadlineDays, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AgencyTypePanel.SuspendLayout()
        CType(Me._CommandHolder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.ClientRequiredFieldDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.ClientDS.istClient
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'client_Supplier
        '
        Me.client_Supplier.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "client_Supplier"))
        Me.client_Supplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ErrorProvider.SetIconAlignment(Me.client_Supplier, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.client_Supplier.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.client_Supplier.Location = New System.Drawing.Point(104, 8)
        Me.client_Supplier.Name = "client_Supplier"
        Me.client_Supplier.Size = New System.Drawing.Size(88, 16)
        Me.client_Supplier.TabIndex = 18
        Me.client_Supplier.Tag = ""
        Me.client_Supplier.Text = "Szállító"
        '
        'client_Client
        '
        Me.client_Client.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "client_Client"))
        Me.client_Client.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ErrorProvider.SetIconAlignment(Me.client_Client, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.client_Client.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.client_Client.Location = New System.Drawing.Point(24, 8)
        Me.client_Client.Name = "client_Client"
        Me.client_Client.Size = New System.Drawing.Size(72, 16)
        Me.client_Client.TabIndex = 16
        Me.client_Client.Tag = ""
        Me.client_Client.Text = "Vevő"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(368, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 16)
        Me.Label13.TabIndex = 723
        Me.Label13.Text = "Rögzítő:"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(368, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 16)
        Me.Label10.TabIndex = 722
        Me.Label10.Text = "Iroda:"
        '
        'c_Client_TAXNumber
        '
        Me.c_Client_TAXNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_Client_TAXNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "client_TAXNumber"))
        Me.c_Client_TAXNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_Client_TAXNumber.Location = New System.Drawing.Point(152, 32)
        Me.c_Client_TAXNumber.MaxLength = 50
        Me.c_Client_TAXNumber.Name = "c_Client_TAXNumber"
        Me.c_Client_TAXNumber.Size = New System.Drawing.Size(232, 20)
        Me.c_Client_TAXNumber.TabIndex = 8
        Me.c_Client_TAXNumber.Tag = "INPUT"
        Me.c_Client_TAXNumber.Text = ""
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(16, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 16)
        Me.Label7.TabIndex = 718
        Me.Label7.Text = "Adószám:"
        '
        'c_Client_code
        '
        Me.c_Client_code.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_Client_code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "client_Code"))
        Me.c_Client_code.Enabled = False
        Me.c_Client_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_Client_code.Location = New System.Drawing.Point(80, 48)
        Me.c_Client_code.MaxLength = 7
        Me.c_Client_code.Name = "c_Client_code"
        Me.c_Client_code.Size = New System.Drawing.Size(112, 20)
        Me.c_Client_code.TabIndex = 2
        Me.c_Client_code.Tag = "SEARCH"
        Me.c_Client_code.Text = ""
        '
        'c_client_Bankname
        '
        Me.c_client_Bankname.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_client_Bankname.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "client_BankName"))
        Me.c_client_Bankname.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_client_Bankname.Location = New System.Drawing.Point(152, 8)
        Me.c_client_Bankname.MaxLength = 50
        Me.c_client_Bankname.Name = "c_client_Bankname"
        Me.c_client_Bankname.Size = New System.Drawing.Size(232, 20)
        Me.c_client_Bankname.TabIndex = 7
        Me.c_client_Bankname.Tag = "INPUT"
        Me.c_client_Bankname.Text = "c_client_Bankname"
        '
        'c_client_Name
        '
        Me.c_client_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_client_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "client_Name"))
        Me.c_client_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.c_client_Name, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.c_client_Name.Location = New System.Drawing.Point(80, 8)
        Me.c_client_Name.MaxLength = 100
        Me.c_client_Name.Multiline = True
        Me.c_client_Name.Name = "c_client_Name"
        Me.c_client_Name.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.c_client_Name.Size = New System.Drawing.Size(248, 32)
        Me.c_client_Name.TabIndex = 1
        Me.c_client_Name.Tag = "INPUT-SEARCH"
        Me.c_client_Name.Text = ""
        '
        'l_Client_code
        '
        Me.l_Client_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.l_Client_code.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_Client_code.Location = New System.Drawing.Point(8, 51)
        Me.l_Client_code.Name = "l_Client_code"
        Me.l_Client_code.Size = New System.Drawing.Size(104, 16)
        Me.l_Client_code.TabIndex = 708
        Me.l_Client_code.Text = "Partnerkód:"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(16, 11)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 16)
        Me.Label11.TabIndex = 704
        Me.Label11.Text = "Bankszámlaszám:"
        '
        'l_client_Name
        '
        Me.l_client_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.l_client_Name.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_client_Name.Location = New System.Drawing.Point(8, 8)
        Me.l_client_Name.Name = "l_client_Name"
        Me.l_client_Name.Size = New System.Drawing.Size(48, 16)
        Me.l_client_Name.TabIndex = 701
        Me.l_client_Name.Text = "Név:"
        '
        'client_Active
        '
        Me.client_Active.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "client_Active"))
        Me.client_Active.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.client_Active.ForeColor = System.Drawing.Color.Red
        Me.client_Active.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.client_Active.Location = New System.Drawing.Point(24, 72)
        Me.client_Active.Name = "client_Active"
        Me.client_Active.Size = New System.Drawing.Size(56, 16)
        Me.client_Active.TabIndex = 17
        Me.client_Active.Tag = "INPUT"
        Me.client_Active.Text = "Tiltott"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(368, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.TabIndex = 699
        Me.Label5.Text = "Rögzítve:"
        '
        'ClientDS
        '
        Me.ClientDS.DataSetName = "ClientDS"
        Me.ClientDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'Label19
        '
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(8, 96)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(88, 16)
        Me.Label19.TabIndex = 734
        Me.Label19.Text = "Típus:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'c_client_KeepBookingClientCode
        '
        Me.c_client_KeepBookingClientCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_client_KeepBookingClientCode.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.c_client_KeepBookingClientCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "client_KeepBookingClientCode"))
        Me.c_client_KeepBookingClientCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_client_KeepBookingClientCode.Location = New System.Drawing.Point(152, 144)
        Me.c_client_KeepBookingClientCode.MaxLength = 20
        Me.c_client_KeepBookingClientCode.Name = "c_client_KeepBookingClientCode"
        Me.c_client_KeepBookingClientCode.Size = New System.Drawing.Size(200, 20)
        Me.c_client_KeepBookingClientCode.TabIndex = 9
        Me.c_client_KeepBookingClientCode.Tag = "INPUT"
        Me.c_client_KeepBookingClientCode.Text = ""
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(8, 147)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 16)
        Me.Label1.TabIndex = 736
        Me.Label1.Text = "Könyvelőprg partnerazon:"
        '
        'c_client_SupplierBookingCode
        '
        Me.c_client_SupplierBookingCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_client_SupplierBookingCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "client_SupplierBookingCode"))
        Me.c_client_SupplierBookingCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_client_SupplierBookingCode.Location = New System.Drawing.Point(152, 80)
        Me.c_client_SupplierBookingCode.MaxLength = 10
        Me.c_client_SupplierBookingCode.Name = "c_client_SupplierBookingCode"
        Me.c_client_SupplierBookingCode.Size = New System.Drawing.Size(232, 20)
        Me.c_client_SupplierBookingCode.TabIndex = 11
        Me.c_client_SupplierBookingCode.Tag = "INPUT"
        Me.c_client_SupplierBookingCode.Text = ""
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(16, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 16)
        Me.Label2.TabIndex = 738
        Me.Label2.Text = "Szállító főkönyvi szám:"
        '
        'c_client_ClientBookingCode
        '
        Me.c_client_ClientBookingCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_client_ClientBookingCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "client_ClientBookingCode"))
        Me.c_client_ClientBookingCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_client_ClientBookingCode.Location = New System.Drawing.Point(152, 56)
        Me.c_client_ClientBookingCode.MaxLength = 10
        Me.c_client_ClientBookingCode.Name = "c_client_ClientBookingCode"
        Me.c_client_ClientBookingCode.Size = New System.Drawing.Size(232, 20)
        Me.c_client_ClientBookingCode.TabIndex = 10
        Me.c_client_ClientBookingCode.Tag = "INPUT"
        Me.c_client_ClientBookingCode.Text = ""
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(16, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 16)
        Me.Label3.TabIndex = 740
        Me.Label3.Text = "Vevő főkönyvi szám:"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(40, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 16)
        Me.Label4.TabIndex = 743
        Me.Label4.Text = "Viszonteladó"
        '
        'client_Reseller
        '
        Me.client_Reseller.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "client_Reseller"))
        Me.client_Reseller.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ErrorProvider.SetIconAlignment(Me.client_Reseller, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.client_Reseller.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.client_Reseller.Location = New System.Drawing.Point(24, 64)
        Me.client_Reseller.Name = "client_Reseller"
        Me.client_Reseller.Size = New System.Drawing.Size(14, 16)
        Me.client_Reseller.TabIndex = 19
        Me.client_Reseller.Tag = "INPUT"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(40, 128)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(136, 16)
        Me.Label20.TabIndex = 755
        Me.Label20.Text = "Képviselet"
        '
        'client_Representation
        '
        Me.client_Representation.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "client_Representation"))
        Me.client_Representation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.client_Representation.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.client_Representation.Location = New System.Drawing.Point(24, 128)
        Me.client_Representation.Name = "client_Representation"
        Me.client_Representation.Size = New System.Drawing.Size(14, 16)
        Me.client_Representation.TabIndex = 25
        Me.client_Representation.Tag = "INPUT"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(56, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 16)
        Me.Label6.TabIndex = 757
        Me.Label6.Text = "ügynök"
        '
        'client_ResellerAgent
        '
        Me.client_ResellerAgent.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "client_ResellerAgent"))
        Me.client_ResellerAgent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.client_ResellerAgent.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.client_ResellerAgent.Location = New System.Drawing.Point(40, 80)
        Me.client_ResellerAgent.Name = "client_ResellerAgent"
        Me.client_ResellerAgent.Size = New System.Drawing.Size(14, 16)
        Me.client_ResellerAgent.TabIndex = 20
        Me.client_ResellerAgent.Tag = "INPUT"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(56, 96)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(128, 16)
        Me.Label12.TabIndex = 759
        Me.Label12.Text = "bizományos"
        '
        'client_ResellerConsignee
        '
        Me.client_ResellerConsignee.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "client_ResellerConsignee"))
        Me.client_ResellerConsignee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.client_ResellerConsignee.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.client_ResellerConsignee.Location = New System.Drawing.Point(40, 96)
        Me.client_ResellerConsignee.Name = "client_ResellerConsignee"
        Me.client_ResellerConsignee.Size = New System.Drawing.Size(14, 16)
        Me.client_ResellerConsignee.TabIndex = 21
        Me.client_ResellerConsignee.Tag = "INPUT"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(56, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 16)
        Me.Label8.TabIndex = 765
        Me.Label8.Text = "bizományos"
        '
        'client_OrganizerConsignee
        '
        Me.client_OrganizerConsignee.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "client_OrganizerConsignee"))
        Me.client_OrganizerConsignee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.client_OrganizerConsignee.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.client_OrganizerConsignee.Location = New System.Drawing.Point(40, 32)
        Me.client_OrganizerConsignee.Name = "client_OrganizerConsignee"
        Me.client_OrganizerConsignee.Size = New System.Drawing.Size(14, 16)
        Me.client_OrganizerConsignee.TabIndex = 24
        Me.client_OrganizerConsignee.Tag = "INPUT"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(56, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(128, 16)
        Me.Label9.TabIndex = 763
        Me.Label9.Text = "ügynök"
        '
        'client_OrganizerAgent
        '
        Me.client_OrganizerAgent.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "client_OrganizerAgent"))
        Me.client_OrganizerAgent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.client_OrganizerAgent.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.client_OrganizerAgent.Location = New System.Drawing.Point(40, 16)
        Me.client_OrganizerAgent.Name = "client_OrganizerAgent"
        Me.client_OrganizerAgent.Size = New System.Drawing.Size(14, 16)
        Me.client_OrganizerAgent.TabIndex = 23
        Me.client_OrganizerAgent.Tag = "INPUT"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(40, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(128, 16)
        Me.Label15.TabIndex = 761
        Me.Label15.Text = "Szervező"
        '
        'client_Organizer
        '
        Me.client_Organizer.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "client_Organizer"))
        Me.client_Organizer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ErrorProvider.SetIconAlignment(Me.client_Organizer, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.client_Organizer.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.client_Organizer.Location = New System.Drawing.Point(24, 0)
        Me.client_Organizer.Name = "client_Organizer"
        Me.client_Organizer.Size = New System.Drawing.Size(14, 16)
        Me.client_Organizer.TabIndex = 22
        Me.client_Organizer.Tag = "INPUT"
        '
        'l_inv_Country
        '
        Me.l_inv_Country.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_inv_Country.Location = New System.Drawing.Point(8, 72)
        Me.l_inv_Country.Name = "l_inv_Country"
        Me.l_inv_Country.Size = New System.Drawing.Size(56, 16)
        Me.l_inv_Country.TabIndex = 769
        Me.l_inv_Country.Text = "Ország:"
        Me.l_inv_Country.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'client_User_TechId
        '
        Me.client_User_TechId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.client_User_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "client_office_TechId"))
        Me.client_User_TechId.DataSource = Me.ClientDS.istOffice
        Me.client_User_TechId.DisplayMember = "office_Name"
        Me.client_User_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.client_User_TechId.Enabled = False
        Me.client_User_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.client_User_TechId.ItemHeight = 13
        Me.client_User_TechId.Location = New System.Drawing.Point(424, 8)
        Me.client_User_TechId.Name = "client_User_TechId"
        Me.client_User_TechId.Size = New System.Drawing.Size(184, 21)
        Me.client_User_TechId.TabIndex = 13
        Me.client_User_TechId.TabStop = False
        Me.client_User_TechId.ValueMember = "office_TechId"
        '
        'client_Office_TechId
        '
        Me.client_Office_TechId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.client_Office_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "client_user_TechId"))
        Me.client_Office_TechId.DataSource = Me.ClientDS.istUser
        Me.client_Office_TechId.DisplayMember = "user_Name"
        Me.client_Office_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.client_Office_TechId.Enabled = False
        Me.client_Office_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.client_Office_TechId.ItemHeight = 13
        Me.client_Office_TechId.Location = New System.Drawing.Point(424, 32)
        Me.client_Office_TechId.Name = "client_Office_TechId"
        Me.client_Office_TechId.Size = New System.Drawing.Size(184, 21)
        Me.client_Office_TechId.TabIndex = 14
        Me.client_Office_TechId.TabStop = False
        Me.client_Office_TechId.ValueMember = "user_TechId"
        '
        'ClientDA
        '
        Me.ClientDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.ClientDA.InsertCommand = Me.SqlInsertCommand1
        Me.ClientDA.SelectCommand = Me.SqlSelectCommand1
        Me.ClientDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istClient", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("client_UniId", "client_UniId"), New System.Data.Common.DataColumnMapping("client_TechId", "client_TechId"), New System.Data.Common.DataColumnMapping("client_SysActive", "client_SysActive"), New System.Data.Common.DataColumnMapping("client_office_TechId", "client_office_TechId"), New System.Data.Common.DataColumnMapping("client_user_TechId", "client_user_TechId"), New System.Data.Common.DataColumnMapping("client_clienttype_UniId", "client_clienttype_UniId"), New System.Data.Common.DataColumnMapping("client_country_UniId", "client_country_UniId"), New System.Data.Common.DataColumnMapping("client_Name", "client_Name"), New System.Data.Common.DataColumnMapping("client_CompressedName", "client_CompressedName"), New System.Data.Common.DataColumnMapping("client_Code", "client_Code"), New System.Data.Common.DataColumnMapping("client_Date", "client_Date"), New System.Data.Common.DataColumnMapping("client_KeepBookingClientCode", "client_KeepBookingClientCode"), New System.Data.Common.DataColumnMapping("client_Active", "client_Active"), New System.Data.Common.DataColumnMapping("client_TAXNumber", "client_TAXNumber"), New System.Data.Common.DataColumnMapping("client_BankName", "client_BankName"), New System.Data.Common.DataColumnMapping("client_Client", "client_Client"), New System.Data.Common.DataColumnMapping("client_Supplier", "client_Supplier"), New System.Data.Common.DataColumnMapping("client_ClientBookingCode", "client_ClientBookingCode"), New System.Data.Common.DataColumnMapping("client_SupplierBookingCode", "client_SupplierBookingCode"), New System.Data.Common.DataColumnMapping("client_Organizer", "client_Organizer"), New System.Data.Common.DataColumnMapping("client_Reseller", "client_Reseller"), New System.Data.Common.DataColumnMapping("client_OrganizerAgent", "client_OrganizerAgent"), New System.Data.Common.DataColumnMapping("client_OrganizerConsignee", "client_OrganizerConsignee"), New System.Data.Common.DataColumnMapping("client_ResellerAgent", "client_ResellerAgent"), New System.Data.Common.DataColumnMapping("client_ResellerConsignee", "client_ResellerConsignee"), New System.Data.Common.DataColumnMapping("client_Representation", "client_Representation"), New System.Data.Common.DataColumnMapping("client_ContactName", "client_ContactName"), New System.Data.Common.DataColumnMapping("client_ContactPhone", "client_ContactPhone")})})
        Me.ClientDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istClientSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_client_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "client_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istClientSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_TechId", System.Data.SqlDbType.Int, 4, "client_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_SysActive", System.Data.SqlDbType.Bit, 1, "client_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_office_TechId", System.Data.SqlDbType.Int, 4, "client_office_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_user_TechId", System.Data.SqlDbType.Int, 4, "client_user_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_clienttype_UniId", System.Data.SqlDbType.Int, 4, "client_clienttype_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_country_UniId", System.Data.SqlDbType.Int, 4, "client_country_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_Name", System.Data.SqlDbType.NVarChar, 100, "client_Name"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_CompressedName", System.Data.SqlDbType.NVarChar, 100, "client_CompressedName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_Code", System.Data.SqlDbType.NVarChar, 10, "client_Code"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_Date", System.Data.SqlDbType.DateTime, 8, "client_Date"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_KeepBookingClientCode", System.Data.SqlDbType.NVarChar, 20, "client_KeepBookingClientCode"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_Active", System.Data.SqlDbType.Bit, 1, "client_Active"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_TAXNumber", System.Data.SqlDbType.NVarChar, 50, "client_TAXNumber"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_BankName", System.Data.SqlDbType.NVarChar, 50, "client_BankName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_Client", System.Data.SqlDbType.Bit, 1, "client_Client"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_Supplier", System.Data.SqlDbType.Bit, 1, "client_Supplier"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_ClientBookingCode", System.Data.SqlDbType.NVarChar, 10, "client_ClientBookingCode"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_SupplierBookingCode", System.Data.SqlDbType.NVarChar, 10, "client_SupplierBookingCode"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_Organizer", System.Data.SqlDbType.Bit, 1, "client_Organizer"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_Reseller", System.Data.SqlDbType.Bit, 1, "client_Reseller"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_OrganizerAgent", System.Data.SqlDbType.Bit, 1, "client_OrganizerAgent"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_OrganizerConsignee", System.Data.SqlDbType.Bit, 1, "client_OrganizerConsignee"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_ResellerAgent", System.Data.SqlDbType.Bit, 1, "client_ResellerAgent"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_ResellerConsignee", System.Data.SqlDbType.Bit, 1, "client_ResellerConsignee"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_Representation", System.Data.SqlDbType.Bit, 1, "client_Representation"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_client_TechId", System.Data.SqlDbType.Int, 4, "client_client_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_Comment", System.Data.SqlDbType.NVarChar, 1000, "client_Comment"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_trag_UniId", System.Data.SqlDbType.Int, 4, "client_trag_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_B2C", System.Data.SqlDbType.Int, 4, "client_B2C"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_B2B", System.Data.SqlDbType.Int, 4, "client_B2B"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_OrganizerMixed", System.Data.SqlDbType.Bit, 1, "client_OrganizerMixed"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_ResellerMixed", System.Data.SqlDbType.Bit, 1, "client_ResellerMixed"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_ContactName", System.Data.SqlDbType.NVarChar, 200, "client_ContactName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_ContactPhone", System.Data.SqlDbType.NVarChar, 100, "client_ContactPhone"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_Delivered", System.Data.SqlDbType.Bit, 1, "client_Delivered"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_airline_BSPCode", System.Data.SqlDbType.NVarChar, 3, "client_airline_BSPCode"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_PCC", System.Data.SqlDbType.NVarChar, 10, "client_PCC"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_CustomDeadline", System.Data.SqlDbType.Bit, 1, "client_CustomDeadline"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_CustomDeadlineDays", System.Data.SqlDbType.Int, 4, "client_CustomDeadlineDays"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_Guide", System.Data.SqlDbType.NVarChar, 100, "client_Guide"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_airline_UniId", System.Data.SqlDbType.Int, 4, "client_airline_UniId"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istClientSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MaxRowsInPage", System.Data.SqlDbType.Int, 4))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CurrentPage", System.Data.SqlDbType.Int, 4))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ClientType", System.Data.SqlDbType.Int))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@FilterSQL", System.Data.SqlDbType.NVarChar, 300))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istClientSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_TechId", System.Data.SqlDbType.Int, 4, "client_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_SysActive", System.Data.SqlDbType.Bit, 1, "client_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_office_TechId", System.Data.SqlDbType.Int, 4, "client_office_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_user_TechId", System.Data.SqlDbType.Int, 4, "client_user_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_clienttype_UniId", System.Data.SqlDbType.Int, 4, "client_clienttype_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_country_UniId", System.Data.SqlDbType.Int, 4, "client_country_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_Name", System.Data.SqlDbType.NVarChar, 100, "client_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_CompressedName", System.Data.SqlDbType.NVarChar, 100, "client_CompressedName"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_Code", System.Data.SqlDbType.NVarChar, 10, "client_Code"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_Date", System.Data.SqlDbType.DateTime, 8, "client_Date"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_KeepBookingClientCode", System.Data.SqlDbType.NVarChar, 20, "client_KeepBookingClientCode"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_Active", System.Data.SqlDbType.Bit, 1, "client_Active"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_TAXNumber", System.Data.SqlDbType.NVarChar, 50, "client_TAXNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_BankName", System.Data.SqlDbType.NVarChar, 50, "client_BankName"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_Client", System.Data.SqlDbType.Bit, 1, "client_Client"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_Supplier", System.Data.SqlDbType.Bit, 1, "client_Supplier"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_ClientBookingCode", System.Data.SqlDbType.NVarChar, 10, "client_ClientBookingCode"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_SupplierBookingCode", System.Data.SqlDbType.NVarChar, 10, "client_SupplierBookingCode"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_Organizer", System.Data.SqlDbType.Bit, 1, "client_Organizer"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_Reseller", System.Data.SqlDbType.Bit, 1, "client_Reseller"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_OrganizerAgent", System.Data.SqlDbType.Bit, 1, "client_OrganizerAgent"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_OrganizerConsignee", System.Data.SqlDbType.Bit, 1, "client_OrganizerConsignee"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_ResellerAgent", System.Data.SqlDbType.Bit, 1, "client_ResellerAgent"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_ResellerConsignee", System.Data.SqlDbType.Bit, 1, "client_ResellerConsignee"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_Representation", System.Data.SqlDbType.Bit, 1, "client_Representation"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_client_UniId", System.Data.SqlDbType.Int, 4, "client_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_UniId", System.Data.SqlDbType.Int, 4, "client_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_client_TechId", System.Data.SqlDbType.Int, 4, "client_client_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_Comment", System.Data.SqlDbType.NVarChar, 1000, "client_Comment"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_trag_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "client_trag_UniId", System.Data.DataRowVersion.Current, ""))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_B2C", System.Data.SqlDbType.Int, 4, "client_B2C"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_B2B", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "client_B2B", System.Data.DataRowVersion.Current, ""))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_OrganizerMixed", System.Data.SqlDbType.Bit, 1, "client_OrganizerMixed"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_ResellerMIxed", System.Data.SqlDbType.Bit, 1, "client_ResellerMIxed"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_ContactName", System.Data.SqlDbType.NVarChar, 200, "client_ContactName"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_ContactPhone", System.Data.SqlDbType.NVarChar, 100, "client_ContactPhone"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_Delivered", System.Data.SqlDbType.Bit, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "client_Delivered", System.Data.DataRowVersion.Current, ""))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_airline_BSPCode", System.Data.SqlDbType.NVarChar, 3, "client_airline_BSPCode"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_PCC", System.Data.SqlDbType.NVarChar, 10, "client_PCC"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_CustomDeadline", System.Data.SqlDbType.Bit, 1, "client_CustomDeadline"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_CustomDeadlineDays", System.Data.SqlDbType.Int, 4, "client_CustomDeadlineDays"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_Guide", System.Data.SqlDbType.NVarChar, 100, "client_Guide"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_airline_UniId", System.Data.SqlDbType.Int, 4, "client_airline_UniId"))
        '
        'client_date
        '
        Me.client_date.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.client_date.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.client_date.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "client_Date"))
        Me.client_date.Enabled = False
        Me.client_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.client_date.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.client_date.Location = New System.Drawing.Point(424, 56)
        Me.client_date.Name = "client_date"
        Me.client_date.Size = New System.Drawing.Size(184, 20)
        Me.client_date.TabIndex = 15
        Me.client_date.Tag = Nothing
        Me.client_date.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'client_clienttype_UniId
        '
        Me.client_clienttype_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.client_clienttype_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "client_clienttype_UniId"))
        Me.client_clienttype_UniId.DataSource = Me.ClientDS.istClientType
        Me.client_clienttype_UniId.DisplayMember = "clienttype_Name"
        Me.client_clienttype_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.client_clienttype_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.client_clienttype_UniId.ItemHeight = 13
        Me.client_clienttype_UniId.Location = New System.Drawing.Point(80, 96)
        Me.client_clienttype_UniId.Name = "client_clienttype_UniId"
        Me.client_clienttype_UniId.Size = New System.Drawing.Size(272, 21)
        Me.client_clienttype_UniId.TabIndex = 4
        Me.client_clienttype_UniId.Tag = "INPUT"
        Me.client_clienttype_UniId.ValueMember = "clienttype_UniId"
        '
        'client_country_UniId
        '
        Me.client_country_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.client_country_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "client_country_UniId"))
        Me.client_country_UniId.DataSource = Me.ClientDS.istCountry
        Me.client_country_UniId.DisplayMember = "country_NameHun"
        Me.client_country_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.client_country_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.client_country_UniId.ItemHeight = 13
        Me.client_country_UniId.Location = New System.Drawing.Point(80, 72)
        Me.client_country_UniId.Name = "client_country_UniId"
        Me.client_country_UniId.Size = New System.Drawing.Size(272, 21)
        Me.client_country_UniId.TabIndex = 3
        Me.client_country_UniId.Tag = "INPUT"
        Me.client_country_UniId.ValueMember = "country_UniId"
        '
        'ClientAvailGrid
        '
        Me.ClientAvailGrid.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientAvailGrid.AvailGridType = CaltaVik.Enums.AvailGridType.AvailGrid
        Me.ClientAvailGrid.BackColor = System.Drawing.SystemColors.Control
        Me.ClientAvailGrid.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(168, Byte), Integer))
        Me.ClientAvailGrid.CityTable = "istCity"
        Me.ClientAvailGrid.ControlsBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ClientAvailGrid.ControlsForeColor = System.Drawing.Color.Black
        Me.ClientAvailGrid.CountryTable = "istCountry"
        Me.ClientAvailGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientAvailGrid.ForeignId = 0
        Me.ClientAvailGrid.ForeignTable = "istClient"
        Me.ClientAvailGrid.GridLineColor = System.Drawing.SystemColors.Control
        Me.ClientAvailGrid.HeaderBackColor = System.Drawing.SystemColors.Control
        Me.ClientAvailGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ErrorProvider.SetIconPadding(Me.ClientAvailGrid, -240)
        Me.ClientAvailGrid.LinkColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(168, Byte), Integer))
        Me.ClientAvailGrid.Location = New System.Drawing.Point(0, 0)
        Me.ClientAvailGrid.Name = "ClientAvailGrid"
        Me.ClientAvailGrid.ParentDataForm = Me
        Me.ClientAvailGrid.ReadOnly = False
        Me.ClientAvailGrid.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(168, Byte), Integer))
        Me.ClientAvailGrid.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ClientAvailGrid.Size = New System.Drawing.Size(472, 238)
        Me.ClientAvailGrid.TabIndex = 6
        '
        'Label14
        '
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(8, 120)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 24)
        Me.Label14.TabIndex = 770
        Me.Label14.Text = "Kapcsolódó partner:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'client_client_TechId
        '
        Me.client_client_TechId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.client_client_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "client_client_TechId"))
        Me.client_client_TechId.DataSource = Me.ClientView
        Me.client_client_TechId.DisplayMember = "client_Name"
        Me.client_client_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.client_client_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.client_client_TechId.ItemHeight = 13
        Me.client_client_TechId.Location = New System.Drawing.Point(80, 120)
        Me.client_client_TechId.Name = "client_client_TechId"
        Me.client_client_TechId.Size = New System.Drawing.Size(272, 21)
        Me.client_client_TechId.TabIndex = 5
        Me.client_client_TechId.Tag = "INPUT"
        Me.client_client_TechId.ValueMember = "client_TechId"
        '
        'ClientView
        '
        Me.ClientView.Table = Me.ClientDS.istClientRef
        '
        'c_Comment
        '
        Me.c_Comment.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_Comment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "client_Comment"))
        Me.c_Comment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_Comment.Location = New System.Drawing.Point(152, 104)
        Me.c_Comment.MaxLength = 1000
        Me.c_Comment.Multiline = True
        Me.c_Comment.Name = "c_Comment"
        Me.c_Comment.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.c_Comment.Size = New System.Drawing.Size(312, 80)
        Me.c_Comment.TabIndex = 12
        Me.c_Comment.Tag = "INPUT"
        Me.c_Comment.Text = ""
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(16, 107)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(192, 16)
        Me.Label17.TabIndex = 773
        Me.Label17.Tag = "Bemerkung"
        Me.Label17.Text = "Megjegyzés"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.ItemSize = New System.Drawing.Size(46, 18)
        Me.TabControl1.Location = New System.Drawing.Point(8, 192)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(480, 264)
        Me.TabControl1.TabIndex = 774
        Me.TabControl1.Tag = "CONTAINER"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ClientAvailGrid)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(472, 238)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Tag = "CONTAINER"
        Me.TabPage2.Text = "Elérhetőségek"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.c_client_ContactPhone)
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.c_client_ContactName)
        Me.TabPage3.Controls.Add(Me.Label22)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(472, 238)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Tag = "CONTAINER"
        Me.TabPage3.Text = "Számlázási adatok"
        '
        'c_client_ContactPhone
        '
        Me.c_client_ContactPhone.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_client_ContactPhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "client_ContactPhone"))
        Me.c_client_ContactPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_client_ContactPhone.Location = New System.Drawing.Point(152, 40)
        Me.c_client_ContactPhone.MaxLength = 50
        Me.c_client_ContactPhone.Name = "c_client_ContactPhone"
        Me.c_client_ContactPhone.Size = New System.Drawing.Size(232, 20)
        Me.c_client_ContactPhone.TabIndex = 707
        Me.c_client_ContactPhone.Tag = "INPUT"
        Me.c_client_ContactPhone.Text = ""
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(16, 40)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(128, 16)
        Me.Label23.TabIndex = 708
        Me.Label23.Text = "Telefonszám:"
        '
        'c_client_ContactName
        '
        Me.c_client_ContactName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_client_ContactName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "client_ContactName"))
        Me.c_client_ContactName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_client_ContactName.Location = New System.Drawing.Point(152, 16)
        Me.c_client_ContactName.MaxLength = 50
        Me.c_client_ContactName.Name = "c_client_ContactName"
        Me.c_client_ContactName.Size = New System.Drawing.Size(232, 20)
        Me.c_client_ContactName.TabIndex = 705
        Me.c_client_ContactName.Tag = "INPUT"
        Me.c_client_ContactName.Text = "c_client_ContactName"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(16, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(128, 16)
        Me.Label22.TabIndex = 706
        Me.Label22.Text = "Számlázási név:"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.client_CustomDeadlineDays)
        Me.TabPage1.Controls.Add(Me.client_CustomDeadline)
        Me.TabPage1.Controls.Add(Me.c_client_PCC)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.c_client_airline_BSPCode)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.c_client_SupplierBookingCode)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.c_client_ClientBookingCode)
        Me.TabPage1.Controls.Add(Me.c_Client_TAXNumber)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.c_client_Bankname)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.c_Comment)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(472, 238)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "CONTAINER"
        Me.TabPage1.Text = "Adatok"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(200, 211)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(32, 16)
        Me.Label16.TabIndex = 780
        Me.Label16.Text = "nap"
        '
        'client_CustomDeadlineDays
        '
        Me.client_CustomDeadlineDays.BackColor = System.Drawing.Color.LightYellow
        Me.client_CustomDeadlineDays.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "client_CustomDeadlineDays"))
        Me.client_CustomDeadlineDays.Enabled = False
        Me.client_CustomDeadlineDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.client_CustomDeadlineDays.Location = New System.Drawing.Point(152, 208)
        Me.client_CustomDeadlineDays.Name = "client_CustomDeadlineDays"
        Me.client_CustomDeadlineDays.Size = New System.Drawing.Size(48, 20)
        Me.client_CustomDeadlineDays.TabIndex = 779
        Me.client_CustomDeadlineDays.Tag = "INPUT"
        Me.client_CustomDeadlineDays.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'client_CustomDeadline
        '
        Me.client_CustomDeadline.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "client_CustomDeadline"))
        Me.client_CustomDeadline.Enabled = False
        Me.client_CustomDeadline.Location = New System.Drawing.Point(16, 210)
        Me.client_CustomDeadline.Name = "client_CustomDeadline"
        Me.client_CustomDeadline.Size = New System.Drawing.Size(168, 16)
        Me.client_CustomDeadline.TabIndex = 778
        Me.client_CustomDeadline.Tag = "INPUT"
        Me.client_CustomDeadline.Text = "Egyéni fiz. határidő:"
        '
        'c_client_PCC
        '
        Me.c_client_PCC.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_client_PCC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "client_PCC"))
        Me.c_client_PCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c_client_PCC.Location = New System.Drawing.Point(384, 184)
        Me.c_client_PCC.MaxLength = 10
        Me.c_client_PCC.Name = "c_client_PCC"
        Me.c_client_PCC.Size = New System.Drawing.Size(80, 20)
        Me.c_client_PCC.TabIndex = 777
        Me.c_client_PCC.Tag = "INPUT-SEARCH"
        Me.c_client_PCC.Text = "c_client_PCC"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(272, 187)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 16)
        Me.Label26.TabIndex = 776
        Me.Label26.Text = "Galileo PCC:"
        '
        'c_client_airline_BSPCode
        '
        Me.c_client_airline_BSPCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_client_airline_BSPCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "client_airline_BSPCode"))
        Me.c_client_airline_BSPCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c_client_airline_BSPCode.Location = New System.Drawing.Point(152, 184)
        Me.c_client_airline_BSPCode.MaxLength = 3
        Me.c_client_airline_BSPCode.Name = "c_client_airline_BSPCode"
        Me.c_client_airline_BSPCode.Size = New System.Drawing.Size(48, 20)
        Me.c_client_airline_BSPCode.TabIndex = 775
        Me.c_client_airline_BSPCode.Tag = "INPUT"
        Me.c_client_airline_BSPCode.Text = "c_client_airline_BSPCode"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(16, 187)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(94, 16)
        Me.Label25.TabIndex = 774
        Me.Label25.Text = "Légitársaság kód:"
        '
        'AgencyTypePanel
        '
        Me.AgencyTypePanel.Controls.Add(Me.Label21)
        Me.AgencyTypePanel.Controls.Add(Me.client_ResellerMixed)
        Me.AgencyTypePanel.Controls.Add(Me.Label18)
        Me.AgencyTypePanel.Controls.Add(Me.client_OrganizerMixed)
        Me.AgencyTypePanel.Controls.Add(Me.client_ResellerAgent)
        Me.AgencyTypePanel.Controls.Add(Me.Label4)
        Me.AgencyTypePanel.Controls.Add(Me.client_Reseller)
        Me.AgencyTypePanel.Controls.Add(Me.Label20)
        Me.AgencyTypePanel.Controls.Add(Me.client_Representation)
        Me.AgencyTypePanel.Controls.Add(Me.Label6)
        Me.AgencyTypePanel.Controls.Add(Me.Label12)
        Me.AgencyTypePanel.Controls.Add(Me.client_ResellerConsignee)
        Me.AgencyTypePanel.Controls.Add(Me.Label8)
        Me.AgencyTypePanel.Controls.Add(Me.client_OrganizerConsignee)
        Me.AgencyTypePanel.Controls.Add(Me.Label9)
        Me.AgencyTypePanel.Controls.Add(Me.client_OrganizerAgent)
        Me.AgencyTypePanel.Controls.Add(Me.client_Organizer)
        Me.AgencyTypePanel.Controls.Add(Me.Label15)
        Me.AgencyTypePanel.Location = New System.Drawing.Point(488, 216)
        Me.AgencyTypePanel.Name = "AgencyTypePanel"
        Me.AgencyTypePanel.Size = New System.Drawing.Size(128, 147)
        Me.AgencyTypePanel.TabIndex = 782
        Me.AgencyTypePanel.Tag = "CONTAINER"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(56, 112)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(128, 16)
        Me.Label21.TabIndex = 769
        Me.Label21.Text = "vegyes"
        '
        'client_ResellerMixed
        '
        Me.client_ResellerMixed.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "client_ResellerMixed"))
        Me.client_ResellerMixed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.client_ResellerMixed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.client_ResellerMixed.Location = New System.Drawing.Point(40, 112)
        Me.client_ResellerMixed.Name = "client_ResellerMixed"
        Me.client_ResellerMixed.Size = New System.Drawing.Size(14, 16)
        Me.client_ResellerMixed.TabIndex = 768
        Me.client_ResellerMixed.Tag = "INPUT"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(56, 48)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(128, 16)
        Me.Label18.TabIndex = 767
        Me.Label18.Text = "vegyes"
        '
        'client_OrganizerMixed
        '
        Me.client_OrganizerMixed.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "client_OrganizerMixed"))
        Me.client_OrganizerMixed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.client_OrganizerMixed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.client_OrganizerMixed.Location = New System.Drawing.Point(40, 48)
        Me.client_OrganizerMixed.Name = "client_OrganizerMixed"
        Me.client_OrganizerMixed.Size = New System.Drawing.Size(14, 16)
        Me.client_OrganizerMixed.TabIndex = 766
        Me.client_OrganizerMixed.Tag = "INPUT"
        '
        'BrokerageZoneBTN
        '
        Me.BrokerageZoneBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BrokerageZoneBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BrokerageZoneBTN.Location = New System.Drawing.Point(504, 392)
        Me.BrokerageZoneBTN.Name = "BrokerageZoneBTN"
        Me.BrokerageZoneBTN.Size = New System.Drawing.Size(104, 23)
        Me.BrokerageZoneBTN.TabIndex = 782
        Me.BrokerageZoneBTN.Tag = "CONTROL"
        Me.BrokerageZoneBTN.Text = "Jutaléksávok"
        '
        'TravelAgencyBTN
        '
        Me.TravelAgencyBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TravelAgencyBTN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TravelAgencyBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TravelAgencyBTN.Location = New System.Drawing.Point(328, 8)
        Me.TravelAgencyBTN.Name = "TravelAgencyBTN"
        Me.TravelAgencyBTN.Size = New System.Drawing.Size(24, 20)
        Me.TravelAgencyBTN.TabIndex = 777
        Me.TravelAgencyBTN.Tag = "INPUT"
        Me.TravelAgencyBTN.Text = "..."
        '
        'client_B2C
        '
        Me.client_B2C.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "client_B2C"))
        Me.client_B2C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ErrorProvider.SetIconAlignment(Me.client_B2C, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.client_B2C.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.client_B2C.Location = New System.Drawing.Point(104, 48)
        Me.client_B2C.Name = "client_B2C"
        Me.client_B2C.Size = New System.Drawing.Size(88, 16)
        Me.client_B2C.TabIndex = 778
        Me.client_B2C.Tag = "INPUT"
        Me.client_B2C.Text = "B2C"
        '
        'client_B2B
        '
        Me.client_B2B.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "client_B2B"))
        Me.client_B2B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ErrorProvider.SetIconAlignment(Me.client_B2B, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.client_B2B.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.client_B2B.Location = New System.Drawing.Point(24, 48)
        Me.client_B2B.Name = "client_B2B"
        Me.client_B2B.Size = New System.Drawing.Size(88, 16)
        Me.client_B2B.TabIndex = 779
        Me.client_B2B.Tag = "INPUT"
        Me.client_B2B.Text = "B2B"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(24, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(160, 8)
        Me.GroupBox1.TabIndex = 780
        Me.GroupBox1.TabStop = False
        '
        'TravelAgencyMenu
        '
        Me.TravelAgencyMenu.CommandLinks.AddRange(New C1.Win.C1Command.C1CommandLink() {Me.InsertInland_MenuItem, Me.InsertForeign_MenuItem, Me.Passenger_MenuItem, Me.C1CommandLink1, Me.Delete_MenuItem})
        Me.TravelAgencyMenu.Name = "TravelAgencyMenu"
        '
        'InsertInland_MenuItem
        '
        Me.InsertInland_MenuItem.Command = Me.InsertInland_Command
        Me.InsertInland_MenuItem.Text = "Belföldi irodák"
        '
        'InsertInland_Command
        '
        Me.InsertInland_Command.Name = "InsertInland_Command"
        '
        'InsertForeign_MenuItem
        '
        Me.InsertForeign_MenuItem.Command = Me.InsertForeign_Command
        Me.InsertForeign_MenuItem.Text = "Külföldi irodák"
        '
        'InsertForeign_Command
        '
        Me.InsertForeign_Command.Name = "InsertForeign_Command"
        '
        'Passenger_MenuItem
        '
        Me.Passenger_MenuItem.Command = Me.Passenger_Command
        '
        'Passenger_Command
        '
        Me.Passenger_Command.Name = "Passenger_Command"
        Me.Passenger_Command.Text = "Utasok"
        '
        'C1CommandLink1
        '
        Me.C1CommandLink1.Command = Me.Airline_MenuItem
        '
        'Airline_MenuItem
        '
        Me.Airline_MenuItem.Name = "Airline_MenuItem"
        Me.Airline_MenuItem.Text = "Légitársaságok"
        '
        'Delete_MenuItem
        '
        Me.Delete_MenuItem.Command = Me.Delete_Command
        Me.Delete_MenuItem.Delimiter = True
        Me.Delete_MenuItem.Text = "Törlés"
        '
        'Delete_Command
        '
        Me.Delete_Command.ImageIndex = 10
        Me.Delete_Command.Name = "Delete_Command"
        Me.Delete_Command.Text = "Törlés"
        '
        'InsertOrganizer_Command
        '
        Me.InsertOrganizer_Command.ImageIndex = 9
        Me.InsertOrganizer_Command.Name = "InsertOrganizer_Command"
        Me.InsertOrganizer_Command.Text = "Beszúrás"
        '
        'InsertReseller_Command
        '
        Me.InsertReseller_Command.Name = "InsertReseller_Command"
        Me.InsertReseller_Command.Text = "Szervező irodák"
        '
        '_CommandHolder
        '
        Me._CommandHolder.Commands.Add(Me.TravelAgencyMenu)
        Me._CommandHolder.Commands.Add(Me.InsertOrganizer_Command)
        Me._CommandHolder.Commands.Add(Me.Delete_Command)
        Me._CommandHolder.Commands.Add(Me.InsertReseller_Command)
        Me._CommandHolder.Commands.Add(Me.Passenger_Command)
        Me._CommandHolder.Commands.Add(Me.InsertInland_Command)
        Me._CommandHolder.Commands.Add(Me.InsertForeign_Command)
        Me._CommandHolder.Commands.Add(Me.Airline_MenuItem)
        Me._CommandHolder.ImageList = Me.ImageList
        Me._CommandHolder.Owner = Me
        Me._CommandHolder.SmoothImages = False
        '
        'OfficeCHB
        '
        Me.OfficeCHB.Enabled = False
        Me.OfficeCHB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OfficeCHB.Location = New System.Drawing.Point(104, 72)
        Me.OfficeCHB.Name = "OfficeCHB"
        Me.OfficeCHB.Size = New System.Drawing.Size(136, 16)
        Me.OfficeCHB.TabIndex = 781
        Me.OfficeCHB.Text = "Utazási iroda"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.client_B2C)
        Me.Panel1.Controls.Add(Me.client_B2B)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.client_Client)
        Me.Panel1.Controls.Add(Me.client_Supplier)
        Me.Panel1.Controls.Add(Me.client_Active)
        Me.Panel1.Controls.Add(Me.OfficeCHB)
        Me.Panel1.Location = New System.Drawing.Point(400, 80)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(208, 96)
        Me.Panel1.TabIndex = 782
        Me.Panel1.Tag = "CONTAINER"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(200, 51)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(104, 16)
        Me.Label24.TabIndex = 783
        Me.Label24.Text = "Iroda kód:"
        '
        'trag_UID
        '
        Me.trag_UID.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.trag_UID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "trag_UID"))
        Me.trag_UID.Enabled = False
        Me.trag_UID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.trag_UID.Location = New System.Drawing.Point(264, 48)
        Me.trag_UID.MaxLength = 6
        Me.trag_UID.Name = "trag_UID"
        Me.trag_UID.Size = New System.Drawing.Size(88, 20)
        Me.trag_UID.TabIndex = 784
        Me.trag_UID.Tag = ""
        Me.trag_UID.Text = "trag_UID"
        '
        'ClientRequiredFieldsDA
        '
        Me.ClientRequiredFieldsDA.DeleteCommand = Me.SqlDeleteCommand2
        Me.ClientRequiredFieldsDA.InsertCommand = Me.SqlInsertCommand2
        Me.ClientRequiredFieldsDA.SelectCommand = Me.SqlSelectCommand2
        Me.ClientRequiredFieldsDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istClientRequiredField", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("clientreqfield_UniId", "clientreqfield_UniId"), New System.Data.Common.DataColumnMapping("clientreqfield_SysActive", "clientreqfield_SysActive"), New System.Data.Common.DataColumnMapping("clientreqfield_Name", "clientreqfield_Name"), New System.Data.Common.DataColumnMapping("clientreqfield_Value", "clientreqfield_Value")})})
        Me.ClientRequiredFieldsDA.UpdateCommand = Me.SqlUpdateCommand2
        '
        'SqlDeleteCommand2
        '
        Me.SqlDeleteCommand2.CommandText = "DELETE FROM istClientRequiredField WHERE (clientreqfield_UniId = @Original_clientr" & _
        "eqfield_UniId) AND (clientreqfield_Name = @Original_clientreqfield_Name OR @Origi" & _
        "nal_clientreqfield_Name IS NULL AND clientreqfield_Name IS NULL) AND (clientreqf" & _
        "ield_SysActive = @Original_clientreqfield_SysActive OR @Original_clientreqfield_" & _
        "SysActive IS NULL AND clientreqfield_SysActive IS NULL) AND (clientreqfield_Valu" & _
        "e = @Original_clientreqfield_Value OR @Original_clientreqfield_Value IS NULL AND" & _
        " clientreqfield_Value IS NULL)"
        Me.SqlDeleteCommand2.Connection = Me.Connection
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_clientreqfield_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "clientreqfield_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_clientreqfield_Name", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "clientreqfield_Name", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_clientreqfield_SysActive", System.Data.SqlDbType.Bit, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "clientreqfield_SysActive", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_clientreqfield_Value", System.Data.SqlDbType.Bit, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "clientreqfield_Value", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand2
        '
        Me.SqlInsertCommand2.CommandText = "INSERT INTO istClientRequiredField(clientreqfield_SysActive, clientreqfield_Name," & _
        " clientreqfield_Value) VALUES (@clientreqfield_SysActive, @clientreqfield_Name, " & _
        "@clientreqfield_Value); SELECT clientreqfield_UniId, clientreqfield_SysActive, cl" & _
        "ientreqfield_Name, clientreqfield_Value FROM istClientRequiredField WHERE (clien" & _
        "treqfield_UniId = @@IDENTITY)"
        Me.SqlInsertCommand2.Connection = Me.Connection
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@clientreqfield_SysActive", System.Data.SqlDbType.Bit, 1, "clientreqfield_SysActive"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@clientreqfield_Name", System.Data.SqlDbType.NVarChar, 50, "clientreqfield_Name"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@clientreqfield_Value", System.Data.SqlDbType.Bit, 1, "clientreqfield_Value"))
        '
        'SqlSelectCommand2
        '
        Me.SqlSelectCommand2.CommandText = "SELECT clientreqfield_UniId, clientreqfield_SysActive, clientreqfield_Name, clien" & _
        "treqfield_Value FROM istClientRequiredField"
        Me.SqlSelectCommand2.Connection = Me.Connection
        '
        'SqlUpdateCommand2
        '
        Me.SqlUpdateCommand2.CommandText = "UPDATE istClientRequiredField SET clientreqfield_SysActive = @clientreqfield_SysA" & _
        "ctive, clientreqfield_Name = @clientreqfield_Name, clientreqfield_Value = @clien" & _
        "treqfield_Value WHERE (clientreqfield_UniId = @Original_clientreqfield_UniId) AN" & _
        "D (clientreqfield_Name = @Original_clientreqfield_Name OR @Original_clientreqfi" & _
        "eld_Name IS NULL AND clientreqfield_Name IS NULL) AND (clientreqfield_SysActive " & _
        "= @Original_clientreqfield_SysActive OR @Original_clientreqfield_SysActive IS NU" & _
        "LL AND clientreqfield_SysActive IS NULL) AND (clientreqfield_Value = @Original_c" & _
        "lientreqfield_Value OR @Original_clientreqfield_Value IS NULL AND clientreqfield" & _
        "_Value IS NULL); SELECT clientreqfield_UniId, clientreqfield_SysActive, clientreq" & _
        "field_Name, clientreqfield_Value FROM istClientRequiredField WHERE (clientreqfie" & _
        "ld_UniId = @clientreqfield_UniId)"
        Me.SqlUpdateCommand2.Connection = Me.Connection
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@clientreqfield_SysActive", System.Data.SqlDbType.Bit, 1, "clientreqfield_SysActive"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@clientreqfield_Name", System.Data.SqlDbType.NVarChar, 50, "clientreqfield_Name"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@clientreqfield_Value", System.Data.SqlDbType.Bit, 1, "clientreqfield_Value"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_clientreqfield_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "clientreqfield_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_clientreqfield_Name", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "clientreqfield_Name", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_clientreqfield_SysActive", System.Data.SqlDbType.Bit, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "clientreqfield_SysActive", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_clientreqfield_Value", System.Data.SqlDbType.Bit, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "clientreqfield_Value", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@clientreqfield_UniId", System.Data.SqlDbType.Int, 4, "clientreqfield_UniId"))
        '
        'ClientRequiredFieldDS
        '
        Me.ClientRequiredFieldDS.DataSetName = "ClientRequiredFieldDS"
        Me.ClientRequiredFieldDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(8, 168)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(75, 16)
        Me.Label27.TabIndex = 785
        Me.Label27.Text = "Idegenvezető:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'client_Guide
        '
        Me.client_Guide.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.client_Guide.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "client_Guide"))
        Me.client_Guide.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.client_Guide.Location = New System.Drawing.Point(80, 168)
        Me.client_Guide.Name = "client_Guide"
        Me.client_Guide.Size = New System.Drawing.Size(272, 20)
        Me.client_Guide.TabIndex = 786
        Me.client_Guide.Tag = "INPUT"
        Me.client_Guide.Text = ""
        '
        'daldelorClient
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AvailGrid = Me.ClientAvailGrid
        Me.ClientSize = New System.Drawing.Size(618, 463)
        Me.Controls.Add(Me.client_Guide)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.trag_UID)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TravelAgencyBTN)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.client_client_TechId)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.client_clienttype_UniId)
        Me.Controls.Add(Me.client_country_UniId)
        Me.Controls.Add(Me.client_date)
        Me.Controls.Add(Me.client_User_TechId)
        Me.Controls.Add(Me.client_Office_TechId)
        Me.Controls.Add(Me.c_Client_code)
        Me.Controls.Add(Me.c_client_Name)
        Me.Controls.Add(Me.l_inv_Country)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.l_Client_code)
        Me.Controls.Add(Me.l_client_Name)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.BrokerageZoneBTN)
        Me.Controls.Add(Me.AgencyTypePanel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.c_client_KeepBookingClientCode)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Log = True
        Me.LogFields = "client_Name, client_Code"
        Me.Name = "daldelorClient"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.c_client_KeepBookingClientCode, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.AgencyTypePanel, 0)
        Me.Controls.SetChildIndex(Me.BrokerageZoneBTN, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.l_client_Name, 0)
        Me.Controls.SetChildIndex(Me.l_Client_code, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.Label13, 0)
        Me.Controls.SetChildIndex(Me.Label19, 0)
        Me.Controls.SetChildIndex(Me.l_inv_Country, 0)
        Me.Controls.SetChildIndex(Me.c_client_Name, 0)
        Me.Controls.SetChildIndex(Me.c_Client_code, 0)
        Me.Controls.SetChildIndex(Me.client_Office_TechId, 0)
        Me.Controls.SetChildIndex(Me.client_User_TechId, 0)
        Me.Controls.SetChildIndex(Me.client_date, 0)
        Me.Controls.SetChildIndex(Me.client_country_UniId, 0)
        Me.Controls.SetChildIndex(Me.client_clienttype_UniId, 0)
        Me.Controls.SetChildIndex(Me.Label14, 0)
        Me.Controls.SetChildIndex(Me.client_client_TechId, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.TravelAgencyBTN, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.Label24, 0)
        Me.Controls.SetChildIndex(Me.trag_UID, 0)
        Me.Controls.SetChildIndex(Me.Label27, 0)
        Me.Controls.SetChildIndex(Me.client_Guide, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.client_date, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.client_CustomDeadlineDays, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AgencyTypePanel.ResumeLayout(False)
        CType(Me._CommandHolder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.ClientRequiredFieldDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
