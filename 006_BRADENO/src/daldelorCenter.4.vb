Partial Public Class daldelorCenter
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorCenter))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.c_center_Accompic_Url = New System.Windows.Forms.TextBox()
        Me.n_center_InsuranceInvoiceCopy = New C1.Win.C1Input.C1NumericEdit()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.center_IndividualCatalogCode = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.c_center_Collateral = New System.Windows.Forms.TextBox()
        Me.c_center_DutyNumber = New System.Windows.Forms.TextBox()
        Me.n_center_InvoiceDeadline = New C1.Win.C1Input.C1NumericEdit()
        Me.n_center_InvoiceCopy = New C1.Win.C1Input.C1NumericEdit()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.c_center_Country = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.c_center_Web = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.c_center_Billpostcode = New System.Windows.Forms.TextBox()
        Me.c_center_BillAddress = New System.Windows.Forms.TextBox()
        Me.c_center_BillCity = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.c_center_Licence = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.c_center_EUTaxNumber = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.c_center_Email = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.c_center_Fax = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.c_center_Telephone = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.c_center_Taxnumber = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.c_center_Address = New System.Windows.Forms.TextBox()
        Me.c_center_City = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.c_center_Postcode = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.BrowseQUALARAPath = New System.Windows.Forms.Button()
        Me.c_center_QUALARAFilePath = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.center_InsuranceSending = New System.Windows.Forms.CheckBox()
        Me.Checkbox1 = New System.Windows.Forms.CheckBox()
        Me.center_CurrencyRateImport = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ShowMeProxyBTN = New System.Windows.Forms.Button()
        Me.c_center_ProxyPassword = New System.Windows.Forms.TextBox()
        Me.l_center_ProxyPassword = New System.Windows.Forms.Label()
        Me.c_center_ProxyLogin = New System.Windows.Forms.TextBox()
        Me.l_center_ProxyLogin = New System.Windows.Forms.Label()
        Me.n_center_ProxyPort = New C1.Win.C1Input.C1NumericEdit()
        Me.l_center_ProxyPort = New System.Windows.Forms.Label()
        Me.c_center_ProxyHost = New System.Windows.Forms.TextBox()
        Me.l_center_ProxyHost = New System.Windows.Forms.Label()
        Me.BrowseUpdateDirBTN = New System.Windows.Forms.Button()
        Me.c_center_UpdateDir = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.n_center_MiteNia_UniId = New System.Windows.Forms.TextBox()
        Me.l_center_MiteNia_UniId = New System.Windows.Forms.Label()
        Me.ModifyLoginInfoBTN = New System.Windows.Forms.Button()
        Me.c_center_NAPassword2 = New System.Windows.Forms.TextBox()
        Me.c_center_NAPassword = New System.Windows.Forms.TextBox()
        Me.c_center_MiteNiaIP = New System.Windows.Forms.TextBox()
        Me.c_center_NALogin = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.l_center_NALogin = New System.Windows.Forms.Label()
        Me.l_center_NAPassword = New System.Windows.Forms.Label()
        Me.l_center_NAPassword2 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.center_StornoDays = New C1.Win.C1Input.C1NumericEdit()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.b_center_StornoAddReq = New System.Windows.Forms.RadioButton()
        Me.n_center_GeneralProfit = New C1.Win.C1Input.C1NumericEdit()
        Me.n_center_StornoFee = New C1.Win.C1Input.C1NumericEdit()
        Me.n_center_CancelFee = New C1.Win.C1Input.C1TextBox()
        Me.n_center_ModifyFee = New C1.Win.C1Input.C1TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.n_center_defaultcurrency_UniId = New System.Windows.Forms.ComboBox()
        Me.DefaultCurrView = New System.Data.DataView()
        Me.CenterDS1 = New CenterDS()
        Me.d_center_StornoDateFrom = New C1.Win.C1Input.C1DateEdit()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.center_FinancialClose = New System.Windows.Forms.CheckBox()
        Me.d_center_FinancialCloseDate = New C1.Win.C1Input.C1DateEdit()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.center_NorrivikFrom = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.center_NorrivikEmail = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.center_NorrivikSubject = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.center_ColombusFolder = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.center_user_TechId_Colombus = New System.Windows.Forms.ComboBox()
        Me.ColombusUserView = New System.Data.DataView()
        Me.center_office_TechId_Colombus = New System.Windows.Forms.ComboBox()
        Me.ColombusOfficeView = New System.Data.DataView()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.center_Colombus = New System.Windows.Forms.CheckBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.center_AtlasFrom = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.center_AtlasEmail = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.center_AtlasSubject = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ShowSmtpLoginBTN = New System.Windows.Forms.Button()
        Me.center_SmtpHost = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.center_SmtpPassword = New System.Windows.Forms.TextBox()
        Me.center_SmtpUser = New System.Windows.Forms.TextBox()
        Me.center_SmtpPort = New C1.Win.C1Input.C1NumericEdit()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.l_office_SmtpLogin = New System.Windows.Forms.Label()
        Me.l_office_SmtpPassword = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.LogoPB2 = New System.Windows.Forms.PictureBox()
        Me.LogoPB = New System.Windows.Forms.PictureBox()
        Me.BankTabPage = New System.Windows.Forms.TabPage()
        Me.bankacc_Default = New System.Windows.Forms.CheckBox()
        Me.BankAccountView = New System.Data.DataView()
        Me.c_bankacc_EUAccountNumber = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.ModifyBTN = New System.Windows.Forms.Button()
        Me.DeleteBTN = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.d_bankacc_DateTo = New C1.Win.C1Input.C1DateEdit()
        Me.d_bankacc_DateFrom = New C1.Win.C1Input.C1DateEdit()
        Me.c_bankacc_SWIFT = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.n_bankacc_curr_UniId = New System.Windows.Forms.ComboBox()
        Me.BankCurrView = New System.Data.DataView()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.c_bankacc_AccountNumber = New System.Windows.Forms.TextBox()
        Me.c_bankacc_BankName = New System.Windows.Forms.TextBox()
        Me.AddNewBTN = New System.Windows.Forms.Button()
        Me.SaveBTN = New System.Windows.Forms.Button()
        Me.CancelBTN = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.LogoContextMenu = New System.Windows.Forms.ContextMenu()
        Me.LogoUploadMenu = New System.Windows.Forms.MenuItem()
        Me.LogoDeleteMenu = New System.Windows.Forms.MenuItem()
        Me.c_center_Name = New System.Windows.Forms.TextBox()
        Me.c_center_Shortname = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.center_trag_UniId = New System.Windows.Forms.ComboBox()
        Me.d_center_Date = New C1.Win.C1Input.C1DateEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.BankAccountSDA = New System.Data.SqlClient.SqlDataAdapter()
        Me.SqlDeleteCommand2 = New System.Data.SqlClient.SqlCommand()
        Me.SqlInsertCommand2 = New System.Data.SqlClient.SqlCommand()
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand()
        Me.SqlUpdateCommand2 = New System.Data.SqlClient.SqlCommand()
        Me.LogoFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me._CommandHolder = New C1.Win.C1Command.C1CommandHolder()
        Me.LogoMenu = New C1.Win.C1Command.C1ContextMenu()
        Me.Delete_MenuItem = New C1.Win.C1Command.C1CommandLink()
        Me.Delete_Command = New C1.Win.C1Command.C1Command()
        Me.Insert_MenuItem = New C1.Win.C1Command.C1CommandLink()
        Me.Insert_Command = New C1.Win.C1Command.C1Command()
        Me.CenterSDA = New System.Data.SqlClient.SqlDataAdapter()
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.UpdateDirSelectDlg = New System.Windows.Forms.FolderBrowserDialog()
        Me.ImageListLogo = New System.Windows.Forms.ImageList(Me.components)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.n_center_InsuranceInvoiceCopy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_center_InvoiceDeadline, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_center_InvoiceCopy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.n_center_ProxyPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.center_StornoDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_center_GeneralProfit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_center_StornoFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_center_CancelFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_center_ModifyFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DefaultCurrView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CenterDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d_center_StornoDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d_center_FinancialCloseDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.ColombusUserView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColombusOfficeView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.center_SmtpPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.BankTabPage.SuspendLayout()
        CType(Me.BankAccountView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d_bankacc_DateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d_bankacc_DateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankCurrView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.d_center_Date, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._CommandHolder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.CenterDS1.istCenter
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.BankTabPage)
        Me.TabControl1.ItemSize = New System.Drawing.Size(66, 18)
        Me.TabControl1.Location = New System.Drawing.Point(8, 112)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(488, 368)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.Tag = "CONTAINER"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label34)
        Me.TabPage1.Controls.Add(Me.c_center_Accompic_Url)
        Me.TabPage1.Controls.Add(Me.n_center_InsuranceInvoiceCopy)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.center_IndividualCatalogCode)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.c_center_Collateral)
        Me.TabPage1.Controls.Add(Me.c_center_DutyNumber)
        Me.TabPage1.Controls.Add(Me.n_center_InvoiceDeadline)
        Me.TabPage1.Controls.Add(Me.n_center_InvoiceCopy)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.c_center_Country)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.c_center_Web)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.c_center_Billpostcode)
        Me.TabPage1.Controls.Add(Me.c_center_BillAddress)
        Me.TabPage1.Controls.Add(Me.c_center_BillCity)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.c_center_Licence)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.c_center_EUTaxNumber)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.c_center_Email)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.c_center_Fax)
        Me.TabPage1.Controls.Add(Me.Label61)
        Me.TabPage1.Controls.Add(Me.c_center_Telephone)
        Me.TabPage1.Controls.Add(Me.Label62)
        Me.TabPage1.Controls.Add(Me.c_center_Taxnumber)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.c_center_Address)
        Me.TabPage1.Controls.Add(Me.c_center_City)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.c_center_Postcode)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(480, 342)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "CONTAINER"
        Me.TabPage1.Text = "Alapadatok"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(8, 296)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(80, 32)
        Me.Label34.TabIndex = 295
        Me.Label34.Text = "Szállás képek URL-je:"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label34.Visible = False
        '
        'c_center_Accompic_Url
        '
        Me.c_center_Accompic_Url.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_center_Accompic_Url.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_Accompic_Url"))
        Me.c_center_Accompic_Url.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c_center_Accompic_Url.Location = New System.Drawing.Point(88, 304)
        Me.c_center_Accompic_Url.Name = "c_center_Accompic_Url"
        Me.c_center_Accompic_Url.Size = New System.Drawing.Size(144, 20)
        Me.c_center_Accompic_Url.TabIndex = 294
        Me.c_center_Accompic_Url.Tag = "INPUT"
        Me.c_center_Accompic_Url.Text = "c_center_Accompic_Url"
        Me.c_center_Accompic_Url.Visible = False
        '
        'n_center_InsuranceInvoiceCopy
        '
        Me.n_center_InsuranceInvoiceCopy.AllowDbNull = False
        Me.n_center_InsuranceInvoiceCopy.BackColor = System.Drawing.Color.LightYellow
        Me.n_center_InsuranceInvoiceCopy.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_InsuranceInvoiceCopy"))
        Me.n_center_InsuranceInvoiceCopy.DataType = GetType(Integer)
        Me.n_center_InsuranceInvoiceCopy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_center_InsuranceInvoiceCopy.Location = New System.Drawing.Point(416, 64)
        Me.n_center_InsuranceInvoiceCopy.Name = "n_center_InsuranceInvoiceCopy"
        Me.n_center_InsuranceInvoiceCopy.PostValidation.Intervals.AddRange(New C1.Win.C1Input.ValueInterval() {New C1.Win.C1Input.ValueInterval(CType(1, Long), CType(9, Long), True, True)})
        Me.n_center_InsuranceInvoiceCopy.Size = New System.Drawing.Size(56, 20)
        Me.n_center_InsuranceInvoiceCopy.TabIndex = 293
        Me.n_center_InsuranceInvoiceCopy.Tag = "INPUT"
        Me.n_center_InsuranceInvoiceCopy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.n_center_InsuranceInvoiceCopy.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'Label31
        '
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(336, 67)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(120, 16)
        Me.Label31.TabIndex = 292
        Me.Label31.Text = "Bizt. szl. pld.:"
        '
        'center_IndividualCatalogCode
        '
        Me.center_IndividualCatalogCode.BackColor = System.Drawing.Color.LightYellow
        Me.center_IndividualCatalogCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_IndividualCatalogCode"))
        Me.center_IndividualCatalogCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.center_IndividualCatalogCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.center_IndividualCatalogCode.Location = New System.Drawing.Point(344, 144)
        Me.center_IndividualCatalogCode.MaxLength = 10
        Me.center_IndividualCatalogCode.Name = "center_IndividualCatalogCode"
        Me.center_IndividualCatalogCode.Size = New System.Drawing.Size(128, 20)
        Me.center_IndividualCatalogCode.TabIndex = 291
        Me.center_IndividualCatalogCode.Tag = "INPUT"
        Me.center_IndividualCatalogCode.Text = "center_IndividualCatalogCode"
        '
        'Label30
        '
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(224, 147)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(184, 16)
        Me.Label30.TabIndex = 290
        Me.Label30.Text = "Egyéni katalóguskód:"
        '
        'c_center_Collateral
        '
        Me.c_center_Collateral.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_Collateral.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_Collateral"))
        Me.c_center_Collateral.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_center_Collateral.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_center_Collateral.Location = New System.Drawing.Point(328, 272)
        Me.c_center_Collateral.MaxLength = 20
        Me.c_center_Collateral.Name = "c_center_Collateral"
        Me.c_center_Collateral.Size = New System.Drawing.Size(144, 20)
        Me.c_center_Collateral.TabIndex = 288
        Me.c_center_Collateral.Tag = "INPUT"
        Me.c_center_Collateral.Text = "c_center_Collateral"
        '
        'c_center_DutyNumber
        '
        Me.c_center_DutyNumber.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_DutyNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_DutyNumber"))
        Me.c_center_DutyNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_center_DutyNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_center_DutyNumber.Location = New System.Drawing.Point(88, 144)
        Me.c_center_DutyNumber.MaxLength = 30
        Me.c_center_DutyNumber.Name = "c_center_DutyNumber"
        Me.c_center_DutyNumber.Size = New System.Drawing.Size(128, 20)
        Me.c_center_DutyNumber.TabIndex = 286
        Me.c_center_DutyNumber.Tag = "INPUT"
        Me.c_center_DutyNumber.Text = "c_center_DutyNumber"
        '
        'n_center_InvoiceDeadline
        '
        Me.n_center_InvoiceDeadline.BackColor = System.Drawing.Color.LightYellow
        Me.n_center_InvoiceDeadline.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_InvoiceDeadLine"))
        Me.n_center_InvoiceDeadline.DataType = GetType(Integer)
        Me.n_center_InvoiceDeadline.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_center_InvoiceDeadline.Location = New System.Drawing.Point(416, 40)
        Me.n_center_InvoiceDeadline.Name = "n_center_InvoiceDeadline"
        Me.n_center_InvoiceDeadline.PostValidation.Intervals.AddRange(New C1.Win.C1Input.ValueInterval() {New C1.Win.C1Input.ValueInterval(CType(0, Long), CType(30, Long), True, True)})
        Me.n_center_InvoiceDeadline.ShowContextMenu = False
        Me.n_center_InvoiceDeadline.Size = New System.Drawing.Size(56, 20)
        Me.n_center_InvoiceDeadline.TabIndex = 285
        Me.n_center_InvoiceDeadline.Tag = "INPUT"
        Me.n_center_InvoiceDeadline.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.n_center_InvoiceDeadline.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'n_center_InvoiceCopy
        '
        Me.n_center_InvoiceCopy.AllowDbNull = False
        Me.n_center_InvoiceCopy.BackColor = System.Drawing.Color.LightYellow
        Me.n_center_InvoiceCopy.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_InvoiceCopy"))
        Me.n_center_InvoiceCopy.DataType = GetType(Integer)
        Me.n_center_InvoiceCopy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_center_InvoiceCopy.Location = New System.Drawing.Point(416, 16)
        Me.n_center_InvoiceCopy.Name = "n_center_InvoiceCopy"
        Me.n_center_InvoiceCopy.PostValidation.Intervals.AddRange(New C1.Win.C1Input.ValueInterval() {New C1.Win.C1Input.ValueInterval(CType(1, Long), CType(9, Long), True, True)})
        Me.n_center_InvoiceCopy.Size = New System.Drawing.Size(56, 20)
        Me.n_center_InvoiceCopy.TabIndex = 283
        Me.n_center_InvoiceCopy.Tag = "INPUT"
        Me.n_center_InvoiceCopy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.n_center_InvoiceCopy.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'Label28
        '
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(8, 67)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(48, 16)
        Me.Label28.TabIndex = 282
        Me.Label28.Text = "Ország:"
        '
        'c_center_Country
        '
        Me.c_center_Country.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_Country.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_Country"))
        Me.c_center_Country.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_center_Country.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_center_Country.Location = New System.Drawing.Point(88, 64)
        Me.c_center_Country.Name = "c_center_Country"
        Me.c_center_Country.Size = New System.Drawing.Size(232, 20)
        Me.c_center_Country.TabIndex = 7
        Me.c_center_Country.Tag = "INPUT"
        Me.c_center_Country.Text = "c_center_Country"
        '
        'Label15
        '
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(336, 43)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 16)
        Me.Label15.TabIndex = 277
        Me.Label15.Text = "Fiz. hat. idő:"
        '
        'c_center_Web
        '
        Me.c_center_Web.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_Web.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_Web"))
        Me.c_center_Web.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_center_Web.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_center_Web.Location = New System.Drawing.Point(264, 120)
        Me.c_center_Web.MaxLength = 50
        Me.c_center_Web.Name = "c_center_Web"
        Me.c_center_Web.Size = New System.Drawing.Size(208, 20)
        Me.c_center_Web.TabIndex = 10
        Me.c_center_Web.Tag = "INPUT"
        Me.c_center_Web.Text = "c_center_Web"
        '
        'Label8
        '
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(224, 123)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 16)
        Me.Label8.TabIndex = 275
        Me.Label8.Text = "Web:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(8, 168)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(464, 8)
        Me.GroupBox3.TabIndex = 273
        Me.GroupBox3.TabStop = False
        '
        'c_center_Billpostcode
        '
        Me.c_center_Billpostcode.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_Billpostcode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_BillPostCode"))
        Me.c_center_Billpostcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_center_Billpostcode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_center_Billpostcode.Location = New System.Drawing.Point(88, 184)
        Me.c_center_Billpostcode.MaxLength = 5
        Me.c_center_Billpostcode.Name = "c_center_Billpostcode"
        Me.c_center_Billpostcode.Size = New System.Drawing.Size(48, 20)
        Me.c_center_Billpostcode.TabIndex = 12
        Me.c_center_Billpostcode.Tag = "INPUT"
        Me.c_center_Billpostcode.Text = "c_center_Billpostcode"
        '
        'c_center_BillAddress
        '
        Me.c_center_BillAddress.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_BillAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_BillAddress"))
        Me.c_center_BillAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_center_BillAddress.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_center_BillAddress.Location = New System.Drawing.Point(88, 208)
        Me.c_center_BillAddress.MaxLength = 200
        Me.c_center_BillAddress.Name = "c_center_BillAddress"
        Me.c_center_BillAddress.Size = New System.Drawing.Size(232, 20)
        Me.c_center_BillAddress.TabIndex = 14
        Me.c_center_BillAddress.Tag = "INPUT"
        Me.c_center_BillAddress.Text = "c_center_BillAddress"
        '
        'c_center_BillCity
        '
        Me.c_center_BillCity.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_BillCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_BillCity"))
        Me.c_center_BillCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_center_BillCity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_center_BillCity.Location = New System.Drawing.Point(136, 184)
        Me.c_center_BillCity.MaxLength = 50
        Me.c_center_BillCity.Name = "c_center_BillCity"
        Me.c_center_BillCity.Size = New System.Drawing.Size(184, 20)
        Me.c_center_BillCity.TabIndex = 13
        Me.c_center_BillCity.Tag = "INPUT"
        Me.c_center_BillCity.Text = "c_center_BillCity"
        '
        'Label6
        '
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(8, 187)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 16)
        Me.Label6.TabIndex = 272
        Me.Label6.Text = "Számlázási cím:"
        '
        'c_center_Licence
        '
        Me.c_center_Licence.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_Licence.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_Licence"))
        Me.c_center_Licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_center_Licence.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_center_Licence.Location = New System.Drawing.Point(88, 272)
        Me.c_center_Licence.MaxLength = 20
        Me.c_center_Licence.Name = "c_center_Licence"
        Me.c_center_Licence.Size = New System.Drawing.Size(144, 20)
        Me.c_center_Licence.TabIndex = 17
        Me.c_center_Licence.Tag = "INPUT"
        Me.c_center_Licence.Text = "c_center_Licence"
        '
        'Label7
        '
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(8, 275)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 16)
        Me.Label7.TabIndex = 270
        Me.Label7.Text = "Engedélyszám:"
        '
        'c_center_EUTaxNumber
        '
        Me.c_center_EUTaxNumber.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_EUTaxNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_EUTaxNumber"))
        Me.c_center_EUTaxNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_center_EUTaxNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_center_EUTaxNumber.Location = New System.Drawing.Point(328, 248)
        Me.c_center_EUTaxNumber.MaxLength = 20
        Me.c_center_EUTaxNumber.Name = "c_center_EUTaxNumber"
        Me.c_center_EUTaxNumber.Size = New System.Drawing.Size(144, 20)
        Me.c_center_EUTaxNumber.TabIndex = 16
        Me.c_center_EUTaxNumber.Tag = "INPUT"
        Me.c_center_EUTaxNumber.Text = "c_center_EUTaxNumber"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(8, 232)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(464, 8)
        Me.GroupBox2.TabIndex = 269
        Me.GroupBox2.TabStop = False
        '
        'c_center_Email
        '
        Me.c_center_Email.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_Email.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_Email"))
        Me.c_center_Email.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_center_Email.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_center_Email.Location = New System.Drawing.Point(264, 96)
        Me.c_center_Email.MaxLength = 100
        Me.c_center_Email.Name = "c_center_Email"
        Me.c_center_Email.Size = New System.Drawing.Size(208, 20)
        Me.c_center_Email.TabIndex = 9
        Me.c_center_Email.Tag = "INPUT"
        Me.c_center_Email.Text = "c_center_Email"
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(224, 99)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 16)
        Me.Label1.TabIndex = 268
        Me.Label1.Text = "E-mail:"
        '
        'c_center_Fax
        '
        Me.c_center_Fax.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_Fax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_Fax"))
        Me.c_center_Fax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_center_Fax.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_center_Fax.Location = New System.Drawing.Point(88, 120)
        Me.c_center_Fax.MaxLength = 30
        Me.c_center_Fax.Name = "c_center_Fax"
        Me.c_center_Fax.Size = New System.Drawing.Size(128, 20)
        Me.c_center_Fax.TabIndex = 9
        Me.c_center_Fax.Tag = "INPUT"
        Me.c_center_Fax.Text = "c_center_Fax"
        '
        'Label61
        '
        Me.Label61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label61.Location = New System.Drawing.Point(8, 123)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(32, 16)
        Me.Label61.TabIndex = 266
        Me.Label61.Text = "Fax:"
        '
        'c_center_Telephone
        '
        Me.c_center_Telephone.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_Telephone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_Telephone"))
        Me.c_center_Telephone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_center_Telephone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_center_Telephone.Location = New System.Drawing.Point(88, 96)
        Me.c_center_Telephone.MaxLength = 30
        Me.c_center_Telephone.Name = "c_center_Telephone"
        Me.c_center_Telephone.Size = New System.Drawing.Size(128, 20)
        Me.c_center_Telephone.TabIndex = 8
        Me.c_center_Telephone.Tag = "INPUT"
        Me.c_center_Telephone.Text = "c_center_Telephone"
        '
        'Label62
        '
        Me.Label62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label62.Location = New System.Drawing.Point(8, 99)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(104, 16)
        Me.Label62.TabIndex = 265
        Me.Label62.Text = "Telefon:"
        '
        'c_center_Taxnumber
        '
        Me.c_center_Taxnumber.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_Taxnumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_TaxNumber"))
        Me.c_center_Taxnumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_center_Taxnumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_center_Taxnumber.Location = New System.Drawing.Point(88, 248)
        Me.c_center_Taxnumber.MaxLength = 20
        Me.c_center_Taxnumber.Name = "c_center_Taxnumber"
        Me.c_center_Taxnumber.Size = New System.Drawing.Size(144, 20)
        Me.c_center_Taxnumber.TabIndex = 15
        Me.c_center_Taxnumber.Tag = "INPUT"
        Me.c_center_Taxnumber.Text = "c_center_Taxnumber"
        '
        'Label14
        '
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(240, 251)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 16)
        Me.Label14.TabIndex = 264
        Me.Label14.Text = "EU adószám:"
        '
        'c_center_Address
        '
        Me.c_center_Address.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_Address.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_Address"))
        Me.c_center_Address.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_center_Address.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_center_Address.Location = New System.Drawing.Point(88, 40)
        Me.c_center_Address.MaxLength = 200
        Me.c_center_Address.Name = "c_center_Address"
        Me.c_center_Address.Size = New System.Drawing.Size(232, 20)
        Me.c_center_Address.TabIndex = 6
        Me.c_center_Address.Tag = "INPUT"
        Me.c_center_Address.Text = "c_center_Address"
        '
        'c_center_City
        '
        Me.c_center_City.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_City.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_City"))
        Me.c_center_City.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_center_City.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_center_City.Location = New System.Drawing.Point(136, 16)
        Me.c_center_City.MaxLength = 50
        Me.c_center_City.Name = "c_center_City"
        Me.c_center_City.Size = New System.Drawing.Size(184, 20)
        Me.c_center_City.TabIndex = 5
        Me.c_center_City.Tag = "INPUT"
        Me.c_center_City.Text = "c_center_City"
        '
        'Label23
        '
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(8, 19)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 16)
        Me.Label23.TabIndex = 263
        Me.Label23.Text = "Cím:"
        '
        'c_center_Postcode
        '
        Me.c_center_Postcode.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_Postcode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_PostCode"))
        Me.c_center_Postcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_center_Postcode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_center_Postcode.Location = New System.Drawing.Point(88, 16)
        Me.c_center_Postcode.MaxLength = 5
        Me.c_center_Postcode.Name = "c_center_Postcode"
        Me.c_center_Postcode.Size = New System.Drawing.Size(48, 20)
        Me.c_center_Postcode.TabIndex = 4
        Me.c_center_Postcode.Tag = "INPUT"
        Me.c_center_Postcode.Text = "c_center_Postcode"
        '
        'Label11
        '
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(8, 251)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 16)
        Me.Label11.TabIndex = 262
        Me.Label11.Text = "Adószám:"
        '
        'Label13
        '
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(336, 19)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 16)
        Me.Label13.TabIndex = 276
        Me.Label13.Text = "Számla példány:"
        '
        'Label26
        '
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(8, 147)
        Me.Label26.Name = "Label26"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

#End Region

End Class
