Option Strict Off
Option Explicit On 
Imports C1.Win.C1Input

Partial Public Class daldelorCashReceipt
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorCashReceipt))
        Me.c_cashrec_Number = New System.Windows.Forms.TextBox
        Me.n_res_Number = New System.Windows.Forms.TextBox
        Me.c_cashrec_PositionNumber = New System.Windows.Forms.TextBox
        Me.c_cashrec_Item3 = New System.Windows.Forms.TextBox
        Me.c_cashrec_Item2 = New System.Windows.Forms.TextBox
        Me.c_cashrec_Item1 = New System.Windows.Forms.TextBox
        Me.c_cashrec_Name = New System.Windows.Forms.TextBox
        Me.inv_Number = New System.Windows.Forms.TextBox
        Me.n_cashrecdet_curr_id = New System.Windows.Forms.ComboBox
        Me.CashReceiptDS = New CashReceiptDS
        Me.n_cashrec_pretence_Id = New System.Windows.Forms.ComboBox
        Me.PretenceView = New System.Data.DataView
        Me.Label1 = New System.Windows.Forms.Label
        Me.l_cashrecdet_Number = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.l_cashrecdet_TNNumber = New System.Windows.Forms.Label
        Me.szamlaLB = New System.Windows.Forms.Label
        Me.TokenGB = New System.Windows.Forms.GroupBox
        Me.c_cashrec_TokenLicenseNumber = New System.Windows.Forms.TextBox
        Me.l_cashrecdet_TokenLicenseNumber = New System.Windows.Forms.Label
        Me.c_cashrec_TokenCardNumber = New System.Windows.Forms.TextBox
        Me.l_cashrecdet_TokenCardNumber = New System.Windows.Forms.Label
        Me.TokenInvoice_Number = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.c_cashrec_TokenNumber = New System.Windows.Forms.TextBox
        Me.l_cashrecdet_TokenNumber = New System.Windows.Forms.Label
        Me.n_cashrec_tokentype_Id = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TokenInvoice_Date = New C1.Win.C1Input.C1DateEdit
        Me.Label25 = New System.Windows.Forms.Label
        Me.c_cashrec_TokenMemberNumber = New System.Windows.Forms.TextBox
        Me.l_cashrecdet_TokenMemberNumber = New System.Windows.Forms.Label
        Me.BankGB = New System.Windows.Forms.GroupBox
        Me.cashrec_BankReceiptNumber = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.cashrec_Comment = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.cashrec_BankReceiptDate = New C1.Win.C1Input.C1DateEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.CreditCardGB = New System.Windows.Forms.GroupBox
        Me.c_cashrec_TransNumber = New System.Windows.Forms.TextBox
        Me.c_cashrec_BankAccountNumber = New System.Windows.Forms.TextBox
        Me.l_cashrecdet_BankAccountNumber = New System.Windows.Forms.Label
        Me.l_cashrecdet_TransNumber = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.DetailedPanel = New System.Windows.Forms.Panel
        Me.CurrencyBaseLabel = New System.Windows.Forms.ComboBox
        Me.CurrencyView = New System.Data.DataView
        Me.BaseLabel = New System.Windows.Forms.Label
        Me.n_cashrec_PriceBase = New C1.Win.C1Input.C1TextBox
        Me.PayedLabel = New System.Windows.Forms.Label
        Me.n_cashrec_PricePayed = New C1.Win.C1Input.C1TextBox
        Me.CurrencyRate = New C1.Win.C1Input.C1TextBox
        Me.cashrec_CurrencyLabel = New System.Windows.Forms.Label
        Me.cashrec_PriceHUF1 = New C1.Win.C1Input.C1TextBox
        Me.HUFLabel = New System.Windows.Forms.Label
        Me.cashrec_Printed = New System.Windows.Forms.CheckBox
        Me.PrintBT = New System.Windows.Forms.Button
        Me.n_cashrec_PriceSum = New C1.Win.C1Input.C1TextBox
        Me.cashrec_Price3 = New C1.Win.C1Input.C1TextBox
        Me.cashrec_Price2 = New C1.Win.C1Input.C1TextBox
        Me.cashrec_Price1 = New C1.Win.C1Input.C1TextBox
        Me.CurrencyGB = New System.Windows.Forms.GroupBox
        Me.CurrencyLabel = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.BankName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cashrec_DeliveredDate = New C1.Win.C1Input.C1DateEdit
        Me.cashrec_Delivered = New System.Windows.Forms.CheckBox
        Me.DeliveredBT = New System.Windows.Forms.Button
        Me.l_cashrec_Name = New System.Windows.Forms.Label
        Me.cashrec_office_TechId = New System.Windows.Forms.ComboBox
        Me.cashrec_user_TechId = New System.Windows.Forms.ComboBox
        Me.cashrec_Date = New C1.Win.C1Input.C1DateEdit
        Me.CashReceiptDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.cashrec_Storno = New System.Windows.Forms.Label
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CashReceiptDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PretenceView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TokenGB.SuspendLayout()
        CType(Me.TokenInvoice_Date, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BankGB.SuspendLayout()
        CType(Me.cashrec_BankReceiptDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CreditCardGB.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.DetailedPanel.SuspendLayout()
        CType(Me.CurrencyView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_cashrec_PriceBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_cashrec_PricePayed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrencyRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cashrec_PriceHUF1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_cashrec_PriceSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cashrec_Price3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cashrec_Price2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cashrec_Price1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CurrencyGB.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.cashrec_DeliveredDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cashrec_Date, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ParentView
        '
        Me.ParentView.Table = Me.CashReceiptDS.istCashReceipt
        '
        'c_cashrec_Number
        '
        Me.c_cashrec_Number.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_cashrec_Number.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "cashrec_Number"))
        Me.c_cashrec_Number.Enabled = False
        Me.c_cashrec_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_cashrec_Number.Location = New System.Drawing.Point(392, 8)
        Me.c_cashrec_Number.Name = "c_cashrec_Number"
        Me.c_cashrec_Number.Size = New System.Drawing.Size(144, 20)
        Me.c_cashrec_Number.TabIndex = 227
        Me.c_cashrec_Number.Tag = "SEARCH"
        Me.c_cashrec_Number.Text = ""
        Me.c_cashrec_Number.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'n_res_Number
        '
        Me.n_res_Number.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.n_res_Number.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "res_Number"))
        Me.n_res_Number.Enabled = False
        Me.ErrorProvider.SetError(Me.n_res_Number, "jjj")
        Me.n_res_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_res_Number.Location = New System.Drawing.Point(96, 35)
        Me.n_res_Number.Name = "n_res_Number"
        Me.n_res_Number.Size = New System.Drawing.Size(152, 20)
        Me.n_res_Number.TabIndex = 196
        Me.n_res_Number.Tag = "INPUT"
        Me.n_res_Number.Text = ""
        Me.n_res_Number.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c_cashrec_PositionNumber
        '
        Me.c_cashrec_PositionNumber.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_cashrec_PositionNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.c_cashrec_PositionNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "cashrec_PositionNumber"))
        Me.c_cashrec_PositionNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_cashrec_PositionNumber.Location = New System.Drawing.Point(96, 11)
        Me.c_cashrec_PositionNumber.MaxLength = 21
        Me.c_cashrec_PositionNumber.Name = "c_cashrec_PositionNumber"
        Me.c_cashrec_PositionNumber.Size = New System.Drawing.Size(152, 20)
        Me.c_cashrec_PositionNumber.TabIndex = 190
        Me.c_cashrec_PositionNumber.Tag = "INPUT"
        Me.c_cashrec_PositionNumber.Text = ""
        '
        'c_cashrec_Item3
        '
        Me.c_cashrec_Item3.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_cashrec_Item3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "cashrec_Item3"))
        Me.c_cashrec_Item3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.c_cashrec_Item3, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.c_cashrec_Item3.Location = New System.Drawing.Point(8, 96)
        Me.c_cashrec_Item3.MaxLength = 100
        Me.c_cashrec_Item3.Name = "c_cashrec_Item3"
        Me.c_cashrec_Item3.Size = New System.Drawing.Size(304, 20)
        Me.c_cashrec_Item3.TabIndex = 7
        Me.c_cashrec_Item3.Tag = "INPUT"
        Me.c_cashrec_Item3.Text = ""
        '
        'c_cashrec_Item2
        '
        Me.c_cashrec_Item2.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_cashrec_Item2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "cashrec_Item2"))
        Me.c_cashrec_Item2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.c_cashrec_Item2, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.c_cashrec_Item2.Location = New System.Drawing.Point(8, 64)
        Me.c_cashrec_Item2.MaxLength = 100
        Me.c_cashrec_Item2.Name = "c_cashrec_Item2"
        Me.c_cashrec_Item2.Size = New System.Drawing.Size(304, 20)
        Me.c_cashrec_Item2.TabIndex = 5
        Me.c_cashrec_Item2.Tag = "INPUT"
        Me.c_cashrec_Item2.Text = ""
        '
        'c_cashrec_Item1
        '
        Me.c_cashrec_Item1.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_cashrec_Item1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "cashrec_Item1"))
        Me.c_cashrec_Item1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.c_cashrec_Item1, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.c_cashrec_Item1.Location = New System.Drawing.Point(8, 32)
        Me.c_cashrec_Item1.MaxLength = 100
        Me.c_cashrec_Item1.Name = "c_cashrec_Item1"
        Me.c_cashrec_Item1.Size = New System.Drawing.Size(304, 20)
        Me.c_cashrec_Item1.TabIndex = 2
        Me.c_cashrec_Item1.Tag = "INPUT"
        Me.c_cashrec_Item1.Text = ""
        '
        'c_cashrec_Name
        '
        Me.c_cashrec_Name.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_cashrec_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "cashrec_Name"))
        Me.c_cashrec_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.c_cashrec_Name, System.Windows.Forms.ErrorIconAlignment.TopRight)
        Me.c_cashrec_Name.Location = New System.Drawing.Point(8, 29)
        Me.c_cashrec_Name.MaxLength = 50
        Me.c_cashrec_Name.Multiline = True
        Me.c_cashrec_Name.Name = "c_cashrec_Name"
        Me.c_cashrec_Name.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.c_cashrec_Name.Size = New System.Drawing.Size(272, 43)
        Me.c_cashrec_Name.TabIndex = 1
        Me.c_cashrec_Name.Tag = "INPUT-SEARCH"
        Me.c_cashrec_Name.Text = ""
        '
        'inv_Number
        '
        Me.inv_Number.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.inv_Number.Enabled = False
        Me.inv_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.inv_Number.Location = New System.Drawing.Point(96, 59)
        Me.inv_Number.Name = "inv_Number"
        Me.inv_Number.Size = New System.Drawing.Size(152, 20)
        Me.inv_Number.TabIndex = 214
        Me.inv_Number.Tag = ""
        Me.inv_Number.Text = ""
        Me.inv_Number.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'n_cashrecdet_curr_id
        '
        Me.n_cashrecdet_curr_id.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.n_cashrecdet_curr_id.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "cashrec_curr_UniId"))
        Me.n_cashrecdet_curr_id.DataSource = Me.CashReceiptDS.istCurrency
        Me.n_cashrecdet_curr_id.DisplayMember = "curr_Name"
        Me.n_cashrecdet_curr_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_cashrecdet_curr_id.Enabled = False
        Me.n_cashrecdet_curr_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_cashrecdet_curr_id.ItemHeight = 13
        Me.n_cashrecdet_curr_id.Location = New System.Drawing.Point(200, 8)
        Me.n_cashrecdet_curr_id.Name = "n_cashrecdet_curr_id"
        Me.n_cashrecdet_curr_id.Size = New System.Drawing.Size(56, 21)
        Me.n_cashrecdet_curr_id.TabIndex = 211
        Me.n_cashrecdet_curr_id.Tag = "INPUT"
        Me.n_cashrecdet_curr_id.ValueMember = "curr_UniId"
        '
        'CashReceiptDS
        '
        Me.CashReceiptDS.DataSetName = "CashReceiptDS"
        Me.CashReceiptDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'n_cashrec_pretence_Id
        '
        Me.n_cashrec_pretence_Id.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.n_cashrec_pretence_Id.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "cashrec_pretence_UniId"))
        Me.n_cashrec_pretence_Id.DataSource = Me.PretenceView
        Me.n_cashrec_pretence_Id.DisplayMember = "pretence_Name"
        Me.n_cashrec_pretence_Id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_cashrec_pretence_Id.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.n_cashrec_pretence_Id, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_cashrec_pretence_Id.ItemHeight = 13
        Me.n_cashrec_pretence_Id.Location = New System.Drawing.Point(16, 152)
        Me.n_cashrec_pretence_Id.Name = "n_cashrec_pretence_Id"
        Me.n_cashrec_pretence_Id.Size = New System.Drawing.Size(248, 21)
        Me.n_cashrec_pretence_Id.TabIndex = 9
        Me.n_cashrec_pretence_Id.Tag = "INPUT"
        Me.n_cashrec_pretence_Id.ValueMember = "pretence_UniId"
        '
        'PretenceView
        '
        Me.PretenceView.Table = Me.CashReceiptDS.istPretence
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(328, 82)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 16)
        Me.Label1.TabIndex = 208
        Me.Label1.Text = "Rögzítő:"
        '
        'l_cashrecdet_Number
        '
        Me.l_cashrecdet_Number.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_cashrecdet_Number.Location = New System.Drawing.Point(328, 11)
        Me.l_cashrecdet_Number.Name = "l_cashrecdet_Number"
        Me.l_cashrecdet_Number.Size = New System.Drawing.Size(96, 16)
        Me.l_cashrecdet_Number.TabIndex = 205
        Me.l_cashrecdet_Number.Text = "Sorszám:"
        '
        'Label5
        '
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(328, 35)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 16)
        Me.Label5.TabIndex = 204
        Me.Label5.Text = "Iroda:"
        '
        'Label14
        '
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(328, 59)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(96, 16)
        Me.Label14.TabIndex = 203
        Me.Label14.Text = "Rögzítve:"
        '
        'Label13
        '
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(16, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 16)
        Me.Label13.TabIndex = 201
        Me.Label13.Text = "Tételek:"
        '
        'Label12
        '
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(312, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 16)
        Me.Label12.TabIndex = 200
        Me.Label12.Text = "Összeg:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(272, 136)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(240, 8)
        Me.GroupBox2.TabIndex = 197
        Me.GroupBox2.TabStop = False
        '
        'Label10
        '
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(0, 38)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 16)
        Me.Label10.TabIndex = 195
        Me.Label10.Text = "Foglalás sorszáma:"
        '
        'Label9
        '
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(16, 136)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 16)
        Me.Label9.TabIndex = 192
        Me.Label9.Text = "Jogcím:"
        '
        'l_cashrecdet_TNNumber
        '
        Me.l_cashrecdet_TNNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_cashrecdet_TNNumber.Location = New System.Drawing.Point(0, 14)
        Me.l_cashrecdet_TNNumber.Name = "l_cashrecdet_TNNumber"
        Me.l_cashrecdet_TNNumber.Size = New System.Drawing.Size(96, 16)
        Me.l_cashrecdet_TNNumber.TabIndex = 191
        Me.l_cashrecdet_TNNumber.Text = "Pozíciószám:"
        '
        'szamlaLB
        '
        Me.szamlaLB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.szamlaLB.Location = New System.Drawing.Point(0, 62)
        Me.szamlaLB.Name = "szamlaLB"
        Me.szamlaLB.Size = New System.Drawing.Size(152, 16)
        Me.szamlaLB.TabIndex = 213
        Me.szamlaLB.Text = "Bizonylat sorszáma:"
        '
        'TokenGB
        '
        Me.TokenGB.Controls.Add(Me.c_cashrec_TokenLicenseNumber)
        Me.TokenGB.Controls.Add(Me.l_cashrecdet_TokenLicenseNumber)
        Me.TokenGB.Controls.Add(Me.c_cashrec_TokenCardNumber)
        Me.TokenGB.Controls.Add(Me.l_cashrecdet_TokenCardNumber)
        Me.TokenGB.Controls.Add(Me.TokenInvoice_Number)
        Me.TokenGB.Controls.Add(Me.Label24)
        Me.TokenGB.Controls.Add(Me.c_cashrec_TokenNumber)
        Me.TokenGB.Controls.Add(Me.l_cashrecdet_TokenNumber)
        Me.TokenGB.Controls.Add(Me.n_cashrec_tokentype_Id)
        Me.TokenGB.Controls.Add(Me.Label27)
        Me.TokenGB.Controls.Add(Me.TokenInvoice_Date)
        Me.TokenGB.Controls.Add(Me.Label25)
        Me.TokenGB.Controls.Add(Me.c_cashrec_TokenMemberNumber)
        Me.TokenGB.Controls.Add(Me.l_cashrecdet_TokenMemberNumber)
        Me.TokenGB.Location = New System.Drawing.Point(256, 8)
        Me.TokenGB.Name = "TokenGB"
        Me.TokenGB.Size = New System.Drawing.Size(256, 192)
        Me.TokenGB.TabIndex = 219
        Me.TokenGB.TabStop = False
        Me.TokenGB.Tag = "CONTAINER"
        Me.TokenGB.Text = " Utalvány"
        '
        'c_cashrec_TokenLicenseNumber
        '
        Me.c_cashrec_TokenLicenseNumber.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_cashrec_TokenLicenseNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "cashrec_TokenLicenseNumber"))
        Me.c_cashrec_TokenLicenseNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_cashrec_TokenLicenseNumber.Location = New System.Drawing.Point(104, 64)
        Me.c_cashrec_TokenLicenseNumber.MaxLength = 8
        Me.c_cashrec_TokenLicenseNumber.Name = "c_cashrec_TokenLicenseNumber"
        Me.c_cashrec_TokenLicenseNumber.Size = New System.Drawing.Size(144, 20)
        Me.c_cashrec_TokenLicenseNumber.TabIndex = 2
        Me.c_cashrec_TokenLicenseNumber.Tag = "INPUT"
        Me.c_cashrec_TokenLicenseNumber.Text = ""
        '
        'l_cashrecdet_TokenLicenseNumber
        '
        Me.l_cashrecdet_TokenLicenseNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_cashrecdet_TokenLicenseNumber.Location = New System.Drawing.Point(16, 64)
        Me.l_cashrecdet_TokenLicenseNumber.Name = "l_cashrecdet_TokenLicenseNumber"
        Me.l_cashrecdet_TokenLicenseNumber.Size = New System.Drawing.Size(112, 16)
        Me.l_cashrecdet_TokenLicenseNumber.TabIndex = 94
        Me.l_cashrecdet_TokenLicenseNumber.Text = "Engedélyszám:"
        '
        'c_cashrec_TokenCardNumber
        '
        Me.c_cashrec_TokenCardNumber.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_cashrec_TokenCardNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "cashrec_TokenCardNumber"))
        Me.c_cashrec_TokenCardNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_cashrec_TokenCardNumber.Location = New System.Drawing.Point(104, 40)
        Me.c_cashrec_TokenCardNumber.MaxLength = 19
        Me.c_cashrec_TokenCardNumber.Name = "c_cashrec_TokenCardNumber"
        Me.c_cashrec_TokenCardNumber.Size = New System.Drawing.Size(144, 20)
        Me.c_cashrec_TokenCardNumber.TabIndex = 1
        Me.c_cashrec_TokenCardNumber.Tag = "INPUT"
        Me.c_cashrec_TokenCardNumber.Text = ""
        '
        'l_cashrecdet_TokenCardNumber
        '
        Me.l_cashrecdet_TokenCardNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_cashrecdet_TokenCardNumber.Location = New System.Drawing.Point(16, 40)
        Me.l_cashrecdet_TokenCardNumber.Name = "l_cashrecdet_TokenCardNumber"
        Me.l_cashrecdet_TokenCardNumber.Size = New System.Drawing.Size(112, 16)
        Me.l_cashrecdet_TokenCardNumber.TabIndex = 92
        Me.l_cashrecdet_TokenCardNumber.Text = "Kártyaszám:"
        '
        'TokenInvoice_Number
        '
        Me.TokenInvoice_Number.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.TokenInvoice_Number.Enabled = False
        Me.TokenInvoice_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TokenInvoice_Number.Location = New System.Drawing.Point(104, 160)
        Me.TokenInvoice_Number.Name = "TokenInvoice_Number"
        Me.TokenInvoice_Number.Size = New System.Drawing.Size(144, 20)
        Me.TokenInvoice_Number.TabIndex = 6
        Me.TokenInvoice_Number.Text = ""
        Me.TokenInvoice_Number.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(16, 160)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(96, 16)
        Me.Label24.TabIndex = 88
        Me.Label24.Text = "Számlaszám:"
        '
        'c_cashrec_TokenNumber
        '
        Me.c_cashrec_TokenNumber.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_cashrec_TokenNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "cashrec_TokenNumber"))
        Me.c_cashrec_TokenNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_cashrec_TokenNumber.Location = New System.Drawing.Point(104, 88)
        Me.c_cashrec_TokenNumber.MaxLength = 20
        Me.c_cashrec_TokenNumber.Name = "c_cashrec_TokenNumber"
        Me.c_cashrec_TokenNumber.Size = New System.Drawing.Size(144, 20)
        Me.c_cashrec_TokenNumber.TabIndex = 3
        Me.c_cashrec_TokenNumber.Tag = "INPUT"
        Me.c_cashrec_TokenNumber.Text = ""
        '
        'l_cashrecdet_TokenNumber
        '
        Me.l_cashrecdet_TokenNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_cashrecdet_TokenNumber.Location = New System.Drawing.Point(16, 88)
        Me.l_cashrecdet_TokenNumber.Name = "l_cashrecdet_TokenNumber"
        Me.l_cashrecdet_TokenNumber.Size = New System.Drawing.Size(112, 16)
        Me.l_cashrecdet_TokenNumber.TabIndex = 70
        Me.l_cashrecdet_TokenNumber.Text = "Utalványszám:"
        '
        'n_cashrec_tokentype_Id
        '
        Me.n_cashrec_tokentype_Id.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.n_cashrec_tokentype_Id.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "cashrec_tokentype_TechId"))
        Me.n_cashrec_tokentype_Id.DataSource = Me.CashReceiptDS.istTokenType
        Me.n_cashrec_tokentype_Id.DisplayMember = "tokentype_Name"
        Me.n_cashrec_tokentype_Id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_cashrec_tokentype_Id.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_cashrec_tokentype_Id.ItemHeight = 13
        Me.n_cashrec_tokentype_Id.Location = New System.Drawing.Point(104, 16)
        Me.n_cashrec_tokentype_Id.Name = "n_cashrec_tokentype_Id"
        Me.n_cashrec_tokentype_Id.Size = New System.Drawing.Size(144, 21)
        Me.n_cashrec_tokentype_Id.TabIndex = 0
        Me.n_cashrec_tokentype_Id.Tag = "INPUT"
        Me.n_cashrec_tokentype_Id.ValueMember = "tokentype_UniId"
        '
        'Label27
        '
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(16, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(96, 16)
        Me.Label27.TabIndex = 56
        Me.Label27.Text = "Típus:"
        '
        'TokenInvoice_Date
        '
        Me.TokenInvoice_Date.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.TokenInvoice_Date.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TokenInvoice_Date.Enabled = False
        Me.TokenInvoice_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TokenInvoice_Date.FormatType = C1.Win.C1Input.FormatTypeEnum.LongTime
        Me.TokenInvoice_Date.Location = New System.Drawing.Point(104, 136)
        Me.TokenInvoice_Date.Name = "TokenInvoice_Date"
        Me.TokenInvoice_Date.Size = New System.Drawing.Size(144, 20)
        Me.TokenInvoice_Date.TabIndex = 5
        Me.TokenInvoice_Date.Tag = Nothing
        Me.TokenInvoice_Date.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label25
        '
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(16, 136)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(96, 16)
        Me.Label25.TabIndex = 87
        Me.Label25.Text = "Számlázva:"
        '
        'c_cashrec_TokenMemberNumber
        '
        Me.c_cashrec_TokenMemberNumber.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_cashrec_TokenMemberNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "cashrec_TokenMemberNumber"))
        Me.c_cashrec_TokenMemberNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_cashrec_TokenMemberNumber.Location = New System.Drawing.Point(104, 112)
        Me.c_cashrec_TokenMemberNumber.MaxLength = 20
        Me.c_cashrec_TokenMemberNumber.Name = "c_cashrec_TokenMemberNumber"
        Me.c_cashrec_TokenMemberNumber.Size = New System.Drawing.Size(144, 20)
        Me.c_cashrec_TokenMemberNumber.TabIndex = 4
        Me.c_cashrec_TokenMemberNumber.Tag = "INPUT"
        Me.c_cashrec_TokenMemberNumber.Text = ""
        '
        'l_cashrecdet_TokenMemberNumber
        '
        Me.l_cashrecdet_TokenMemberNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_cashrecdet_TokenMemberNumber.Location = New System.Drawing.Point(16, 112)
        Me.l_cashrecdet_TokenMemberNumber.Name = "l_cashrecdet_TokenMemberNumber"
        Me.l_cashrecdet_TokenMemberNumber.Size = New System.Drawing.Size(112, 16)
        Me.l_cashrecdet_TokenMemberNumber.TabIndex = 90
        Me.l_cashrecdet_TokenMemberNumber.Text = "Tagsági szám:"
        '
        'BankGB
        '
        Me.BankGB.Controls.Add(Me.cashrec_BankReceiptNumber)
        Me.BankGB.Controls.Add(Me.Label8)
        Me.BankGB.Controls.Add(Me.cashrec_Comment)
        Me.BankGB.Controls.Add(Me.Label18)
        Me.BankGB.Controls.Add(Me.cashrec_BankReceiptDate)
        Me.BankGB.Controls.Add(Me.Label7)
        Me.BankGB.Location = New System.Drawing.Point(256, 8)
        Me.BankGB.Name = "BankGB"
        Me.BankGB.Size = New System.Drawing.Size(256, 187)
        Me.BankGB.TabIndex = 239
        Me.BankGB.TabStop = False
        Me.BankGB.Tag = "CONTAINER"
        Me.BankGB.Text = " Bank"
        '
        'cashrec_BankReceiptNumber
        '
        Me.cashrec_BankReceiptNumber.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.cashrec_BankReceiptNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "cashrec_BankReceiptNumber"))
        Me.cashrec_BankReceiptNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.cashrec_BankReceiptNumber, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.cashrec_BankReceiptNumber.Location = New System.Drawing.Point(100, 21)
        Me.cashrec_BankReceiptNumber.MaxLength = 19
        Me.cashrec_BankReceiptNumber.Name = "cashrec_BankReceiptNumber"
        Me.cashrec_BankReceiptNumber.Size = New System.Drawing.Size(140, 20)
        Me.cashrec_BankReceiptNumber.TabIndex = 0
        Me.cashrec_BankReceiptNumber.Tag = "INPUT"
        Me.cashrec_BankReceiptNumber.Text = ""
        '
        'Label8
        '
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(8, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 16)
        Me.Label8.TabIndex = 92
        Me.Label8.Text = "Kivonat sorszáma:"
        '
        'cashrec_Comment
        '
        Me.cashrec_Comment.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.cashrec_Comment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "cashrec_Comment"))
        Me.cashrec_Comment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cashrec_Comment.Location = New System.Drawing.Point(11, 86)
        Me.cashrec_Comment.MaxLength = 500
        Me.cashrec_Comment.Multiline = True
        Me.cashrec_Comment.Name = "cashrec_Comment"
        Me.cashrec_Comment.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.cashrec_Comment.Size = New System.Drawing.Size(229, 93)
        Me.cashrec_Comment.TabIndex = 2
        Me.cashrec_Comment.Tag = "INPUT"
        Me.cashrec_Comment.Text = ""
        '
        'Label18
        '
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(8, 69)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(112, 16)
        Me.Label18.TabIndex = 90
        Me.Label18.Text = "Megjegyzés:"
        '
        'cashrec_BankReceiptDate
        '
        Me.cashrec_BankReceiptDate.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.cashrec_BankReceiptDate.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cashrec_BankReceiptDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "cashrec_BankReceiptDate"))
        Me.cashrec_BankReceiptDate.Enabled = False
        Me.cashrec_BankReceiptDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cashrec_BankReceiptDate.FormatType = C1.Win.C1Input.FormatTypeEnum.MediumDate
        Me.cashrec_BankReceiptDate.Location = New System.Drawing.Point(100, 44)
        Me.cashrec_BankReceiptDate.Name = "cashrec_BankReceiptDate"
        Me.cashrec_BankReceiptDate.Size = New System.Drawing.Size(140, 20)
        Me.cashrec_BankReceiptDate.TabIndex = 1
        Me.cashrec_BankReceiptDate.Tag = "INPUT"
        Me.cashrec_BankReceiptDate.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label7
        '
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(8, 47)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 16)
        Me.Label7.TabIndex = 94
        Me.Label7.Text = "Utalás dátuma:"
        '
        'CreditCardGB
        '
        Me.CreditCardGB.Controls.Add(Me.c_cashrec_TransNumber)
        Me.CreditCardGB.Controls.Add(Me.c_cashrec_BankAccountNumber)
        Me.CreditCardGB.Controls.Add(Me.l_cashrecdet_BankAccountNumber)
        Me.CreditCardGB.Controls.Add(Me.l_cashrecdet_TransNumber)
        Me.CreditCardGB.Location = New System.Drawing.Point(256, 8)
        Me.CreditCardGB.Name = "CreditCardGB"
        Me.CreditCardGB.Size = New System.Drawing.Size(256, 77)
        Me.CreditCardGB.TabIndex = 238
        Me.CreditCardGB.TabStop = False
        Me.CreditCardGB.Tag = "CONTAINER"
        Me.CreditCardGB.Text = " Hitelkártya"
        '
        'c_cashrec_TransNumber
        '
        Me.c_cashrec_TransNumber.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_cashrec_TransNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "cashrec_TransNumber"))
        Me.ErrorProvider.SetError(Me.c_cashrec_TransNumber, "jjj")
        Me.c_cashrec_TransNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconPadding(Me.c_cashrec_TransNumber, -160)
        Me.c_cashrec_TransNumber.Location = New System.Drawing.Point(104, 48)
        Me.c_cashrec_TransNumber.MaxLength = 8
        Me.c_cashrec_TransNumber.Name = "c_cashrec_TransNumber"
        Me.c_cashrec_TransNumber.Size = New System.Drawing.Size(143, 20)
        Me.c_cashrec_TransNumber.TabIndex = 95
        Me.c_cashrec_TransNumber.Tag = "INPUT-SEARCH"
        Me.c_cashrec_TransNumber.Text = ""
        '
        'c_cashrec_BankAccountNumber
        '
        Me.c_cashrec_BankAccountNumber.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_cashrec_BankAccountNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "cashrec_BankAccountNumber"))
        Me.ErrorProvider.SetError(Me.c_cashrec_BankAccountNumber, "jjj")
        Me.c_cashrec_BankAccountNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconPadding(Me.c_cashrec_BankAccountNumber, -160)
        Me.c_cashrec_BankAccountNumber.Location = New System.Drawing.Point(104, 24)
        Me.c_cashrec_BankAccountNumber.MaxLength = 19
        Me.c_cashrec_BankAccountNumber.Name = "c_cashrec_BankAccountNumber"
        Me.c_cashrec_BankAccountNumber.Size = New System.Drawing.Size(142, 20)
        Me.c_cashrec_BankAccountNumber.TabIndex = 93
        Me.c_cashrec_BankAccountNumber.Tag = "INPUT-SEARCH"
        Me.c_cashrec_BankAccountNumber.Text = ""
        '
        'l_cashrecdet_BankAccountNumber
        '
        Me.l_cashrecdet_BankAccountNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_cashrecdet_BankAccountNumber.Location = New System.Drawing.Point(10, 26)
        Me.l_cashrecdet_BankAccountNumber.Name = "l_cashrecdet_BankAccountNumber"
        Me.l_cashrecdet_BankAccountNumber.Size = New System.Drawing.Size(112, 16)
        Me.l_cashrecdet_BankAccountNumber.TabIndex = 240
        Me.l_cashrecdet_BankAccountNumber.Text = "Hitelkártyaszám:"
        '
        'l_cashrecdet_TransNumber
        '
        Me.l_cashrecdet_TransNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_cashrecdet_TransNumber.Location = New System.Drawing.Point(9, 49)
        Me.l_cashrecdet_TransNumber.Name = "l_cashrecdet_TransNumber"
        Me.l_cashrecdet_TransNumber.Size = New System.Drawing.Size(112, 16)
        Me.l_cashrecdet_TransNumber.TabIndex = 240
        Me.l_cashrecdet_TransNumber.Text = "Tranzak. szám:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.ItemSize = New System.Drawing.Size(86, 18)
        Me.TabControl1.Location = New System.Drawing.Point(7, 87)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(529, 233)
        Me.TabControl1.TabIndex = 228
        Me.TabControl1.Tag = "CONTAINER"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DetailedPanel)
        Me.TabPage1.Controls.Add(Me.cashrec_Printed)
        Me.TabPage1.Controls.Add(Me.PrintBT)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.n_cashrec_PriceSum)
        Me.TabPage1.Controls.Add(Me.cashrec_Price3)
        Me.TabPage1.Controls.Add(Me.cashrec_Price2)
        Me.TabPage1.Controls.Add(Me.cashrec_Price1)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.n_cashrec_pretence_Id)
        Me.TabPage1.Controls.Add(Me.c_cashrec_Item1)
        Me.TabPage1.Controls.Add(Me.c_cashrec_Item3)
        Me.TabPage1.Controls.Add(Me.c_cashrec_Item2)
        Me.TabPage1.Controls.Add(Me.CurrencyGB)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(521, 207)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "CONTAINER"
        Me.TabPage1.Text = "Bizonylat adatai"
        '
        'DetailedPanel
        '
        Me.DetailedPanel.Controls.Add(Me.CurrencyBaseLabel)
        Me.DetailedPanel.Controls.Add(Me.BaseLabel)
        Me.DetailedPanel.Controls.Add(Me.n_cashrec_PriceBase)
        Me.DetailedPanel.Controls.Add(Me.PayedLabel)
        Me.DetailedPanel.Controls.Add(Me.n_cashrec_PricePayed)
        Me.DetailedPanel.Controls.Add(Me.n_cashrecdet_curr_id)
        Me.DetailedPanel.Controls.Add(Me.CurrencyRate)
        Me.DetailedPanel.Controls.Add(Me.cashrec_CurrencyLabel)
        Me.DetailedPanel.Controls.Add(Me.cashrec_PriceHUF1)
        Me.DetailedPanel.Controls.Add(Me.HUFLabel)
        Me.DetailedPanel.Location = New System.Drawing.Point(16, 56)
        Me.DetailedPanel.Name = "DetailedPanel"
        Me.DetailedPanel.Size = New System.Drawing.Size(368, 80)
        Me.DetailedPanel.TabIndex = 241
        Me.DetailedPanel.Tag = "CONTAINER"
        '
        'CurrencyBaseLabel
        '
        Me.CurrencyBaseLabel.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.CurrencyBaseLabel.DataSource = Me.CurrencyView
        Me.CurrencyBaseLabel.DisplayMember = "curr_Name"
        Me.CurrencyBaseLabel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CurrencyBaseLabel.Enabled = False
        Me.CurrencyBaseLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CurrencyBaseLabel.ItemHeight = 13
        Me.CurrencyBaseLabel.Location = New System.Drawing.Point(200, 56)
        Me.CurrencyBaseLabel.Name = "CurrencyBaseLabel"
        Me.CurrencyBaseLabel.Size = New System.Drawing.Size(56, 21)
        Me.CurrencyBaseLabel.TabIndex = 245
        Me.CurrencyBaseLabel.Tag = ""
        Me.CurrencyBaseLabel.ValueMember = "curr_UniId"
        '
        'CurrencyView
        '
        Me.CurrencyView.Table = Me.CashReceiptDS.istCurrency
        '
        'BaseLabel
        '
        Me.BaseLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BaseLabel.Location = New System.Drawing.Point(0, 56)
        Me.BaseLabel.Name = "BaseLabel"
        Me.BaseLabel.Size = New System.Drawing.Size(72, 16)
        Me.BaseLabel.TabIndex = 244
        Me.BaseLabel.Text = "Bázisösszeg:"
        Me.BaseLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'n_cashrec_PriceBase
        '
        Me.n_cashrec_PriceBase.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.n_cashrec_PriceBase.CustomFormat = "#####,####0.#0"
        Me.n_cashrec_PriceBase.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "cashrec_PriceBase"))
        Me.n_cashrec_PriceBase.DataType = GetType(Decimal)
        Me.n_cashrec_PriceBase.Enabled = False
        Me.n_cashrec_PriceBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_cashrec_PriceBase.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.n_cashrec_PriceBase.Location = New System.Drawing.Point(256, 56)
        Me.n_cashrec_PriceBase.Name = "n_cashrec_PriceBase"
        Me.n_cashrec_PriceBase.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.n_cashrec_PriceBase.Size = New System.Drawing.Size(88, 19)
        Me.n_cashrec_PriceBase.TabIndex = 243
        Me.n_cashrec_PriceBase.Tag = "INPUT"
        Me.n_cashrec_PriceBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PayedLabel
        '
        Me.PayedLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PayedLabel.Location = New System.Drawing.Point(0, 8)
        Me.PayedLabel.Name = "PayedLabel"
        Me.PayedLabel.Size = New System.Drawing.Size(72, 16)
        Me.PayedLabel.TabIndex = 242
        Me.PayedLabel.Text = "Fizetve:"
        Me.PayedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'n_cashrec_PricePayed
        '
        Me.n_cashrec_PricePayed.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.n_cashrec_PricePayed.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "cashrec_PricePayed"))
        Me.n_cashrec_PricePayed.DataType = GetType(Decimal)
        Me.n_cashrec_PricePayed.Enabled = False
        Me.n_cashrec_PricePayed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_cashrec_PricePayed.FormatType = C1.Win.C1Input.FormatTypeEnum.FixedPoint
        Me.n_cashrec_PricePayed.Location = New System.Drawing.Point(256, 8)
        Me.n_cashrec_PricePayed.Name = "n_cashrec_PricePayed"
        Me.n_cashrec_PricePayed.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.n_cashrec_PricePayed.Size = New System.Drawing.Size(88, 19)
        Me.n_cashrec_PricePayed.TabIndex = 241
        Me.n_cashrec_PricePayed.Tag = "INPUT"
        Me.n_cashrec_PricePayed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CurrencyRate
        '
        Me.CurrencyRate.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.CurrencyRate.DataType = GetType(Decimal)
        Me.CurrencyRate.Enabled = False
        Me.CurrencyRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CurrencyRate.FormatType = C1.Win.C1Input.FormatTypeEnum.FixedPoint
        Me.CurrencyRate.Location = New System.Drawing.Point(256, 32)
        Me.CurrencyRate.Name = "CurrencyRate"
        Me.CurrencyRate.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.CurrencyRate.Size = New System.Drawing.Size(88, 19)
        Me.CurrencyRate.TabIndex = 240
        Me.CurrencyRate.Tag = "INPUT"
        Me.CurrencyRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cashrec_CurrencyLabel
        '
        Me.cashrec_CurrencyLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cashrec_CurrencyLabel.Location = New System.Drawing.Point(200, 32)
        Me.cashrec_CurrencyLabel.Name = "cashrec_CurrencyLabel"
        Me.cashrec_CurrencyLabel.Size = New System.Drawing.Size(56, 16)
        Me.cashrec_CurrencyLabel.TabIndex = 237
        Me.cashrec_CurrencyLabel.Text = "Árfolyam:"
        '
        'cashrec_PriceHUF1
        '
        Me.cashrec_PriceHUF1.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.cashrec_PriceHUF1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "cashrec_PriceHUF1"))
        Me.cashrec_PriceHUF1.DataType = GetType(Decimal)
        Me.cashrec_PriceHUF1.Enabled = False
        Me.cashrec_PriceHUF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cashrec_PriceHUF1.FormatType = C1.Win.C1Input.FormatTypeEnum.FixedPoint
        Me.cashrec_PriceHUF1.Location = New System.Drawing.Point(72, 32)
        Me.cashrec_PriceHUF1.Name = "cashrec_PriceHUF1"
        Me.cashrec_PriceHUF1.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.cashrec_PriceHUF1.Size = New System.Drawing.Size(88, 19)
        Me.cashrec_PriceHUF1.TabIndex = 4
        Me.cashrec_PriceHUF1.Tag = "INPUT"
        Me.cashrec_PriceHUF1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HUFLabel
        '
        Me.HUFLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HUFLabel.Location = New System.Drawing.Point(0, 32)
        Me.HUFLabel.Name = "HUFLabel"
        Me.HUFLabel.Size = New System.Drawing.Size(72, 16)
        Me.HUFLabel.TabIndex = 239
        Me.HUFLabel.Text = "Összeg HUF:"
        Me.HUFLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cashrec_Printed
        '
        Me.cashrec_Printed.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "cashrec_Printed"))
        Me.cashrec_Printed.Enabled = False
        Me.cashrec_Printed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cashrec_Printed.Location = New System.Drawing.Point(430, 155)
        Me.cashrec_Printed.Name = "cashrec_Printed"
        Me.cashrec_Printed.Size = New System.Drawing.Size(16, 16)
        Me.cashrec_Printed.TabIndex = 243
        '
        'PrintBT
        '
        Me.PrintBT.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PrintBT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PrintBT.Location = New System.Drawing.Point(424, 152)
        Me.PrintBT.Name = "PrintBT"
        Me.PrintBT.Size = New System.Drawing.Size(88, 22)
        Me.PrintBT.TabIndex = 242
        Me.PrintBT.Tag = "77-CONTROL"
        Me.PrintBT.Text = "       Nyomtatva"
        Me.PrintBT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'n_cashrec_PriceSum
        '
        Me.n_cashrec_PriceSum.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.n_cashrec_PriceSum.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "cashrec_PriceSum"))
        Me.n_cashrec_PriceSum.DataType = GetType(Decimal)
        Me.n_cashrec_PriceSum.Enabled = False
        Me.n_cashrec_PriceSum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_cashrec_PriceSum.FormatType = C1.Win.C1Input.FormatTypeEnum.FixedPoint
        Me.n_cashrec_PriceSum.Location = New System.Drawing.Point(272, 152)
        Me.n_cashrec_PriceSum.Name = "n_cashrec_PriceSum"
        Me.n_cashrec_PriceSum.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.n_cashrec_PriceSum.Size = New System.Drawing.Size(88, 19)
        Me.n_cashrec_PriceSum.TabIndex = 10
        Me.n_cashrec_PriceSum.Tag = "SEARCH"
        Me.n_cashrec_PriceSum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cashrec_Price3
        '
        Me.cashrec_Price3.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.cashrec_Price3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "cashrec_Price3"))
        Me.cashrec_Price3.DataType = GetType(Decimal)
        Me.cashrec_Price3.Enabled = False
        Me.cashrec_Price3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cashrec_Price3.FormatType = C1.Win.C1Input.FormatTypeEnum.FixedPoint
        Me.cashrec_Price3.Location = New System.Drawing.Point(312, 96)
        Me.cashrec_Price3.Name = "cashrec_Price3"
        Me.cashrec_Price3.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.cashrec_Price3.Size = New System.Drawing.Size(88, 19)
        Me.cashrec_Price3.TabIndex = 8
        Me.cashrec_Price3.Tag = "INPUT"
        Me.cashrec_Price3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cashrec_Price2
        '
        Me.cashrec_Price2.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.cashrec_Price2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "cashrec_Price2"))
        Me.cashrec_Price2.DataType = GetType(Decimal)
        Me.cashrec_Price2.Enabled = False
        Me.cashrec_Price2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cashrec_Price2.FormatType = C1.Win.C1Input.FormatTypeEnum.FixedPoint
        Me.cashrec_Price2.Location = New System.Drawing.Point(312, 64)
        Me.cashrec_Price2.Name = "cashrec_Price2"
        Me.cashrec_Price2.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.cashrec_Price2.Size = New System.Drawing.Size(88, 19)
        Me.cashrec_Price2.TabIndex = 6
        Me.cashrec_Price2.Tag = "INPUT"
        Me.cashrec_Price2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cashrec_Price1
        '
        Me.cashrec_Price1.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.cashrec_Price1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "cashrec_Price1"))
        Me.cashrec_Price1.DataType = GetType(Decimal)
        Me.cashrec_Price1.Enabled = False
        Me.cashrec_Price1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cashrec_Price1.FormatType = C1.Win.C1Input.FormatTypeEnum.FixedPoint
        Me.cashrec_Price1.Location = New System.Drawing.Point(312, 32)
        Me.cashrec_Price1.Name = "cashrec_Price1"
        Me.cashrec_Price1.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.cashrec_Price1.Size = New System.Drawing.Size(88, 19)
        Me.cashrec_Price1.TabIndex = 3
        Me.cashrec_Price1.Tag = "INPUT"
        Me.cashrec_Price1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CurrencyGB
        '
        Me.CurrencyGB.Controls.Add(Me.CurrencyLabel)
        Me.CurrencyGB.Location = New System.Drawing.Point(408, 24)
        Me.CurrencyGB.Name = "CurrencyGB"
        Me.CurrencyGB.Size = New System.Drawing.Size(104, 104)
        Me.CurrencyGB.TabIndex = 230
        Me.CurrencyGB.TabStop = False
        '
        'CurrencyLabel
        '
        Me.CurrencyLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CurrencyLabel.Font = New System.Drawing.Font("Arial", 27.75!)
        Me.CurrencyLabel.ForeColor = System.Drawing.Color.Black
        Me.CurrencyLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CurrencyLabel.Location = New System.Drawing.Point(3, 16)
        Me.CurrencyLabel.Name = "CurrencyLabel"
        Me.CurrencyLabel.Size = New System.Drawing.Size(98, 85)
        Me.CurrencyLabel.TabIndex = 229
        Me.CurrencyLabel.Text = "HUF"
        Me.CurrencyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.BankName)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.cashrec_DeliveredDate)
        Me.TabPage2.Controls.Add(Me.cashrec_Delivered)
        Me.TabPage2.Controls.Add(Me.DeliveredBT)
        Me.TabPage2.Controls.Add(Me.n_res_Number)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.inv_Number)
        Me.TabPage2.Controls.Add(Me.c_cashrec_PositionNumber)
        Me.TabPage2.Controls.Add(Me.szamlaLB)
        Me.TabPage2.Controls.Add(Me.l_cashrecdet_TNNumber)
        Me.TabPage2.Controls.Add(Me.BankGB)
        Me.TabPage2.Controls.Add(Me.CreditCardGB)
        Me.TabPage2.Controls.Add(Me.TokenGB)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(521, 207)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Tag = "CONTAINER"
        Me.TabPage2.Text = "Információk"
        '
        'BankName
        '
        Me.BankName.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.BankName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "BankName"))
        Me.BankName.Enabled = False
        Me.BankName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BankName.Location = New System.Drawing.Point(96, 80)
        Me.BankName.Name = "BankName"
        Me.BankName.Size = New System.Drawing.Size(152, 20)
        Me.BankName.TabIndex = 242
        Me.BankName.Tag = ""
        Me.BankName.Text = "BankName"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(0, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 241
        Me.Label2.Text = "Bankszámla:"
        '
        'cashrec_DeliveredDate
        '
        Me.cashrec_DeliveredDate.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.cashrec_DeliveredDate.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cashrec_DeliveredDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "cashrec_DeliveredDate"))
        Me.cashrec_DeliveredDate.Enabled = False
        Me.cashrec_DeliveredDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cashrec_DeliveredDate.FormatType = C1.Win.C1Input.FormatTypeEnum.LongTime
        Me.cashrec_DeliveredDate.Location = New System.Drawing.Point(104, 176)
        Me.cashrec_DeliveredDate.Name = "cashrec_DeliveredDate"
        Me.cashrec_DeliveredDate.Size = New System.Drawing.Size(120, 20)
        Me.cashrec_DeliveredDate.TabIndex = 240
        Me.cashrec_DeliveredDate.Tag = Nothing
        Me.cashrec_DeliveredDate.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'cashrec_Delivered
        '
        Me.cashrec_Delivered.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "cashrec_Delivered"))
        Me.cashrec_Delivered.Enabled = False
        Me.cashrec_Delivered.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cashrec_Delivered.Location = New System.Drawing.Point(14, 180)
        Me.cashrec_Delivered.Name = "cashrec_Delivered"
        Me.cashrec_Delivered.Size = New System.Drawing.Size(16, 16)
        Me.cashrec_Delivered.TabIndex = 235
        '
        'DeliveredBT
        '
        Me.DeliveredBT.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DeliveredBT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DeliveredBT.Location = New System.Drawing.Point(8, 176)
        Me.DeliveredBT.Name = "DeliveredBT"
        Me.DeliveredBT.Size = New System.Drawing.Size(88, 22)
        Me.DeliveredBT.TabIndex = 236
        Me.DeliveredBT.Tag = "62-CONTROL"
        Me.DeliveredBT.Text = "       Könyvelve"
        Me.DeliveredBT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'l_cashrec_Name
        '
        Me.l_cashrec_Name.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_cashrec_Name.Location = New System.Drawing.Point(9, 9)
        Me.l_cashrec_Name.Name = "l_cashrec_Name"
        Me.l_cashrec_Name.Size = New System.Drawing.Size(78, 16)
        Me.l_cashrec_Name.TabIndex = 229
        Me.l_cashrec_Name.Text = "Név:"
        '
        'cashrec_office_TechId
        '
        Me.cashrec_office_TechId.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.cashrec_office_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "cashrec_office_TechId"))
        Me.cashrec_office_TechId.DataSource = Me.CashReceiptDS.istOffice
        Me.cashrec_office_TechId.DisplayMember = "office_Name"
        Me.cashrec_office_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cashrec_office_TechId.Enabled = False
        Me.cashrec_office_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cashrec_office_TechId.ItemHeight = 13
        Me.cashrec_office_TechId.Location = New System.Drawing.Point(392, 32)
        Me.cashrec_office_TechId.Name = "cashrec_office_TechId"
        Me.cashrec_office_TechId.Size = New System.Drawing.Size(145, 21)
        Me.cashrec_office_TechId.TabIndex = 230
        Me.cashrec_office_TechId.ValueMember = "office_TechId"
        '
        'cashrec_user_TechId
        '
        Me.cashrec_user_TechId.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.cashrec_user_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "cashrec_user_TechId"))
        Me.cashrec_user_TechId.DataSource = Me.CashReceiptDS.istUser
        Me.cashrec_user_TechId.DisplayMember = "user_Name"
        Me.cashrec_user_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cashrec_user_TechId.Enabled = False
        Me.cashrec_user_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cashrec_user_TechId.ItemHeight = 13
        Me.cashrec_user_TechId.Location = New System.Drawing.Point(392, 78)
        Me.cashrec_user_TechId.Name = "cashrec_user_TechId"
        Me.cashrec_user_TechId.Size = New System.Drawing.Size(145, 21)
        Me.cashrec_user_TechId.TabIndex = 232
        Me.cashrec_user_TechId.ValueMember = "user_TechId"
        '
        'cashrec_Date
        '
        Me.cashrec_Date.BackColor = System.Drawing.Color.LightYellow
        Me.cashrec_Date.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cashrec_Date.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "cashrec_Date"))
        Me.cashrec_Date.Enabled = False
        Me.cashrec_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cashrec_Date.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDateLongTime
        Me.cashrec_Date.Location = New System.Drawing.Point(392, 56)
        Me.cashrec_Date.Name = "cashrec_Date"
        Me.cashrec_Date.Size = New System.Drawing.Size(145, 20)
        Me.cashrec_Date.TabIndex = 241
        Me.cashrec_Date.Tag = Nothing
        Me.cashrec_Date.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'CashReceiptDA
        '
        Me.CashReceiptDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.CashReceiptDA.InsertCommand = Me.SqlInsertCommand1
        Me.CashReceiptDA.SelectCommand = Me.SqlSelectCommand1
        Me.CashReceiptDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istCashReceipt", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("cashrec_UniId", "cashrec_UniId"), New System.Data.Common.DataColumnMapping("cashrec_SysActive", "cashrec_SysActive"), New System.Data.Common.DataColumnMapping("cashrec_cashreg_UniId", "cashrec_cashreg_UniId"), New System.Data.Common.DataColumnMapping("cashrec_office_TechId", "cashrec_office_TechId"), New System.Data.Common.DataColumnMapping("cashrec_user_TechId", "cashrec_user_TechId"), New System.Data.Common.DataColumnMapping("cashrec_res_TechId", "cashrec_res_TechId"), New System.Data.Common.DataColumnMapping("cashrec_inv_TechId", "cashrec_inv_TechId"), New System.Data.Common.DataColumnMapping("cashrec_supp_TechId", "cashrec_supp_TechId"), New System.Data.Common.DataColumnMapping("cashrec_insinv_TechId", "cashrec_insinv_TechId"), New System.Data.Common.DataColumnMapping("cashrec_tokentype_TechId", "cashrec_tokentype_TechId"), New System.Data.Common.DataColumnMapping("cashrec_Number", "cashrec_Number"), New System.Data.Common.DataColumnMapping("cashrec_Date", "cashrec_Date"), New System.Data.Common.DataColumnMapping("cashrec_Name", "cashrec_Name"), New System.Data.Common.DataColumnMapping("cashrec_curr_UniId", "cashrec_curr_UniId"), New System.Data.Common.DataColumnMapping("cashrec_PriceSum", "cashrec_PriceSum"), New System.Data.Common.DataColumnMapping("cashrec_CurrencyRate", "cashrec_CurrencyRate"), New System.Data.Common.DataColumnMapping("cashrec_PriceSumHUF", "cashrec_PriceSumHUF"), New System.Data.Common.DataColumnMapping("cashrec_Item1", "cashrec_Item1"), New System.Data.Common.DataColumnMapping("cashrec_Item2", "cashrec_Item2"), New System.Data.Common.DataColumnMapping("cashrec_Item3", "cashrec_Item3"), New System.Data.Common.DataColumnMapping("cashrec_Price1", "cashrec_Price1"), New System.Data.Common.DataColumnMapping("cashrec_Price2", "cashrec_Price2"), New System.Data.Common.DataColumnMapping("cashrec_Price3", "cashrec_Price3"), New System.Data.Common.DataColumnMapping("cashrec_PriceHUF1", "cashrec_PriceHUF1"), New System.Data.Common.DataColumnMapping("cashrec_PriceHUF2", "cashrec_PriceHUF2"), New System.Data.Common.DataColumnMapping("cashrec_PriceHUF3", "cashrec_PriceHUF3"), New System.Data.Common.DataColumnMapping("cashrec_pretence_UniId", "cashrec_pretence_UniId"), New System.Data.Common.DataColumnMapping("cashrec_Printed", "cashrec_Printed"), New System.Data.Common.DataColumnMapping("cashrec_Storno", "cashrec_Storno"), New System.Data.Common.DataColumnMapping("cashrec_TransNumber", "cashrec_TransNumber"), New System.Data.Common.DataColumnMapping("cashrec_BankAccountNumber", "cashrec_BankAccountNumber"), New System.Data.Common.DataColumnMapping("cashrec_TokenNumber", "cashrec_TokenNumber"), New System.Data.Common.DataColumnMapping("cashrec_TokenMemberNumber", "cashrec_TokenMemberNumber"), New System.Data.Common.DataColumnMapping("cashrec_Delivered", "cashrec_Delivered"), New System.Data.Common.DataColumnMapping("cashrec_DeliveredDate", "cashrec_DeliveredDate"), New System.Data.Common.DataColumnMapping("cashrec_PositionNumber", "cashrec_PositionNumber"), New System.Data.Common.DataColumnMapping("cashrec_TokenCardNumber", "cashrec_TokenCardNumber"), New System.Data.Common.DataColumnMapping("cashrec_TokenLicenseNumber", "cashrec_TokenLicenseNumber"), New System.Data.Common.DataColumnMapping("cashrec_BankReceiptNumber", "cashrec_BankReceiptNumber"), New System.Data.Common.DataColumnMapping("cashrec_BankReceiptDate", "cashrec_BankReceiptDate"), New System.Data.Common.DataColumnMapping("cashrec_Comment", "cashrec_Comment")})})
        Me.CashReceiptDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istCashReceiptSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cashrec_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cashrec_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istCashReceiptSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_SysActive", System.Data.SqlDbType.Bit, 1, "cashrec_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_cashreg_UniId", System.Data.SqlDbType.Int, 4, "cashrec_cashreg_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_office_TechId", System.Data.SqlDbType.Int, 4, "cashrec_office_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_user_TechId", System.Data.SqlDbType.Int, 4, "cashrec_user_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_res_TechId", System.Data.SqlDbType.Int, 4, "cashrec_res_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_inv_UniId", System.Data.SqlDbType.Int, 4, "cashrec_inv_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_supp_UniId", System.Data.SqlDbType.Int, 4, "cashrec_supp_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_insinv_UniId", System.Data.SqlDbType.Int, 4, "cashrec_insinv_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_tokentype_TechId", System.Data.SqlDbType.Int, 4, "cashrec_tokentype_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Number", System.Data.SqlDbType.NVarChar, 10, "cashrec_Number"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Date", System.Data.SqlDbType.DateTime, 8, "cashrec_Date"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Name", System.Data.SqlDbType.NVarChar, 50, "cashrec_Name"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_curr_UniId", System.Data.SqlDbType.Int, 4, "cashrec_curr_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PriceSum", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_PriceSum", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PricePayed", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_PricePayed", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PriceSumHUF", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_PriceSumHUF", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Item1", System.Data.SqlDbType.NVarChar, 100, "cashrec_Item1"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Item2", System.Data.SqlDbType.NVarChar, 100, "cashrec_Item2"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Item3", System.Data.SqlDbType.NVarChar, 100, "cashrec_Item3"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Price1", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_Price1", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Price2", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_Price2", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Price3", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_Price3", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PriceHUF1", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_PriceHUF1", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PriceHUF2", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_PriceHUF2", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PriceHUF3", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_PriceHUF3", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_pretence_UniId", System.Data.SqlDbType.Int, 4, "cashrec_pretence_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Printed", System.Data.SqlDbType.Bit, 1, "cashrec_Printed"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Storno", System.Data.SqlDbType.Bit, 1, "cashrec_Storno"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_TransNumber", System.Data.SqlDbType.NVarChar, 20, "cashrec_TransNumber"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_BankAccountNumber", System.Data.SqlDbType.NVarChar, 20, "cashrec_BankAccountNumber"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_TokenNumber", System.Data.SqlDbType.NVarChar, 200, "cashrec_TokenNumber"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_TokenMemberNumber", System.Data.SqlDbType.NVarChar, 20, "cashrec_TokenMemberNumber"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Delivered", System.Data.SqlDbType.Bit, 1, "cashrec_Delivered"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_DeliveredDate", System.Data.SqlDbType.DateTime, 8, "cashrec_DeliveredDate"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PositionNumber", System.Data.SqlDbType.NVarChar, 30, "cashrec_PositionNumber"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_TokenCardNumber", System.Data.SqlDbType.NVarChar, 19, "cashrec_TokenCardNumber"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_TokenLicenseNumber", System.Data.SqlDbType.NVarChar, 8, "cashrec_TokenLicenseNumber"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_BankReceiptNumber", System.Data.SqlDbType.NVarChar, 50, "cashrec_BankReceiptNumber"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_BankReceiptDate", System.Data.SqlDbType.DateTime, 8, "cashrec_BankReceiptDate"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Comment", System.Data.SqlDbType.NVarChar, 500, "cashrec_Comment"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PriceBase", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_PriceBase", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istCashReceiptSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MaxRowsInPage", System.Data.SqlDbType.Int))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CurrentPage", System.Data.SqlDbType.Int, 4))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CashRegister_UniId", System.Data.SqlDbType.Int, 4))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_TechId", System.Data.SqlDbType.Int, 4))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@FinanceYear", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istCashReceiptSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_SysActive", System.Data.SqlDbType.Bit, 1, "cashrec_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_cashreg_UniId", System.Data.SqlDbType.Int, 4, "cashrec_cashreg_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_office_TechId", System.Data.SqlDbType.Int, 4, "cashrec_office_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_user_TechId", System.Data.SqlDbType.Int, 4, "cashrec_user_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_res_TechId", System.Data.SqlDbType.Int, 4, "cashrec_res_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_inv_UniId", System.Data.SqlDbType.Int, 4, "cashrec_inv_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_supp_UniId", System.Data.SqlDbType.Int, 4, "cashrec_supp_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_insinv_UniId", System.Data.SqlDbType.Int, 4, "cashrec_insinv_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_tokentype_TechId", System.Data.SqlDbType.Int, 4, "cashrec_tokentype_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Number", System.Data.SqlDbType.NVarChar, 10, "cashrec_Number"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Date", System.Data.SqlDbType.DateTime, 8, "cashrec_Date"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Name", System.Data.SqlDbType.NVarChar, 50, "cashrec_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_curr_UniId", System.Data.SqlDbType.Int, 4, "cashrec_curr_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PriceSum", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_PriceSum", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PricePayed", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_PricePayed", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PriceSumHUF", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_PriceSumHUF", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Item1", System.Data.SqlDbType.NVarChar, 100, "cashrec_Item1"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Item2", System.Data.SqlDbType.NVarChar, 100, "cashrec_Item2"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Item3", System.Data.SqlDbType.NVarChar, 100, "cashrec_Item3"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Price1", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_Price1", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Price2", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_Price2", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Price3", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_Price3", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PriceHUF1", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_PriceHUF1", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PriceHUF2", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_PriceHUF2", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PriceHUF3", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_PriceHUF3", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_pretence_UniId", System.Data.SqlDbType.Int, 4, "cashrec_pretence_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Printed", System.Data.SqlDbType.Bit, 1, "cashrec_Printed"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Storno", System.Data.SqlDbType.Bit, 1, "cashrec_Storno"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_TransNumber", System.Data.SqlDbType.NVarChar, 20, "cashrec_TransNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_BankAccountNumber", System.Data.SqlDbType.NVarChar, 20, "cashrec_BankAccountNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_TokenNumber", System.Data.SqlDbType.NVarChar, 200, "cashrec_TokenNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_TokenMemberNumber", System.Data.SqlDbType.NVarChar, 20, "cashrec_TokenMemberNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Delivered", System.Data.SqlDbType.Bit, 1, "cashrec_Delivered"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_DeliveredDate", System.Data.SqlDbType.DateTime, 8, "cashrec_DeliveredDate"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PositionNumber", System.Data.SqlDbType.NVarChar, 30, "cashrec_PositionNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_TokenCardNumber", System.Data.SqlDbType.NVarChar, 19, "cashrec_TokenCardNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_TokenLicenseNumber", System.Data.SqlDbType.NVarChar, 8, "cashrec_TokenLicenseNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_BankReceiptNumber", System.Data.SqlDbType.NVarChar, 50, "cashrec_BankReceiptNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_BankReceiptDate", System.Data.SqlDbType.DateTime, 8, "cashrec_BankReceiptDate"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Comment", System.Data.SqlDbType.NVarChar, 500, "cashrec_Comment"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cashrec_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cashrec_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_UniId", System.Data.SqlDbType.Int, 4, "cashrec_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PriceBase", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_PriceBase", System.Data.DataRowVersion.Current, Nothing))
        '
        'cashrec_Storno
        '
        Me.cashrec_Storno.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.ParentView, "cashrec_Storno"))
        Me.cashrec_Storno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cashrec_Storno.ForeColor = System.Drawing.Color.Red
        Me.cashrec_Storno.Location = New System.Drawing.Point(232, 83)
        Me.cashrec_Storno.Name = "cashrec_Storno"
        Me.cashrec_Storno.Size = New System.Drawing.Size(88, 16)
        Me.cashrec_Storno.TabIndex = 242
        Me.cashrec_Storno.Text = "Stornózva"
        Me.cashrec_Storno.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'daldelorCashReceipt
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(546, 327)
        Me.Controls.Add(Me.cashrec_Storno)
        Me.Controls.Add(Me.cashrec_Date)
        Me.Controls.Add(Me.cashrec_user_TechId)
        Me.Controls.Add(Me.cashrec_office_TechId)
        Me.Controls.Add(Me.l_cashrec_Name)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.c_cashrec_Number)
        Me.Controls.Add(Me.c_cashrec_Name)
        Me.Controls.Add(Me.l_cashrecdet_Number)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Log = True
        Me.LogFields = "cashrec_Number"
        Me.Name = "daldelorCashReceipt"
        Me.TableStartPosition = CaltaVik.Enums.StartPositions.WindowsDefault
        Me.Text = "Bizonylatok"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.Label14, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.l_cashrecdet_Number, 0)
        Me.Controls.SetChildIndex(Me.c_cashrec_Name, 0)
        Me.Controls.SetChildIndex(Me.c_cashrec_Number, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.l_cashrec_Name, 0)
        Me.Controls.SetChildIndex(Me.cashrec_office_TechId, 0)
        Me.Controls.SetChildIndex(Me.cashrec_user_TechId, 0)
        Me.Controls.SetChildIndex(Me.cashrec_Date, 0)
        Me.Controls.SetChildIndex(Me.cashrec_Storno, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashReceiptDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PretenceView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TokenGB.ResumeLayout(False)
        CType(Me.TokenInvoice_Date, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BankGB.ResumeLayout(False)
        CType(Me.cashrec_BankReceiptDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CreditCardGB.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.DetailedPanel.ResumeLayout(False)
        CType(Me.CurrencyView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_cashrec_PriceBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_cashrec_PricePayed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrencyRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cashrec_PriceHUF1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_cashrec_PriceSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cashrec_Price3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cashrec_Price2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cashrec_Price1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CurrencyGB.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        CType(Me.cashrec_DeliveredDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cashrec_Date, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
