Partial Public Class FinanceTool2
    Inherits CaltaVik.DataForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FinanceTool2))
        Me.ReservationNumber = New System.Windows.Forms.TextBox
        Me.ResNumberLabel = New System.Windows.Forms.Label
        Me.ClientName = New System.Windows.Forms.TextBox
        Me.PositionNumber = New System.Windows.Forms.TextBox
        Me.PosNumberLabel = New System.Windows.Forms.Label
        Me.ClientLabel = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Currency_Remainder = New System.Windows.Forms.ComboBox
        Me.InvoiceCurrencyView = New System.Data.DataView
        Me.FinanceTool2DS1 = New Finance.FinanceTool2DS
        Me.Currency_Payed = New System.Windows.Forms.ComboBox
        Me.Currency_PriceSum = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Remainder = New C1.Win.C1Input.C1TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Payed = New C1.Win.C1Input.C1TextBox
        Me.Label_PriceSum = New System.Windows.Forms.Label
        Me.PriceSum = New C1.Win.C1Input.C1TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.PaymentMode = New System.Windows.Forms.ComboBox
        Me.PaymodeView = New System.Data.DataView
        Me.Label6 = New System.Windows.Forms.Label
        Me.Currency_Sum = New System.Windows.Forms.ComboBox
        Me.SumCurrencyView = New System.Data.DataView
        Me.Sum = New C1.Win.C1Input.C1TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Percent = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.CashRegister = New System.Windows.Forms.ComboBox
        Me.CashRegisterView = New System.Data.DataView
        Me.Label8 = New System.Windows.Forms.Label
        Me.BankGB = New System.Windows.Forms.GroupBox
        Me.cashrec_BankReceiptNumber = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cashrec_Comment = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.cashrec_BankReceiptDate = New C1.Win.C1Input.C1DateEdit
        Me.Label14 = New System.Windows.Forms.Label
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
        Me.CreditCardGB = New System.Windows.Forms.GroupBox
        Me.cashrec_TransNumber = New System.Windows.Forms.TextBox
        Me.cashrec_CreditcardNumber = New System.Windows.Forms.TextBox
        Me.l_cashrecdet_BankAccountNumber = New System.Windows.Forms.Label
        Me.l_cashrecdet_TransNumber = New System.Windows.Forms.Label
        Me.Currency_InvoiceSum = New System.Windows.Forms.ComboBox
        Me.InvoiceSum = New C1.Win.C1Input.C1TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.CashReceiptBTN = New System.Windows.Forms.Button
        Me.CurrencyRate_PriceHUF = New C1.Win.C1Input.C1TextBox
        Me.PriceHUF = New C1.Win.C1Input.C1TextBox
        Me.HUFLabel = New System.Windows.Forms.Label
        Me.HUFLBL = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.InvoiceGroupBox = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.InvoicePercent = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.inv_invtype_UniId = New System.Windows.Forms.ComboBox
        Me.InvoiceTypeView = New System.Data.DataView
        Me.Label2 = New System.Windows.Forms.Label
        Me.PayGroupBox = New System.Windows.Forms.GroupBox
        Me.BaseHelpLabel = New System.Windows.Forms.Label
        Me.HUFHelpLabel = New System.Windows.Forms.Label
        Me.InvoicePanel = New System.Windows.Forms.Panel
        Me.LockSumForInvoice = New System.Windows.Forms.RadioButton
        Me.LockInvoice = New System.Windows.Forms.RadioButton
        Me.LockInvoiceRate = New System.Windows.Forms.RadioButton
        Me.HufPanel = New System.Windows.Forms.Panel
        Me.LockSumForHUF = New System.Windows.Forms.RadioButton
        Me.LockHUF = New System.Windows.Forms.RadioButton
        Me.LockHUFRate = New System.Windows.Forms.RadioButton
        Me.Label15 = New System.Windows.Forms.Label
        Me.CurrencyRate_PriceBase = New C1.Win.C1Input.C1TextBox
        Me.Currency_PriceBase = New System.Windows.Forms.ComboBox
        Me.PriceBase = New C1.Win.C1Input.C1TextBox
        Me.FormLabel = New System.Windows.Forms.Label
        Me.PayCheckBox = New System.Windows.Forms.CheckBox
        Me.InvoiceCheckBox = New System.Windows.Forms.CheckBox
        Me.InvoiceNumber = New System.Windows.Forms.TextBox
        Me.InvoiceLabel = New System.Windows.Forms.Label
        Me.InvoicedLabel = New System.Windows.Forms.Label
        Me.Invoiced = New C1.Win.C1Input.C1TextBox
        Me.Currency_Invoiced = New System.Windows.Forms.ComboBox
        Me.Invoiceable = New C1.Win.C1Input.C1TextBox
        Me.Currency_Invoiceable = New System.Windows.Forms.ComboBox
        Me.Label_Invoiceable = New System.Windows.Forms.Label
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceCurrencyView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinanceTool2DS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Remainder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Payed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriceSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymodeView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SumCurrencyView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Percent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CashRegisterView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BankGB.SuspendLayout()
        CType(Me.cashrec_BankReceiptDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TokenGB.SuspendLayout()
        CType(Me.TokenInvoice_Date, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CreditCardGB.SuspendLayout()
        CType(Me.InvoiceSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrencyRate_PriceHUF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriceHUF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InvoiceGroupBox.SuspendLayout()
        CType(Me.InvoicePercent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceTypeView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PayGroupBox.SuspendLayout()
        Me.InvoicePanel.SuspendLayout()
        Me.HufPanel.SuspendLayout()
        CType(Me.CurrencyRate_PriceBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriceBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Invoiced, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Invoiceable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ReservationNumber
        '
        Me.ReservationNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ReservationNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ReservationNumber.Enabled = False
        Me.ReservationNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ReservationNumber.Location = New System.Drawing.Point(112, 56)
        Me.ReservationNumber.Name = "ReservationNumber"
        Me.ReservationNumber.Size = New System.Drawing.Size(216, 20)
        Me.ReservationNumber.TabIndex = 257
        Me.ReservationNumber.Tag = ""
        Me.ReservationNumber.Text = ""
        '
        'ResNumberLabel
        '
        Me.ResNumberLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ResNumberLabel.Location = New System.Drawing.Point(8, 59)
        Me.ResNumberLabel.Name = "ResNumberLabel"
        Me.ResNumberLabel.Size = New System.Drawing.Size(160, 16)
        Me.ResNumberLabel.TabIndex = 258
        Me.ResNumberLabel.Text = "Foglalásszám:"
        '
        'ClientName
        '
        Me.ClientName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ClientName.Enabled = False
        Me.ClientName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ClientName.Location = New System.Drawing.Point(112, 8)
        Me.ClientName.Name = "ClientName"
        Me.ClientName.Size = New System.Drawing.Size(216, 20)
        Me.ClientName.TabIndex = 253
        Me.ClientName.Tag = ""
        Me.ClientName.Text = ""
        '
        'PositionNumber
        '
        Me.PositionNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.PositionNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.PositionNumber.Enabled = False
        Me.PositionNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PositionNumber.Location = New System.Drawing.Point(112, 32)
        Me.PositionNumber.Name = "PositionNumber"
        Me.PositionNumber.Size = New System.Drawing.Size(216, 20)
        Me.PositionNumber.TabIndex = 255
        Me.PositionNumber.Tag = ""
        Me.PositionNumber.Text = ""
        '
        'PosNumberLabel
        '
        Me.PosNumberLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PosNumberLabel.Location = New System.Drawing.Point(8, 35)
        Me.PosNumberLabel.Name = "PosNumberLabel"
        Me.PosNumberLabel.Size = New System.Drawing.Size(208, 16)
        Me.PosNumberLabel.TabIndex = 256
        Me.PosNumberLabel.Text = "Pozíciószám:"
        '
        'ClientLabel
        '
        Me.ClientLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ClientLabel.Location = New System.Drawing.Point(8, 11)
        Me.ClientLabel.Name = "ClientLabel"
        Me.ClientLabel.Size = New System.Drawing.Size(184, 16)
        Me.ClientLabel.TabIndex = 254
        Me.ClientLabel.Text = "Megrendelő neve:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(8, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(608, 8)
        Me.GroupBox1.TabIndex = 259
        Me.GroupBox1.TabStop = False
        '
        'Currency_Remainder
        '
        Me.Currency_Remainder.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Currency_Remainder.DataSource = Me.InvoiceCurrencyView
        Me.Currency_Remainder.DisplayMember = "curr_Name"
        Me.Currency_Remainder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Currency_Remainder.Enabled = False
        Me.Currency_Remainder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Currency_Remainder.ItemHeight = 13
        Me.Currency_Remainder.Location = New System.Drawing.Point(240, 144)
        Me.Currency_Remainder.Name = "Currency_Remainder"
        Me.Currency_Remainder.Size = New System.Drawing.Size(56, 21)
        Me.Currency_Remainder.TabIndex = 265
        Me.Currency_Remainder.Tag = ""
        Me.Currency_Remainder.ValueMember = "curr_UniId"
        '
        'InvoiceCurrencyView
        '
        Me.InvoiceCurrencyView.Table = Me.FinanceTool2DS1.istCurrency
        '
        'FinanceTool2DS1
        '
        Me.FinanceTool2DS1.DataSetName = "FinanceTool2DS"
        Me.FinanceTool2DS1.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'Currency_Payed
        '
        Me.Currency_Payed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Currency_Payed.DataSource = Me.InvoiceCurrencyView
        Me.Currency_Payed.DisplayMember = "curr_Name"
        Me.Currency_Payed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Currency_Payed.Enabled = False
        Me.Currency_Payed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Currency_Payed.ItemHeight = 13
        Me.Currency_Payed.Location = New System.Drawing.Point(240, 120)
        Me.Currency_Payed.Name = "Currency_Payed"
        Me.Currency_Payed.Size = New System.Drawing.Size(56, 21)
        Me.Currency_Payed.TabIndex = 263
        Me.Currency_Payed.Tag = ""
        Me.Currency_Payed.ValueMember = "curr_UniId"
        '
        'Currency_PriceSum
        '
        Me.Currency_PriceSum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Currency_PriceSum.DataSource = Me.InvoiceCurrencyView
        Me.Currency_PriceSum.DisplayMember = "curr_Name"
        Me.Currency_PriceSum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Currency_PriceSum.Enabled = False
        Me.Currency_PriceSum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Currency_PriceSum.ItemHeight = 13
        Me.Currency_PriceSum.Location = New System.Drawing.Point(240, 96)
        Me.Currency_PriceSum.Name = "Currency_PriceSum"
        Me.Currency_PriceSum.Size = New System.Drawing.Size(56, 21)
        Me.Currency_PriceSum.TabIndex = 261
        Me.Currency_PriceSum.Tag = ""
        Me.Currency_PriceSum.ValueMember = "curr_UniId"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(8, 216)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(288, 8)
        Me.GroupBox2.TabIndex = 269
        Me.GroupBox2.TabStop = False
        '
        'Label5
        '
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(8, 147)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 16)
        Me.Label5.TabIndex = 268
        Me.Label5.Text = "Hátralék:"
        '
        'Remainder
        '
        Me.Remainder.AllowDbNull = False
        Me.Remainder.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Remainder.CustomFormat = "#####,####0.#0"
        Me.Remainder.DataType = GetType(Decimal)
        Me.Remainder.Enabled = False
        Me.Remainder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Remainder.FormatType = CType(2, C1.Win.C1Input.FormatTypeEnum)
        Me.Remainder.Location = New System.Drawing.Point(128, 144)
        Me.Remainder.Name = "Remainder"
        Me.Remainder.Size = New System.Drawing.Size(112, 19)
        Me.Remainder.TabIndex = 264
        Me.Remainder.Tag = Nothing
        Me.Remainder.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(8, 123)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 16)
        Me.Label4.TabIndex = 267
        Me.Label4.Text = "Eddig fizetve:"
        '
        'Payed
        '
        Me.Payed.AllowDbNull = False
        Me.Payed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Payed.CustomFormat = "#####,####0.#0"
        Me.Payed.DataType = GetType(Decimal)
        Me.Payed.Enabled = False
        Me.Payed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Payed.FormatType = CType(2, C1.Win.C1Input.FormatTypeEnum)
        Me.Payed.Location = New System.Drawing.Point(128, 120)
        Me.Payed.Name = "Payed"
        Me.Payed.Size = New System.Drawing.Size(112, 19)
        Me.Payed.TabIndex = 262
        Me.Payed.Tag = Nothing
        Me.Payed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_PriceSum
        '
        Me.Label_PriceSum.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_PriceSum.Location = New System.Drawing.Point(8, 99)
        Me.Label_PriceSum.Name = "Label_PriceSum"
        Me.Label_PriceSum.Size = New System.Drawing.Size(160, 16)
        Me.Label_PriceSum.TabIndex = 266
        Me.Label_PriceSum.Text = "Összár:"
        '
        'PriceSum
        '
        Me.PriceSum.AllowDbNull = False
        Me.PriceSum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.PriceSum.CustomFormat = "#####,####0.#0"
        Me.PriceSum.DataType = GetType(Decimal)
        Me.PriceSum.Enabled = False
        Me.PriceSum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PriceSum.FormatType = CType(2, C1.Win.C1Input.FormatTypeEnum)
        Me.PriceSum.Location = New System.Drawing.Point(128, 96)
        Me.PriceSum.Name = "PriceSum"
        Me.PriceSum.Size = New System.Drawing.Size(112, 19)
        Me.PriceSum.TabIndex = 260
        Me.PriceSum.Tag = Nothing
        Me.PriceSum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(8, 235)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(152, 16)
        Me.Label12.TabIndex = 270
        Me.Label12.Text = "Fizetés módja:"
        '
        'PaymentMode
        '
        Me.PaymentMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.PaymentMode.DataSource = Me.PaymodeView
        Me.PaymentMode.DisplayMember = "paymode_NameHun"
        Me.PaymentMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PaymentMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PaymentMode.ItemHeight = 13
        Me.PaymentMode.Location = New System.Drawing.Point(128, 232)
        Me.PaymentMode.Name = "PaymentMode"
        Me.PaymentMode.Size = New System.Drawing.Size(168, 21)
        Me.PaymentMode.TabIndex = 271
        Me.PaymentMode.Tag = ""
        Me.PaymentMode.ValueMember = "paymode_UniId"
        '
        'PaymodeView
        '
        Me.PaymodeView.Table = Me.FinanceTool2DS1.istPaymentMode
        '
        'Label6
        '
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(8, 59)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 16)
        Me.Label6.TabIndex = 272
        Me.Label6.Text = "Fizetés:"
        '
        'Currency_Sum
        '
        Me.Currency_Sum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Currency_Sum.DataSource = Me.SumCurrencyView
        Me.Currency_Sum.DisplayMember = "curr_Name"
        Me.Currency_Sum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Currency_Sum.Enabled = False
        Me.Currency_Sum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Currency_Sum.ItemHeight = 13
        Me.Currency_Sum.Location = New System.Drawing.Point(240, 56)
        Me.Currency_Sum.Name = "Currency_Sum"
        Me.Currency_Sum.Size = New System.Drawing.Size(56, 21)
        Me.Currency_Sum.TabIndex = 280
        Me.Currency_Sum.Tag = "INPUT"
        Me.Currency_Sum.ValueMember = "curr_UniId"
        '
        'SumCurrencyView
        '
        Me.SumCurrencyView.Table = Me.FinanceTool2DS1.istCurrency
        '
        'Sum
        '
        Me.Sum.AllowDbNull = False
        Me.Sum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Sum.CustomFormat = "#####,####0.#0"
        Me.Sum.DataType = GetType(Decimal)
        Me.ErrorProvider.SetError(Me.Sum, "jjj")
        Me.Sum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Sum.FormatType = CType(2, C1.Win.C1Input.FormatTypeEnum)
        Me.ErrorProvider.SetIconPadding(Me.Sum, -146)
        Me.Sum.Location = New System.Drawing.Point(128, 57)
        Me.Sum.Name = "Sum"
        Me.Sum.NumericInputKeys = CType(80, C1.Win.C1Input.NumericInputKeyFlags)
        Me.Sum.Size = New System.Drawing.Size(112, 19)
        Me.Sum.TabIndex = 279
        Me.Sum.Tag = Nothing
        Me.Sum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Sum.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(176, 83)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 16)
        Me.Label11.TabIndex = 277
        Me.Label11.Text = "%"
        '
        'Percent
        '
        Me.Percent.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Percent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Percent.Location = New System.Drawing.Point(128, 80)
        Me.Percent.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.Percent.Name = "Percent"
        Me.Percent.Size = New System.Drawing.Size(48, 20)
        Me.Percent.TabIndex = 281
        Me.Percent.Tag = "INPUT"
        Me.Percent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(8, 83)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 16)
        Me.Label10.TabIndex = 276
        Me.Label10.Text = "Százalékban:"
        '
        'CashRegister
        '
        Me.CashRegister.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.CashRegister.DataSource = Me.CashRegisterView
        Me.CashRegister.DisplayMember = "cashreg_Name"
        Me.CashRegister.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ErrorProvider.SetError(Me.CashRegister, "jjj")
        Me.CashRegister.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconPadding(Me.CashRegister, -186)
        Me.CashRegister.ItemHeight = 13
        Me.CashRegister.Location = New System.Drawing.Point(128, 24)
        Me.CashRegister.Name = "CashRegister"
        Me.CashRegister.Size = New System.Drawing.Size(168, 21)
        Me.CashRegister.TabIndex = 278
        Me.CashRegister.Tag = ""
        Me.CashRegister.ValueMember = "cashreg_UniId"
        '
        'CashRegisterView
        '
        Me.CashRegisterView.Table = Me.FinanceTool2DS1.istCashRegister
        '
        'Label8
        '
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(8, 27)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 16)
        Me.Label8.TabIndex = 279
        Me.Label8.Text = "Nyilvántartás:"
        '
        'BankGB
        '
        Me.BankGB.Controls.Add(Me.cashrec_BankReceiptNumber)
        Me.BankGB.Controls.Add(Me.Label9)
        Me.BankGB.Controls.Add(Me.cashrec_Comment)
        Me.BankGB.Controls.Add(Me.Label18)
        Me.BankGB.Controls.Add(Me.cashrec_BankReceiptDate)
        Me.BankGB.Controls.Add(Me.Label14)
        Me.BankGB.Location = New System.Drawing.Point(8, 256)
        Me.BankGB.Name = "BankGB"
        Me.BankGB.Size = New System.Drawing.Size(288, 200)
        Me.BankGB.TabIndex = 280
        Me.BankGB.TabStop = False
        Me.BankGB.Tag = "CONTAINER"
        Me.BankGB.Text = " Bank"
        Me.BankGB.Visible = False
        '
        'cashrec_BankReceiptNumber
        '
        Me.cashrec_BankReceiptNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ErrorProvider.SetError(Me.cashrec_BankReceiptNumber, "jjj")
        Me.cashrec_BankReceiptNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.cashrec_BankReceiptNumber, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.cashrec_BankReceiptNumber.Location = New System.Drawing.Point(112, 24)
        Me.cashrec_BankReceiptNumber.MaxLength = 19
        Me.cashrec_BankReceiptNumber.Name = "cashrec_BankReceiptNumber"
        Me.cashrec_BankReceiptNumber.Size = New System.Drawing.Size(168, 20)
        Me.cashrec_BankReceiptNumber.TabIndex = 93
        Me.cashrec_BankReceiptNumber.Tag = "INPUT"
        Me.cashrec_BankReceiptNumber.Text = "cashrec_BankReceiptNumber"
        '
        'Label9
        '
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(8, 27)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(112, 16)
        Me.Label9.TabIndex = 92
        Me.Label9.Text = "Kivonat sorszáma:"
        '
        'cashrec_Comment
        '
        Me.cashrec_Comment.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cashrec_Comment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cashrec_Comment.Location = New System.Drawing.Point(11, 86)
        Me.cashrec_Comment.MaxLength = 20
        Me.cashrec_Comment.Multiline = True
        Me.cashrec_Comment.Name = "cashrec_Comment"
        Me.cashrec_Comment.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.cashrec_Comment.Size = New System.Drawing.Size(269, 106)
        Me.cashrec_Comment.TabIndex = 91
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
        Me.cashrec_BankReceiptDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cashrec_BankReceiptDate.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ErrorProvider.SetError(Me.cashrec_BankReceiptDate, "jjj")
        Me.cashrec_BankReceiptDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cashrec_BankReceiptDate.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.ErrorProvider.SetIconAlignment(Me.cashrec_BankReceiptDate, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.cashrec_BankReceiptDate.Location = New System.Drawing.Point(112, 48)
        Me.cashrec_BankReceiptDate.Name = "cashrec_BankReceiptDate"
        Me.cashrec_BankReceiptDate.Size = New System.Drawing.Size(168, 20)
        Me.cashrec_BankReceiptDate.TabIndex = 241
        Me.cashrec_BankReceiptDate.Tag = "INPUT"
        '
        'Label14
        '
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(8, 50)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(112, 16)
        Me.Label14.TabIndex = 94
        Me.Label14.Text = "Utalás dátuma:"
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
        Me.TokenGB.Location = New System.Drawing.Point(8, 256)
        Me.TokenGB.Name = "TokenGB"
        Me.TokenGB.Size = New System.Drawing.Size(288, 200)
        Me.TokenGB.TabIndex = 282
        Me.TokenGB.TabStop = False
        Me.TokenGB.Tag = "CONTAINER"
        Me.TokenGB.Text = " Utalvány"
        Me.TokenGB.Visible = False
        '
        'c_cashrec_TokenLicenseNumber
        '
        Me.c_cashrec_TokenLicenseNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_cashrec_TokenLicenseNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_cashrec_TokenLicenseNumber.Location = New System.Drawing.Point(112, 64)
        Me.c_cashrec_TokenLicenseNumber.MaxLength = 8
        Me.c_cashrec_TokenLicenseNumber.Name = "c_cashrec_TokenLicenseNumber"
        Me.c_cashrec_TokenLicenseNumber.Size = New System.Drawing.Size(168, 20)
        Me.c_cashrec_TokenLicenseNumber.TabIndex = 59
        Me.c_cashrec_TokenLicenseNumber.Tag = "INPUT"
        Me.c_cashrec_TokenLicenseNumber.Text = ""
        '
        'l_cashrecdet_TokenLicenseNumber
        '
        Me.l_cashrecdet_TokenLicenseNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_cashrecdet_TokenLicenseNumber.Location = New System.Drawing.Point(8, 67)
        Me.l_cashrecdet_TokenLicenseNumber.Name = "l_cashrecdet_TokenLicenseNumber"
        Me.l_cashrecdet_TokenLicenseNumber.Size = New System.Drawing.Size(112, 16)
        Me.l_cashrecdet_TokenLicenseNumber.TabIndex = 94
        Me.l_cashrecdet_TokenLicenseNumber.Text = "Engedélyszám:"
        '
        'c_cashrec_TokenCardNumber
        '
        Me.c_cashrec_TokenCardNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_cashrec_TokenCardNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_cashrec_TokenCardNumber.Location = New System.Drawing.Point(112, 40)
        Me.c_cashrec_TokenCardNumber.MaxLength = 19
        Me.c_cashrec_TokenCardNumber.Name = "c_cashrec_TokenCardNumber"
        Me.c_cashrec_TokenCardNumber.Size = New System.Drawing.Size(168, 20)
        Me.c_cashrec_TokenCardNumber.TabIndex = 58
        Me.c_cashrec_TokenCardNumber.Tag = "INPUT"
        Me.c_cashrec_TokenCardNumber.Text = ""
        '
        'l_cashrecdet_TokenCardNumber
        '
        Me.l_cashrecdet_TokenCardNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_cashrecdet_TokenCardNumber.Location = New System.Drawing.Point(8, 43)
        Me.l_cashrecdet_TokenCardNumber.Name = "l_cashrecdet_TokenCardNumber"
        Me.l_cashrecdet_TokenCardNumber.Size = New System.Drawing.Size(112, 16)
        Me.l_cashrecdet_TokenCardNumber.TabIndex = 92
        Me.l_cashrecdet_TokenCardNumber.Text = "Kártyaszám:"
        '
        'TokenInvoice_Number
        '
        Me.TokenInvoice_Number.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.TokenInvoice_Number.Enabled = False
        Me.TokenInvoice_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TokenInvoice_Number.Location = New System.Drawing.Point(112, 160)
        Me.TokenInvoice_Number.Name = "TokenInvoice_Number"
        Me.TokenInvoice_Number.Size = New System.Drawing.Size(168, 20)
        Me.TokenInvoice_Number.TabIndex = 63
        Me.TokenInvoice_Number.Text = ""
        Me.TokenInvoice_Number.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(8, 163)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(96, 16)
        Me.Label24.TabIndex = 88
        Me.Label24.Text = "Számlaszám:"
        '
        'c_cashrec_TokenNumber
        '
        Me.c_cashrec_TokenNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ErrorProvider.SetError(Me.c_cashrec_TokenNumber, "jjj")
        Me.c_cashrec_TokenNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconPadding(Me.c_cashrec_TokenNumber, -186)
        Me.c_cashrec_TokenNumber.Location = New System.Drawing.Point(112, 88)
        Me.c_cashrec_TokenNumber.MaxLength = 20
        Me.c_cashrec_TokenNumber.Name = "c_cashrec_TokenNumber"
        Me.c_cashrec_TokenNumber.Size = New System.Drawing.Size(168, 20)
        Me.c_cashrec_TokenNumber.TabIndex = 60
        Me.c_cashrec_TokenNumber.Tag = "INPUT"
        Me.c_cashrec_TokenNumber.Text = ""
        '
        'l_cashrecdet_TokenNumber
        '
        Me.l_cashrecdet_TokenNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_cashrecdet_TokenNumber.Location = New System.Drawing.Point(8, 91)
        Me.l_cashrecdet_TokenNumber.Name = "l_cashrecdet_TokenNumber"
        Me.l_cashrecdet_TokenNumber.Size = New System.Drawing.Size(112, 16)
        Me.l_cashrecdet_TokenNumber.TabIndex = 70
        Me.l_cashrecdet_TokenNumber.Text = "Utalványszám:"
        '
        'n_cashrec_tokentype_Id
        '
        Me.n_cashrec_tokentype_Id.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_cashrec_tokentype_Id.DataSource = Me.FinanceTool2DS1.istTokenType
        Me.n_cashrec_tokentype_Id.DisplayMember = "tokentype_Name"
        Me.n_cashrec_tokentype_Id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_cashrec_tokentype_Id.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_cashrec_tokentype_Id.ItemHeight = 13
        Me.n_cashrec_tokentype_Id.Location = New System.Drawing.Point(112, 16)
        Me.n_cashrec_tokentype_Id.Name = "n_cashrec_tokentype_Id"
        Me.n_cashrec_tokentype_Id.Size = New System.Drawing.Size(168, 21)
        Me.n_cashrec_tokentype_Id.TabIndex = 57
        Me.n_cashrec_tokentype_Id.Tag = "INPUT"
        Me.n_cashrec_tokentype_Id.ValueMember = "tokentype_UniId"
        '
        'Label27
        '
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(8, 19)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(96, 16)
        Me.Label27.TabIndex = 56
        Me.Label27.Text = "Típus:"
        '
        'TokenInvoice_Date
        '
        Me.TokenInvoice_Date.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.TokenInvoice_Date.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TokenInvoice_Date.Enabled = False
        Me.TokenInvoice_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TokenInvoice_Date.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.TokenInvoice_Date.Location = New System.Drawing.Point(112, 136)
        Me.TokenInvoice_Date.Name = "TokenInvoice_Date"
        Me.TokenInvoice_Date.Size = New System.Drawing.Size(168, 20)
        Me.TokenInvoice_Date.TabIndex = 62
        Me.TokenInvoice_Date.Tag = Nothing
        Me.TokenInvoice_Date.VisibleButtons = CType(2, C1.Win.C1Input.DropDownControlButtonFlags)
        '
        'Label25
        '
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(8, 139)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(96, 16)
        Me.Label25.TabIndex = 87
        Me.Label25.Text = "Számlázva:"
        '
        'c_cashrec_TokenMemberNumber
        '
        Me.c_cashrec_TokenMemberNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_cashrec_TokenMemberNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ErrorProvider.SetError(Me.c_cashrec_TokenMemberNumber, "jjj")
        Me.c_cashrec_TokenMemberNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconPadding(Me.c_cashrec_TokenMemberNumber, -186)
        Me.c_cashrec_TokenMemberNumber.Location = New System.Drawing.Point(112, 112)
        Me.c_cashrec_TokenMemberNumber.MaxLength = 20
        Me.c_cashrec_TokenMemberNumber.Name = "c_cashrec_TokenMemberNumber"
        Me.c_cashrec_TokenMemberNumber.Size = New System.Drawing.Size(168, 20)
        Me.c_cashrec_TokenMemberNumber.TabIndex = 61
        Me.c_cashrec_TokenMemberNumber.Tag = "INPUT"
        Me.c_cashrec_TokenMemberNumber.Text = ""
        '
        'l_cashrecdet_TokenMemberNumber
        '
        Me.l_cashrecdet_TokenMemberNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_cashrecdet_TokenMemberNumber.Location = New System.Drawing.Point(8, 115)
        Me.l_cashrecdet_TokenMemberNumber.Name = "l_cashrecdet_TokenMemberNumber"
        Me.l_cashrecdet_TokenMemberNumber.Size = New System.Drawing.Size(112, 16)
        Me.l_cashrecdet_TokenMemberNumber.TabIndex = 90
        Me.l_cashrecdet_TokenMemberNumber.Text = "Tagsági szám:"
        '
        'CreditCardGB
        '
        Me.CreditCardGB.Controls.Add(Me.cashrec_TransNumber)
        Me.CreditCardGB.Controls.Add(Me.cashrec_CreditcardNumber)
        Me.CreditCardGB.Controls.Add(Me.l_cashrecdet_BankAccountNumber)
        Me.CreditCardGB.Controls.Add(Me.l_cashrecdet_TransNumber)
        Me.CreditCardGB.Location = New System.Drawing.Point(8, 256)
        Me.CreditCardGB.Name = "CreditCardGB"
        Me.CreditCardGB.Size = New System.Drawing.Size(288, 80)
        Me.CreditCardGB.TabIndex = 283
        Me.CreditCardGB.TabStop = False
        Me.CreditCardGB.Tag = "CONTAINER"
        Me.CreditCardGB.Text = " Hitelkártya"
        Me.CreditCardGB.Visible = False
        '
        'cashrec_TransNumber
        '
        Me.cashrec_TransNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ErrorProvider.SetError(Me.cashrec_TransNumber, "jjj")
        Me.cashrec_TransNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconPadding(Me.cashrec_TransNumber, -183)
        Me.cashrec_TransNumber.Location = New System.Drawing.Point(112, 47)
        Me.cashrec_TransNumber.MaxLength = 8
        Me.cashrec_TransNumber.Name = "cashrec_TransNumber"
        Me.cashrec_TransNumber.Size = New System.Drawing.Size(165, 20)
        Me.cashrec_TransNumber.TabIndex = 95
        Me.cashrec_TransNumber.Tag = "INPUT"
        Me.cashrec_TransNumber.Text = ""
        '
        'cashrec_CreditcardNumber
        '
        Me.cashrec_CreditcardNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ErrorProvider.SetError(Me.cashrec_CreditcardNumber, "jjj")
        Me.cashrec_CreditcardNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconPadding(Me.cashrec_CreditcardNumber, -183)
        Me.cashrec_CreditcardNumber.Location = New System.Drawing.Point(112, 24)
        Me.cashrec_CreditcardNumber.MaxLength = 19
        Me.cashrec_CreditcardNumber.Name = "cashrec_CreditcardNumber"
        Me.cashrec_CreditcardNumber.Size = New System.Drawing.Size(165, 20)
        Me.cashrec_CreditcardNumber.TabIndex = 93
        Me.cashrec_CreditcardNumber.Tag = "INPUT"
        Me.cashrec_CreditcardNumber.Text = ""
        '
        'l_cashrecdet_BankAccountNumber
        '
        Me.l_cashrecdet_BankAccountNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_cashrecdet_BankAccountNumber.Location = New System.Drawing.Point(8, 27)
        Me.l_cashrecdet_BankAccountNumber.Name = "l_cashrecdet_BankAccountNumber"
        Me.l_cashrecdet_BankAccountNumber.Size = New System.Drawing.Size(112, 16)
        Me.l_cashrecdet_BankAccountNumber.TabIndex = 240
        Me.l_cashrecdet_BankAccountNumber.Text = "Hitelkártya szám:"
        '
        'l_cashrecdet_TransNumber
        '
        Me.l_cashrecdet_TransNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_cashrecdet_TransNumber.Location = New System.Drawing.Point(8, 51)
        Me.l_cashrecdet_TransNumber.Name = "l_cashrecdet_TransNumber"
        Me.l_cashrecdet_TransNumber.Size = New System.Drawing.Size(112, 16)
        Me.l_cashrecdet_TransNumber.TabIndex = 240
        Me.l_cashrecdet_TransNumber.Text = "Tranzak. szám:"
        '
        'Currency_InvoiceSum
        '
        Me.Currency_InvoiceSum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Currency_InvoiceSum.DataSource = Me.InvoiceCurrencyView
        Me.Currency_InvoiceSum.DisplayMember = "curr_Name"
        Me.Currency_InvoiceSum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Currency_InvoiceSum.Enabled = False
        Me.Currency_InvoiceSum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Currency_InvoiceSum.ItemHeight = 13
        Me.Currency_InvoiceSum.Location = New System.Drawing.Point(240, 48)
        Me.Currency_InvoiceSum.Name = "Currency_InvoiceSum"
        Me.Currency_InvoiceSum.Size = New System.Drawing.Size(56, 21)
        Me.Currency_InvoiceSum.TabIndex = 288
        Me.Currency_InvoiceSum.Tag = "INPUT"
        Me.Currency_InvoiceSum.ValueMember = "curr_UniId"
        '
        'InvoiceSum
        '
        Me.InvoiceSum.AllowDbNull = False
        Me.InvoiceSum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.InvoiceSum.CustomFormat = "#####,####0.#0"
        Me.InvoiceSum.DataType = GetType(Decimal)
        Me.ErrorProvider.SetError(Me.InvoiceSum, "jjj")
        Me.InvoiceSum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InvoiceSum.FormatType = CType(2, C1.Win.C1Input.FormatTypeEnum)
        Me.ErrorProvider.SetIconPadding(Me.InvoiceSum, -130)
        Me.InvoiceSum.Location = New System.Drawing.Point(128, 48)
        Me.InvoiceSum.Name = "InvoiceSum"
        Me.InvoiceSum.NumericInputKeys = CType(64, C1.Win.C1Input.NumericInputKeyFlags)
        Me.InvoiceSum.Size = New System.Drawing.Size(112, 19)
        Me.InvoiceSum.TabIndex = 287
        Me.InvoiceSum.Tag = Nothing
        Me.InvoiceSum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.InvoiceSum.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(8, 51)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 16)
        Me.Label13.TabIndex = 285
        Me.Label13.Text = "Fizetendő összeg:"
        '
        'CashReceiptBTN
        '
        Me.CashReceiptBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ErrorProvider.SetIconAlignment(Me.CashReceiptBTN, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.CashReceiptBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CashReceiptBTN.ImageIndex = 11
        Me.CashReceiptBTN.ImageList = Me.ImageList
        Me.CashReceiptBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CashReceiptBTN.Location = New System.Drawing.Point(472, 8)
        Me.CashReceiptBTN.Name = "CashReceiptBTN"
        Me.CashReceiptBTN.Size = New System.Drawing.Size(144, 32)
        Me.CashReceiptBTN.TabIndex = 293
        Me.CashReceiptBTN.Text = "     Bizonylatkészítés"
        '
        'CurrencyRate_PriceHUF
        '
        Me.CurrencyRate_PriceHUF.AllowDbNull = False
        Me.CurrencyRate_PriceHUF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.CurrencyRate_PriceHUF.CustomFormat = "#####,####0.###0"
        Me.CurrencyRate_PriceHUF.DataType = GetType(Decimal)
        Me.CurrencyRate_PriceHUF.Enabled = False
        Me.ErrorProvider.SetError(Me.CurrencyRate_PriceHUF, "jjj")
        Me.CurrencyRate_PriceHUF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CurrencyRate_PriceHUF.FormatType = CType(2, C1.Win.C1Input.FormatTypeEnum)
        Me.ErrorProvider.SetIconPadding(Me.CurrencyRate_PriceHUF, -106)
        Me.CurrencyRate_PriceHUF.Location = New System.Drawing.Point(128, 136)
        Me.CurrencyRate_PriceHUF.Name = "CurrencyRate_PriceHUF"
        Me.CurrencyRate_PriceHUF.Size = New System.Drawing.Size(72, 19)
        Me.CurrencyRate_PriceHUF.TabIndex = 283
        Me.CurrencyRate_PriceHUF.Tag = "INPUT"
        Me.CurrencyRate_PriceHUF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.CurrencyRate_PriceHUF.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'PriceHUF
        '
        Me.PriceHUF.AllowDbNull = False
        Me.PriceHUF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.PriceHUF.CustomFormat = "#####,####0"
        Me.PriceHUF.DataType = GetType(Decimal)
        Me.ErrorProvider.SetError(Me.PriceHUF, "jjj")
        Me.PriceHUF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PriceHUF.FormatType = CType(2, C1.Win.C1Input.FormatTypeEnum)
        Me.ErrorProvider.SetIconPadding(Me.PriceHUF, -146)
        Me.PriceHUF.Location = New System.Drawing.Point(128, 112)
        Me.PriceHUF.Name = "PriceHUF"
        Me.PriceHUF.Size = New System.Drawing.Size(112, 19)
        Me.PriceHUF.TabIndex = 282
        Me.PriceHUF.Tag = "INPUT"
        Me.PriceHUF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PriceHUF.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'HUFLabel
        '
        Me.HUFLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HUFLabel.Location = New System.Drawing.Point(8, 115)
        Me.HUFLabel.Name = "HUFLabel"
        Me.HUFLabel.Size = New System.Drawing.Size(104, 16)
        Me.HUFLabel.TabIndex = 299
        Me.HUFLabel.Text = "Összeg forintban:"
        '
        'HUFLBL
        '
        Me.HUFLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HUFLBL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HUFLBL.Location = New System.Drawing.Point(240, 115)
        Me.HUFLBL.Name = "HUFLBL"
        Me.HUFLBL.Size = New System.Drawing.Size(56, 16)
        Me.HUFLBL.TabIndex = 297
        Me.HUFLBL.Text = "HUF"
        Me.HUFLBL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(8, 139)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 16)
        Me.Label16.TabIndex = 300
        Me.Label16.Text = "Árfolyam:"
        '
        'InvoiceGroupBox
        '
        Me.InvoiceGroupBox.Controls.Add(Me.Label7)
        Me.InvoiceGroupBox.Controls.Add(Me.InvoicePercent)
        Me.InvoiceGroupBox.Controls.Add(Me.Label1)
        Me.InvoiceGroupBox.Controls.Add(Me.inv_invtype_UniId)
        Me.InvoiceGroupBox.Controls.Add(Me.Label2)
        Me.InvoiceGroupBox.Controls.Add(Me.InvoiceSum)
        Me.InvoiceGroupBox.Controls.Add(Me.Currency_InvoiceSum)
        Me.InvoiceGroupBox.Controls.Add(Me.Label13)
        Me.InvoiceGroupBox.Location = New System.Drawing.Point(304, 328)
        Me.InvoiceGroupBox.Name = "InvoiceGroupBox"
        Me.InvoiceGroupBox.Size = New System.Drawing.Size(312, 104)
        Me.InvoiceGroupBox.TabIndex = 303
        Me.InvoiceGroupBox.TabStop = False
        Me.InvoiceGroupBox.Tag = "CONTAINER"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(176, 75)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 16)
        Me.Label7.TabIndex = 293
        Me.Label7.Text = "%"
        '
        'InvoicePercent
        '
        Me.InvoicePercent.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.InvoicePercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InvoicePercent.Location = New System.Drawing.Point(128, 72)
        Me.InvoicePercent.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.InvoicePercent.Name = "InvoicePercent"
        Me.InvoicePercent.Size = New System.Drawing.Size(48, 20)
        Me.InvoicePercent.TabIndex = 292
        Me.InvoicePercent.Tag = "INPUT"
        Me.InvoicePercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(8, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 16)
        Me.Label1.TabIndex = 291
        Me.Label1.Text = "Százalékban:"
        '
        'inv_invtype_UniId
        '
        Me.inv_invtype_UniId.BackColor = System.Drawing.Color.LightYellow
        Me.inv_invtype_UniId.DataSource = Me.InvoiceTypeView
        Me.inv_invtype_UniId.DisplayMember = "invtype_Name"
        Me.inv_invtype_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.inv_invtype_UniId.Enabled = False
        Me.inv_invtype_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.inv_invtype_UniId.Location = New System.Drawing.Point(128, 24)
        Me.inv_invtype_UniId.Name = "inv_invtype_UniId"
        Me.inv_invtype_UniId.Size = New System.Drawing.Size(168, 21)
        Me.inv_invtype_UniId.TabIndex = 290
        Me.inv_invtype_UniId.ValueMember = "invtype_UniId"
        '
        'InvoiceTypeView
        '
        Me.InvoiceTypeView.Table = Me.FinanceTool2DS1.istInvoiceType
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(8, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 16)
        Me.Label2.TabIndex = 289
        Me.Label2.Text = "Számla típus:"
        '
        'PayGroupBox
        '
        Me.PayGroupBox.Controls.Add(Me.BaseHelpLabel)
        Me.PayGroupBox.Controls.Add(Me.HUFHelpLabel)
        Me.PayGroupBox.Controls.Add(Me.InvoicePanel)
        Me.PayGroupBox.Controls.Add(Me.HufPanel)
        Me.PayGroupBox.Controls.Add(Me.Label15)
        Me.PayGroupBox.Controls.Add(Me.CurrencyRate_PriceBase)
        Me.PayGroupBox.Controls.Add(Me.Currency_PriceBase)
        Me.PayGroupBox.Controls.Add(Me.PriceBase)
        Me.PayGroupBox.Controls.Add(Me.FormLabel)
        Me.PayGroupBox.Controls.Add(Me.Label8)
        Me.PayGroupBox.Controls.Add(Me.CashRegister)
        Me.PayGroupBox.Controls.Add(Me.Percent)
        Me.PayGroupBox.Controls.Add(Me.Label11)
        Me.PayGroupBox.Controls.Add(Me.Sum)
        Me.PayGroupBox.Controls.Add(Me.Currency_Sum)
        Me.PayGroupBox.Controls.Add(Me.Label6)
        Me.PayGroupBox.Controls.Add(Me.Label10)
        Me.PayGroupBox.Controls.Add(Me.PriceHUF)
        Me.PayGroupBox.Controls.Add(Me.HUFLBL)
        Me.PayGroupBox.Controls.Add(Me.Label16)
        Me.PayGroupBox.Controls.Add(Me.CurrencyRate_PriceHUF)
        Me.PayGroupBox.Controls.Add(Me.HUFLabel)
        Me.PayGroupBox.Location = New System.Drawing.Point(304, 96)
        Me.PayGroupBox.Name = "PayGroupBox"
        Me.PayGroupBox.Size = New System.Drawing.Size(312, 224)
        Me.PayGroupBox.TabIndex = 304
        Me.PayGroupBox.TabStop = False
        Me.PayGroupBox.Tag = "CONTAINER"
        '
        'BaseHelpLabel
        '
        Me.BaseHelpLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BaseHelpLabel.Location = New System.Drawing.Point(200, 192)
        Me.BaseHelpLabel.Name = "BaseHelpLabel"
        Me.BaseHelpLabel.Size = New System.Drawing.Size(56, 19)
        Me.BaseHelpLabel.TabIndex = 317
        Me.BaseHelpLabel.Text = "BaseHelpLabel"
        Me.BaseHelpLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BaseHelpLabel.Visible = False
        '
        'HUFHelpLabel
        '
        Me.HUFHelpLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HUFHelpLabel.Location = New System.Drawing.Point(200, 136)
        Me.HUFHelpLabel.Name = "HUFHelpLabel"
        Me.HUFHelpLabel.Size = New System.Drawing.Size(56, 19)
        Me.HUFHelpLabel.TabIndex = 316
        Me.HUFHelpLabel.Text = "HUFHelpLabel"
        Me.HUFHelpLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HUFHelpLabel.Visible = False
        '
        'InvoicePanel
        '
        Me.InvoicePanel.Controls.Add(Me.LockSumForInvoice)
        Me.InvoicePanel.Controls.Add(Me.LockInvoice)
        Me.InvoicePanel.Controls.Add(Me.LockInvoiceRate)
        Me.InvoicePanel.Location = New System.Drawing.Point(296, 56)
        Me.InvoicePanel.Name = "InvoicePanel"
        Me.InvoicePanel.Size = New System.Drawing.Size(13, 160)
        Me.InvoicePanel.TabIndex = 315
        '
        'LockSumForInvoice
        '
        Me.LockSumForInvoice.Location = New System.Drawing.Point(0, 0)
        Me.LockSumForInvoice.Name = "LockSumForInvoice"
        Me.LockSumForInvoice.Size = New System.Drawing.Size(13, 24)
        Me.LockSumForInvoice.TabIndex = 309
        '
        'LockInvoice
        '
        Me.LockInvoice.Checked = True
        Me.LockInvoice.Location = New System.Drawing.Point(0, 112)
        Me.LockInvoice.Name = "LockInvoice"
        Me.LockInvoice.Size = New System.Drawing.Size(13, 24)
        Me.LockInvoice.TabIndex = 312
        Me.LockInvoice.TabStop = True
        '
        'LockInvoiceRate
        '
        Me.LockInvoiceRate.Location = New System.Drawing.Point(0, 136)
        Me.LockInvoiceRate.Name = "LockInvoiceRate"
        Me.LockInvoiceRate.Size = New System.Drawing.Size(13, 24)
        Me.LockInvoiceRate.TabIndex = 313
        '
        'HufPanel
        '
        Me.HufPanel.Controls.Add(Me.LockSumForHUF)
        Me.HufPanel.Controls.Add(Me.LockHUF)
        Me.HufPanel.Controls.Add(Me.LockHUFRate)
        Me.HufPanel.Location = New System.Drawing.Point(112, 56)
        Me.HufPanel.Name = "HufPanel"
        Me.HufPanel.Size = New System.Drawing.Size(16, 104)
        Me.HufPanel.TabIndex = 314
        '
        'LockSumForHUF
        '
        Me.LockSumForHUF.Location = New System.Drawing.Point(0, 0)
        Me.LockSumForHUF.Name = "LockSumForHUF"
        Me.LockSumForHUF.Size = New System.Drawing.Size(16, 24)
        Me.LockSumForHUF.TabIndex = 308
        '
        'LockHUF
        '
        Me.LockHUF.Checked = True
        Me.LockHUF.Location = New System.Drawing.Point(0, 56)
        Me.LockHUF.Name = "LockHUF"
        Me.LockHUF.Size = New System.Drawing.Size(16, 24)
        Me.LockHUF.TabIndex = 310
        Me.LockHUF.TabStop = True
        '
        'LockHUFRate
        '
        Me.LockHUFRate.Location = New System.Drawing.Point(0, 80)
        Me.LockHUFRate.Name = "LockHUFRate"
        Me.LockHUFRate.Size = New System.Drawing.Size(16, 24)
        Me.LockHUFRate.TabIndex = 311
        '
        'Label15
        '
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(8, 195)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 16)
        Me.Label15.TabIndex = 307
        Me.Label15.Text = "Árfolyam:"
        '
        'CurrencyRate_PriceBase
        '
        Me.CurrencyRate_PriceBase.AllowDbNull = False
        Me.CurrencyRate_PriceBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.CurrencyRate_PriceBase.CustomFormat = "#####,####0.###0"
        Me.CurrencyRate_PriceBase.DataType = GetType(Decimal)
        Me.CurrencyRate_PriceBase.Enabled = False
        Me.CurrencyRate_PriceBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CurrencyRate_PriceBase.FormatType = CType(2, C1.Win.C1Input.FormatTypeEnum)
        Me.CurrencyRate_PriceBase.Location = New System.Drawing.Point(128, 192)
        Me.CurrencyRate_PriceBase.Name = "CurrencyRate_PriceBase"
        Me.CurrencyRate_PriceBase.Size = New System.Drawing.Size(72, 19)
        Me.CurrencyRate_PriceBase.TabIndex = 286
        Me.CurrencyRate_PriceBase.Tag = "INPUT"
        Me.CurrencyRate_PriceBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.CurrencyRate_PriceBase.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Currency_PriceBase
        '
        Me.Currency_PriceBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Currency_PriceBase.DataSource = Me.InvoiceCurrencyView
        Me.Currency_PriceBase.DisplayMember = "curr_Name"
        Me.Currency_PriceBase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Currency_PriceBase.Enabled = False
        Me.Currency_PriceBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Currency_PriceBase.ItemHeight = 13
        Me.Currency_PriceBase.Location = New System.Drawing.Point(240, 168)
        Me.Currency_PriceBase.Name = "Currency_PriceBase"
        Me.Currency_PriceBase.Size = New System.Drawing.Size(56, 21)
        Me.Currency_PriceBase.TabIndex = 285
        Me.Currency_PriceBase.Tag = "INPUT"
        Me.Currency_PriceBase.ValueMember = "curr_UniId"
        '
        'PriceBase
        '
        Me.PriceBase.AllowDbNull = False
        Me.PriceBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.PriceBase.CustomFormat = "#####,####0.#0"
        Me.PriceBase.DataType = GetType(Decimal)
        Me.PriceBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PriceBase.FormatType = CType(2, C1.Win.C1Input.FormatTypeEnum)
        Me.PriceBase.Location = New System.Drawing.Point(128, 169)
        Me.PriceBase.Name = "PriceBase"
        Me.PriceBase.Size = New System.Drawing.Size(112, 19)
        Me.PriceBase.TabIndex = 284
        Me.PriceBase.Tag = "INPUT"
        Me.PriceBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PriceBase.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'FormLabel
        '
        Me.FormLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FormLabel.Location = New System.Drawing.Point(8, 171)
        Me.FormLabel.Name = "FormLabel"
        Me.FormLabel.Size = New System.Drawing.Size(104, 16)
        Me.FormLabel.TabIndex = 306
        Me.FormLabel.Text = "Számlán:"
        '
        'PayCheckBox
        '
        Me.PayCheckBox.Location = New System.Drawing.Point(312, 96)
        Me.PayCheckBox.Name = "PayCheckBox"
        Me.PayCheckBox.Size = New System.Drawing.Size(80, 16)
        Me.PayCheckBox.TabIndex = 305
        Me.PayCheckBox.Text = "Befizetés"
        '
        'InvoiceCheckBox
        '
        Me.InvoiceCheckBox.Location = New System.Drawing.Point(312, 328)
        Me.InvoiceCheckBox.Name = "InvoiceCheckBox"
        Me.InvoiceCheckBox.Size = New System.Drawing.Size(104, 16)
        Me.InvoiceCheckBox.TabIndex = 306
        Me.InvoiceCheckBox.Text = "Számlakiállítás"
        '
        'InvoiceNumber
        '
        Me.InvoiceNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.InvoiceNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.InvoiceNumber.Enabled = False
        Me.InvoiceNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InvoiceNumber.Location = New System.Drawing.Point(432, 56)
        Me.InvoiceNumber.Name = "InvoiceNumber"
        Me.InvoiceNumber.Size = New System.Drawing.Size(184, 20)
        Me.InvoiceNumber.TabIndex = 307
        Me.InvoiceNumber.Tag = ""
        Me.InvoiceNumber.Text = ""
        '
        'InvoiceLabel
        '
        Me.InvoiceLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.InvoiceLabel.Location = New System.Drawing.Point(344, 59)
        Me.InvoiceLabel.Name = "InvoiceLabel"
        Me.InvoiceLabel.Size = New System.Drawing.Size(160, 16)
        Me.InvoiceLabel.TabIndex = 308
        Me.InvoiceLabel.Text = "Számlaszám:"
        '
        'InvoicedLabel
        '
        Me.InvoicedLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.InvoicedLabel.Location = New System.Drawing.Point(8, 195)
        Me.InvoicedLabel.Name = "InvoicedLabel"
        Me.InvoicedLabel.Size = New System.Drawing.Size(152, 16)
        Me.InvoicedLabel.TabIndex = 309
        Me.InvoicedLabel.Text = "Számlázva:"
        '
        'Invoiced
        '
        Me.Invoiced.AllowDbNull = False
        Me.Invoiced.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Invoiced.CustomFormat = "#####,####0.#0"
        Me.Invoiced.DataType = GetType(Decimal)
        Me.Invoiced.Enabled = False
        Me.Invoiced.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Invoiced.FormatType = CType(2, C1.Win.C1Input.FormatTypeEnum)
        Me.Invoiced.Location = New System.Drawing.Point(128, 192)
        Me.Invoiced.Name = "Invoiced"
        Me.Invoiced.Size = New System.Drawing.Size(112, 19)
        Me.Invoiced.TabIndex = 310
        Me.Invoiced.Tag = Nothing
        Me.Invoiced.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Currency_Invoiced
        '
        Me.Currency_Invoiced.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Currency_Invoiced.DataSource = Me.InvoiceCurrencyView
        Me.Currency_Invoiced.DisplayMember = "curr_Name"
        Me.Currency_Invoiced.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Currency_Invoiced.Enabled = False
        Me.Currency_Invoiced.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Currency_Invoiced.ItemHeight = 13
        Me.Currency_Invoiced.Location = New System.Drawing.Point(240, 192)
        Me.Currency_Invoiced.Name = "Currency_Invoiced"
        Me.Currency_Invoiced.Size = New System.Drawing.Size(56, 21)
        Me.Currency_Invoiced.TabIndex = 311
        Me.Currency_Invoiced.Tag = ""
        Me.Currency_Invoiced.ValueMember = "curr_UniId"
        '
        'Invoiceable
        '
        Me.Invoiceable.AllowDbNull = False
        Me.Invoiceable.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Invoiceable.CustomFormat = "#####,####0.#0"
        Me.Invoiceable.DataType = GetType(Decimal)
        Me.Invoiceable.Enabled = False
        Me.Invoiceable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Invoiceable.FormatType = CType(2, C1.Win.C1Input.FormatTypeEnum)
        Me.Invoiceable.Location = New System.Drawing.Point(128, 168)
        Me.Invoiceable.Name = "Invoiceable"
        Me.Invoiceable.Size = New System.Drawing.Size(112, 19)
        Me.Invoiceable.TabIndex = 312
        Me.Invoiceable.Tag = Nothing
        Me.Invoiceable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Currency_Invoiceable
        '
        Me.Currency_Invoiceable.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Currency_Invoiceable.DataSource = Me.InvoiceCurrencyView
        Me.Currency_Invoiceable.DisplayMember = "curr_Name"
        Me.Currency_Invoiceable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Currency_Invoiceable.Enabled = False
        Me.Currency_Invoiceable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Currency_Invoiceable.ItemHeight = 13
        Me.Currency_Invoiceable.Location = New System.Drawing.Point(240, 168)
        Me.Currency_Invoiceable.Name = "Currency_Invoiceable"
        Me.Currency_Invoiceable.Size = New System.Drawing.Size(56, 21)
        Me.Currency_Invoiceable.TabIndex = 313
        Me.Currency_Invoiceable.Tag = ""
        Me.Currency_Invoiceable.ValueMember = "curr_UniId"
        '
        'Label_Invoiceable
        '
        Me.Label_Invoiceable.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_Invoiceable.Location = New System.Drawing.Point(8, 171)
        Me.Label_Invoiceable.Name = "Label_Invoiceable"
        Me.Label_Invoiceable.Size = New System.Drawing.Size(152, 16)
        Me.Label_Invoiceable.TabIndex = 314
        Me.Label_Invoiceable.Text = "Számlázandó:"
        '
        'FinanceTool2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(626, 464)
        Me.Controls.Add(Me.Currency_Invoiceable)
        Me.Controls.Add(Me.Invoiceable)
        Me.Controls.Add(Me.Currency_Invoiced)
        Me.Controls.Add(Me.Invoiced)
        Me.Controls.Add(Me.InvoicedLabel)
        Me.Controls.Add(Me.InvoiceNumber)
        Me.Controls.Add(Me.InvoiceCheckBox)
        Me.Controls.Add(Me.PayCheckBox)
        Me.Controls.Add(Me.PayGroupBox)
        Me.Controls.Add(Me.InvoiceGroupBox)
        Me.Controls.Add(Me.CashReceiptBTN)
        Me.Controls.Add(Me.PaymentMode)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Currency_Remainder)
        Me.Controls.Add(Me.Currency_Payed)
        Me.Controls.Add(Me.Currency_PriceSum)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Remainder)
        Me.Controls.Add(Me.Payed)
        Me.Controls.Add(Me.PriceSum)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ReservationNumber)
        Me.Controls.Add(Me.ResNumberLabel)
        Me.Controls.Add(Me.ClientName)
        Me.Controls.Add(Me.PositionNumber)
        Me.Controls.Add(Me.PosNumberLabel)
        Me.Controls.Add(Me.ClientLabel)
        Me.Controls.Add(Me.InvoiceLabel)
        Me.Controls.Add(Me.CreditCardGB)
        Me.Controls.Add(Me.Label_PriceSum)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label_Invoiceable)
        Me.Controls.Add(Me.BankGB)
        Me.Controls.Add(Me.TokenGB)
        Me.FormType = CaltaVik.Enums.FormTypes.Normal
        Me.Name = "FinanceTool2"
        Me.Text = "Bizonylatkészítés"
        Me.Controls.SetChildIndex(Me.TokenGB, 0)
        Me.Controls.SetChildIndex(Me.BankGB, 0)
        Me.Controls.SetChildIndex(Me.Label_Invoiceable, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label_PriceSum, 0)
        Me.Controls.SetChildIndex(Me.CreditCardGB, 0)
        Me.Controls.SetChildIndex(Me.InvoiceLabel, 0)
        Me.Controls.SetChildIndex(Me.ClientLabel, 0)
        Me.Controls.SetChildIndex(Me.PosNumberLabel, 0)
        Me.Controls.SetChildIndex(Me.PositionNumber, 0)
        Me.Controls.SetChildIndex(Me.ClientName, 0)
        Me.Controls.SetChildIndex(Me.ResNumberLabel, 0)
        Me.Controls.SetChildIndex(Me.ReservationNumber, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.PriceSum, 0)
        Me.Controls.SetChildIndex(Me.Payed, 0)
        Me.Controls.SetChildIndex(Me.Remainder, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.Currency_PriceSum, 0)
        Me.Controls.SetChildIndex(Me.Currency_Payed, 0)
        Me.Controls.SetChildIndex(Me.Currency_Remainder, 0)
        Me.Controls.SetChildIndex(Me.Label12, 0)
        Me.Controls.SetChildIndex(Me.PaymentMode, 0)
        Me.Controls.SetChildIndex(Me.CashReceiptBTN, 0)
        Me.Controls.SetChildIndex(Me.InvoiceGroupBox, 0)
        Me.Controls.SetChildIndex(Me.PayGroupBox, 0)
        Me.Controls.SetChildIndex(Me.PayCheckBox, 0)
        Me.Controls.SetChildIndex(Me.InvoiceCheckBox, 0)
        Me.Controls.SetChildIndex(Me.InvoiceNumber, 0)
        Me.Controls.SetChildIndex(Me.InvoicedLabel, 0)
        Me.Controls.SetChildIndex(Me.Invoiced, 0)
        Me.Controls.SetChildIndex(Me.Currency_Invoiced, 0)
        Me.Controls.SetChildIndex(Me.Invoiceable, 0)
        Me.Controls.SetChildIndex(Me.Currency_Invoiceable, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceCurrencyView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinanceTool2DS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Remainder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Payed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriceSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymodeView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SumCurrencyView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Percent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashRegisterView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BankGB.ResumeLayout(False)
        CType(Me.cashrec_BankReceiptDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TokenGB.ResumeLayout(False)
        CType(Me.TokenInvoice_Date, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CreditCardGB.ResumeLayout(False)
        CType(Me.InvoiceSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrencyRate_PriceHUF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriceHUF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InvoiceGroupBox.ResumeLayout(False)
        CType(Me.InvoicePercent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceTypeView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PayGroupBox.ResumeLayout(False)
        Me.InvoicePanel.ResumeLayout(False)
        Me.HufPanel.ResumeLayout(False)
        CType(Me.CurrencyRate_PriceBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriceBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Invoiced, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Invoiceable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
