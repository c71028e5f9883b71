Partial Public Class daldelorFinanceTool
    Inherits CaltaVik.DataForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorFinanceTool))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PositionNumber = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PriceSum = New C1.Win.C1Input.C1TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Payed = New C1.Win.C1Input.C1TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Remainder = New C1.Win.C1Input.C1TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CashReceiptBTN = New System.Windows.Forms.Button()
        Me.InvoiceBTN = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Sum = New C1.Win.C1Input.C1TextBox()
        Me.PriceBase = New C1.Win.C1Input.C1TextBox()
        Me.FormLabel = New System.Windows.Forms.Label()
        Me.PriceHUF1 = New C1.Win.C1Input.C1TextBox()
        Me.HUFLabel = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Percent = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PaymentMode = New System.Windows.Forms.ComboBox()
        Me.CashRegisterL = New System.Windows.Forms.Label()
        Me.CurrencyBase1 = New System.Windows.Forms.ComboBox()
        Me.CurrencyBase2 = New System.Windows.Forms.ComboBox()
        Me.CurrencyBase3 = New System.Windows.Forms.ComboBox()
        Me.CurrencySum = New System.Windows.Forms.ComboBox()
        Me.CurrencyBase4 = New System.Windows.Forms.ComboBox()
        Me.DetailedPanel = New System.Windows.Forms.Panel()
        Me.CurrencyRateValuta = New C1.Win.C1Input.C1TextBox()
        Me.CurrencyRateHUF = New C1.Win.C1Input.C1TextBox()
        Me.HUFLBL = New System.Windows.Forms.Label()
        Me.ClientName = New System.Windows.Forms.TextBox()
        Me.CashRegister = New System.Windows.Forms.ComboBox()
        Me.TokenGB = New System.Windows.Forms.GroupBox()
        Me.c_cashrec_TokenLicenseNumber = New System.Windows.Forms.TextBox()
        Me.l_cashrecdet_TokenLicenseNumber = New System.Windows.Forms.Label()
        Me.c_cashrec_TokenCardNumber = New System.Windows.Forms.TextBox()
        Me.l_cashrecdet_TokenCardNumber = New System.Windows.Forms.Label()
        Me.TokenInvoice_Number = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.c_cashrec_TokenNumber = New System.Windows.Forms.TextBox()
        Me.l_cashrecdet_TokenNumber = New System.Windows.Forms.Label()
        Me.n_cashrec_tokentype_Id = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TokenInvoice_Date = New C1.Win.C1Input.C1DateEdit()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.c_cashrec_TokenMemberNumber = New System.Windows.Forms.TextBox()
        Me.l_cashrecdet_TokenMemberNumber = New System.Windows.Forms.Label()
        Me.BankGB = New System.Windows.Forms.GroupBox()
        Me.cashrec_BankReceiptNumber = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cashrec_Comment = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cashrec_BankReceiptDate = New C1.Win.C1Input.C1DateEdit()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CreditCardGB = New System.Windows.Forms.GroupBox()
        Me.cashrec_TransNumber = New System.Windows.Forms.TextBox()
        Me.cashrec_BankAccountNumber = New System.Windows.Forms.TextBox()
        Me.l_cashrecdet_BankAccountNumber = New System.Windows.Forms.Label()
        Me.l_cashrecdet_TransNumber = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ReservationNumber = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.inv_PremiumInvoiceReceived = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.InvoiceSum = New C1.Win.C1Input.C1TextBox()
        Me.InvoiceCurrency = New System.Windows.Forms.ComboBox()
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriceSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Payed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Remainder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriceBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriceHUF1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Percent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DetailedPanel.SuspendLayout()
        CType(Me.CurrencyRateValuta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrencyRateHUF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TokenGB.SuspendLayout()
        CType(Me.TokenInvoice_Date, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BankGB.SuspendLayout()
        CType(Me.cashrec_BankReceiptDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CreditCardGB.SuspendLayout()
        CType(Me.InvoiceSum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(8, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(184, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Megrendelő neve:"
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
        Me.PositionNumber.TabIndex = 2
        Me.PositionNumber.Tag = "INPUT"
        Me.PositionNumber.Text = ""
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(8, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(208, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Pozíciószám:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(8, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(320, 8)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'PriceSum
        '
        Me.PriceSum.AllowDbNull = False
        Me.PriceSum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.PriceSum.CustomFormat = "#####,####0.#0"
        Me.PriceSum.DataType = GetType(Decimal)
        Me.PriceSum.Enabled = False
        Me.PriceSum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PriceSum.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.PriceSum.Location = New System.Drawing.Point(112, 96)
        Me.PriceSum.Name = "PriceSum"
        Me.PriceSum.Size = New System.Drawing.Size(112, 19)
        Me.PriceSum.TabIndex = 3
        Me.PriceSum.Tag = "INPUT"
        Me.PriceSum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(8, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 225
        Me.Label3.Text = "Összár:"
        '
        'Label4
        '
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(8, 123)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 16)
        Me.Label4.TabIndex = 227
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
        Me.Payed.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.Payed.Location = New System.Drawing.Point(112, 120)
        Me.Payed.Name = "Payed"
        Me.Payed.Size = New System.Drawing.Size(112, 19)
        Me.Payed.TabIndex = 5
        Me.Payed.Tag = "INPUT"
        Me.Payed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(8, 147)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 16)
        Me.Label5.TabIndex = 229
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
        Me.Remainder.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.Remainder.Location = New System.Drawing.Point(112, 144)
        Me.Remainder.Name = "Remainder"
        Me.Remainder.Size = New System.Drawing.Size(112, 19)
        Me.Remainder.TabIndex = 7
        Me.Remainder.Tag = "INPUT"
        Me.Remainder.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(8, 168)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(272, 8)
        Me.GroupBox2.TabIndex = 230
        Me.GroupBox2.TabStop = False
        '
        'CashReceiptBTN
        '
        Me.CashReceiptBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ErrorProvider.SetIconAlignment(Me.CashReceiptBTN, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.CashReceiptBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CashReceiptBTN.Location = New System.Drawing.Point(424, 8)
        Me.CashReceiptBTN.Name = "CashReceiptBTN"
        Me.CashReceiptBTN.Size = New System.Drawing.Size(136, 23)
        Me.CashReceiptBTN.TabIndex = 231
        Me.CashReceiptBTN.Text = "Bizonylat"
        '
        'InvoiceBTN
        '
        Me.InvoiceBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ErrorProvider.SetIconAlignment(Me.InvoiceBTN, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.InvoiceBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.InvoiceBTN.Location = New System.Drawing.Point(424, 40)
        Me.InvoiceBTN.Name = "InvoiceBTN"
        Me.InvoiceBTN.Size = New System.Drawing.Size(136, 23)
        Me.InvoiceBTN.TabIndex = 232
        Me.InvoiceBTN.Text = "Számla"
        '
        'Label6
        '
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(8, 187)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 16)
        Me.Label6.TabIndex = 234
        Me.Label6.Text = "Összeg:"
        '
        'Sum
        '
        Me.Sum.AllowDbNull = False
        Me.Sum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Sum.CustomFormat = "#####,####0.#0"
        Me.Sum.DataType = GetType(Decimal)
        Me.Sum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Sum.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.Sum.Location = New System.Drawing.Point(112, 184)
        Me.Sum.Name = "Sum"
        Me.Sum.NumericInputKeys = CType(80, C1.Win.C1Input.NumericInputKeyFlags)
        Me.Sum.Size = New System.Drawing.Size(112, 19)
        Me.Sum.TabIndex = 9
        Me.Sum.Tag = Nothing
        Me.Sum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PriceBase
        '
        Me.PriceBase.AllowDbNull = False
        Me.PriceBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.PriceBase.CustomFormat = "#####,####0.#0"
        Me.PriceBase.DataType = GetType(Decimal)
        Me.PriceBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PriceBase.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.PriceBase.Location = New System.Drawing.Point(112, 8)
        Me.PriceBase.Name = "PriceBase"
        Me.PriceBase.Size = New System.Drawing.Size(112, 19)
        Me.PriceBase.TabIndex = 0
        Me.PriceBase.Tag = "INPUT"
        Me.PriceBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FormLabel
        '
        Me.FormLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FormLabel.Location = New System.Drawing.Point(8, 11)
        Me.FormLabel.Name = "FormLabel"
        Me.FormLabel.Size = New System.Drawing.Size(104, 16)
        Me.FormLabel.TabIndex = 238
        Me.FormLabel.Text = "Számlán:"
        '
        'PriceHUF1
        '
        Me.PriceHUF1.AllowDbNull = False
        Me.PriceHUF1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.PriceHUF1.CustomFormat = "#####,####0"
        Me.PriceHUF1.DataType = GetType(Decimal)
        Me.PriceHUF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PriceHUF1.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.PriceHUF1.Location = New System.Drawing.Point(112, 56)
        Me.PriceHUF1.Name = "PriceHUF1"
        Me.PriceHUF1.Size = New System.Drawing.Size(112, 19)
        Me.PriceHUF1.TabIndex = 3
        Me.PriceHUF1.Tag = "INPUT"
        Me.PriceHUF1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HUFLabel
        '
        Me.HUFLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HUFLabel.Location = New System.Drawing.Point(8, 59)
        Me.HUFLabel.Name = "HUFLabel"
        Me.HUFLabel.Size = New System.Drawing.Size(104, 16)
        Me.HUFLabel.TabIndex = 240
        Me.HUFLabel.Text = "Összeg:"
        '
        'Label10
        '
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(8, 211)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 16)
        Me.Label10.TabIndex = 241
        Me.Label10.Text = "Összeg megadása:"
        '
        'Percent
        '
        Me.Percent.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Percent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Percent.Location = New System.Drawing.Point(112, 208)
        Me.Percent.Name = "Percent"
        Me.Percent.Size = New System.Drawing.Size(48, 20)
        Me.Percent.TabIndex = 11
        Me.Percent.Tag = "INPUT"
        Me.Percent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(160, 211)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 16)
        Me.Label11.TabIndex = 243
        Me.Label11.Text = "%"
        '
        'Label12
        '
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(8, 259)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 16)
        Me.Label12.TabIndex = 244
        Me.Label12.Text = "Fizetés módja:"
        '
        'PaymentMode
        '
        Me.PaymentMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.PaymentMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PaymentMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PaymentMode.ItemHeight = 13
        Me.PaymentMode.Location = New System.Drawing.Point(112, 256)
        Me.PaymentMode.Name = "PaymentMode"
        Me.PaymentMode.Size = New System.Drawing.Size(168, 21)
        Me.PaymentMode.TabIndex = 12
        Me.PaymentMode.Tag = "INPUT"
        '
        'CashRegisterL
        '
        Me.CashRegisterL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CashRegisterL.Location = New System.Drawing.Point(296, 336)
        Me.CashRegisterL.Name = "CashRegisterL"
        Me.CashRegisterL.Size = New System.Drawing.Size(128, 16)
        Me.CashRegisterL.TabIndex = 247
        Me.CashRegisterL.Text = "Nyilvántartás:"
        '
        'CurrencyBase1
        '
        Me.CurrencyBase1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.CurrencyBase1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CurrencyBase1.Enabled = False
        Me.CurrencyBase1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CurrencyBase1.ItemHeight = 13
        Me.CurrencyBase1.Location = New System.Drawing.Point(224, 96)
        Me.CurrencyBase1.Name = "CurrencyBase1"
        Me.CurrencyBase1.Size = New System.Drawing.Size(56, 21)
        Me.CurrencyBase1.TabIndex = 4
        Me.CurrencyBase1.Tag = "INPUT"
        '
        'CurrencyBase2
        '
        Me.CurrencyBase2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.CurrencyBase2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CurrencyBase2.Enabled = False
        Me.CurrencyBase2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CurrencyBase2.ItemHeight = 13
        Me.CurrencyBase2.Location = New System.Drawing.Point(224, 120)
        Me.CurrencyBase2.Name = "CurrencyBase2"
        Me.CurrencyBase2.Size = New System.Drawing.Size(56, 21)
        Me.CurrencyBase2.TabIndex = 6
        Me.CurrencyBase2.Tag = "INPUT"
        '
        'CurrencyBase3
        '
        Me.CurrencyBase3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.CurrencyBase3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CurrencyBase3.Enabled = False
        Me.CurrencyBase3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CurrencyBase3.ItemHeight = 13
        Me.CurrencyBase3.Location = New System.Drawing.Point(224, 144)
        Me.CurrencyBase3.Name = "CurrencyBase3"
        Me.CurrencyBase3.Size = New System.Drawing.Size(56, 21)
        Me.CurrencyBase3.TabIndex = 8
        Me.CurrencyBase3.Tag = "INPUT"
        '
        'CurrencySum
        '
        Me.CurrencySum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.CurrencySum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CurrencySum.Enabled = False
        Me.CurrencySum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CurrencySum.ItemHeight = 13
        Me.CurrencySum.Location = New System.Drawing.Point(224, 184)
        Me.CurrencySum.Name = "CurrencySum"
        Me.CurrencySum.Size = New System.Drawing.Size(56, 21)
        Me.CurrencySum.TabIndex = 10
        Me.CurrencySum.Tag = "INPUT"
        '
        'CurrencyBase4
        '
        Me.CurrencyBase4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.CurrencyBase4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CurrencyBase4.Enabled = False
        Me.CurrencyBase4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CurrencyBase4.ItemHeight = 13
        Me.CurrencyBase4.Location = New System.Drawing.Point(224, 8)
        Me.CurrencyBase4.Name = "CurrencyBase4"
        Me.CurrencyBase4.Size = New System.Drawing.Size(56, 21)
        Me.CurrencyBase4.TabIndex = 1
        Me.CurrencyBase4.Tag = "INPUT"
        '
        'DetailedPanel
        '
        Me.DetailedPanel.Controls.Add(Me.CurrencyRateValuta)
        Me.DetailedPanel.Controls.Add(Me.CurrencyRateHUF)
        Me.DetailedPanel.Controls.Add(Me.CurrencyBase4)
        Me.DetailedPanel.Controls.Add(Me.PriceHUF1)
        Me.DetailedPanel.Controls.Add(Me.HUFLabel)
        Me.DetailedPanel.Controls.Add(Me.PriceBase)
        Me.DetailedPanel.Controls.Add(Me.HUFLBL)
        Me.DetailedPanel.Controls.Add(Me.FormLabel)
        Me.DetailedPanel.Location = New System.Drawing.Point(0, 280)
        Me.DetailedPanel.Name = "DetailedPanel"
        Me.DetailedPanel.Size = New System.Drawing.Size(280, 104)
        Me.DetailedPanel.TabIndex = 13
        Me.DetailedPanel.Tag = "CONTAINER"
        '
        'CurrencyRateValuta
        '
        Me.CurrencyRateValuta.AllowDbNull = False
        Me.CurrencyRateValuta.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.CurrencyRateValuta.CustomFormat = "#####,####0.###0"
        Me.CurrencyRateValuta.DataType = GetType(Decimal)
        Me.CurrencyRateValuta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CurrencyRateValuta.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.CurrencyRateValuta.Location = New System.Drawing.Point(208, 32)
        Me.CurrencyRateValuta.Name = "CurrencyRateValuta"
        Me.CurrencyRateValuta.Size = New System.Drawing.Size(72, 19)
        Me.CurrencyRateValuta.TabIndex = 2
        Me.CurrencyRateValuta.Tag = "INPUT"
        Me.CurrencyRateValuta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.CurrencyRateValuta, "Árfolyam")
        '
        'CurrencyRateHUF
        '
        Me.CurrencyRateHUF.AllowDbNull = False
        Me.CurrencyRateHUF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.CurrencyRateHUF.CustomFormat = "#####,####0.###0"
        Me.CurrencyRateHUF.DataType = GetType(Decimal)
        Me.CurrencyRateHUF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CurrencyRateHUF.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.CurrencyRateHUF.Location = New System.Drawing.Point(208, 80)
        Me.CurrencyRateHUF.Name = "CurrencyRateHUF"
        Me.CurrencyRateHUF.Size = New System.Drawing.Size(72, 19)
        Me.CurrencyRateHUF.TabIndex = 5
        Me.CurrencyRateHUF.Tag = "INPUT"
        Me.CurrencyRateHUF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.CurrencyRateHUF, "Árfolyam")
        '
        'HUFLBL
        '
        Me.HUFLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.HUFLBL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HUFLBL.Location = New System.Drawing.Point(224, 59)
        Me.HUFLBL.Name = "HUFLBL"
        Me.HUFLBL.Size = New System.Drawing.Size(40, 16)
        Me.HUFLBL.TabIndex = 4
        Me.HUFLBL.Text = "HUF"
        '
        'ClientName
        '
        Me.ClientName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ClientName.Enabled = False
        Me.ClientName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ClientName.Location = New System.Drawing.Point(112, 8)
        Me.ClientName.Name = "ClientName"
        Me.ClientName.Size = New System.Drawing.Size(216, 20)
        Me.ClientName.TabIndex = 1
        Me.ClientName.Tag = "INPUT"
        Me.ClientName.Text = ""
        '
        'CashRegister
        '
        Me.CashRegister.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.CashRegister.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CashRegister.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CashRegister.ItemHeight = 13
        Me.CashRegister.Location = New System.Drawing.Point(296, 352)
        Me.CashRegister.Name = "CashRegister"
        Me.CashRegister.Size = New System.Drawing.Size(264, 21)
        Me.CashRegister.TabIndex = 18
        Me.CashRegister.Tag = "INPUT"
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
        Me.TokenGB.Location = New System.Drawing.Point(288, 96)
        Me.TokenGB.Name = "TokenGB"
        Me.TokenGB.Size = New System.Drawing.Size(272, 192)
        Me.TokenGB.TabIndex = 248
        Me.TokenGB.TabStop = False
        Me.TokenGB.Tag = "CONTAINER"
        Me.TokenGB.Text = " Utalvány"
        '
        'c_cashrec_TokenLicenseNumber
        '
        Me.c_cashrec_TokenLicenseNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_cashrec_TokenLicenseNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_cashrec_TokenLicenseNumber.Location = New System.Drawing.Point(96, 64)
        Me.c_cashrec_TokenLicenseNumber.MaxLength = 8
        Me.c_cashrec_TokenLicenseNumber.Name = "c_cashrec_TokenLicenseNumber"
        Me.c_cashrec_TokenLicenseNumber.Size = New System.Drawing.Size(168, 20)
        Me.c_cashrec_TokenLicenseNumber.TabIndex = 95
        Me.c_cashrec_TokenLicenseNumber.Tag = "INPUT"
        Me.c_cashrec_TokenLicenseNumber.Text = ""
        '
        'l_cashrecdet_TokenLicenseNumber
        '
        Me.l_cashrecdet_TokenLicenseNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_cashrecdet_TokenLicenseNumber.Location = New System.Drawing.Point(8, 64)
        Me.l_cashrecdet_TokenLicenseNumber.Name = "l_cashrecdet_TokenLicenseNumber"
        Me.l_cashrecdet_TokenLicenseNumber.Size = New System.Drawing.Size(112, 16)
        Me.l_cashrecdet_TokenLicenseNumber.TabIndex = 94
        Me.l_cashrecdet_TokenLicenseNumber.Text = "Engedélyszám:"
        '
        'c_cashrec_TokenCardNumber
        '
        Me.c_cashrec_TokenCardNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_cashrec_TokenCardNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_cashrec_TokenCardNumber.Location = New System.Drawing.Point(96, 40)
        Me.c_cashrec_TokenCardNumber.MaxLength = 19
        Me.c_cashrec_TokenCardNumber.Name = "c_cashrec_TokenCardNumber"
        Me.c_cashrec_TokenCardNumber.Size = New System.Drawing.Size(168, 20)
        Me.c_cashrec_TokenCardNumber.TabIndex = 93
        Me.c_cashrec_TokenCardNumber.Tag = "INPUT"
        Me.c_cashrec_TokenCardNumber.Text = ""
        '
        'l_cashrecdet_TokenCardNumber
        '
        Me.l_cashrecdet_TokenCardNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_cashrecdet_TokenCardNumber.Location = New System.Drawing.Point(8, 40)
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
        Me.TokenInvoice_Number.Location = New System.Drawing.Point(96, 160)
        Me.TokenInvoice_Number.Name = "TokenInvoice_Number"
        Me.TokenInvoice_Number.Size = New System.Drawing.Size(168, 20)
        Me.TokenInvoice_Number.TabIndex = 89
        Me.TokenInvoice_Number.Text = ""
        Me.TokenInvoice_Number.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(8, 160)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(96, 16)
        Me.Label24.TabIndex = 88
        Me.Label24.Text = "Számlaszám:"
        '
        'c_cashrec_TokenNumber
        '
        Me.c_cashrec_TokenNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_cashrec_TokenNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_cashrec_TokenNumber.Location = New System.Drawing.Point(96, 88)
        Me.c_cashrec_TokenNumber.MaxLength = 20
        Me.c_cashrec_TokenNumber.Name = "c_cashrec_TokenNumber"
        Me.c_cashrec_TokenNumber.Size = New System.Drawing.Size(168, 20)
        Me.c_cashrec_TokenNumber.TabIndex = 71
        Me.c_cashrec_TokenNumber.Tag = "INPUT"
        Me.c_cashrec_TokenNumber.Text = ""
        '
        'l_cashrecdet_TokenNumber
        '
        Me.l_cashrecdet_TokenNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_cashrecdet_TokenNumber.Location = New System.Drawing.Point(8, 88)
        Me.l_cashrecdet_TokenNumber.Name = "l_cashrecdet_TokenNumber"
        Me.l_cashrecdet_TokenNumber.Size = New System.Drawing.Size(112, 16)
        Me.l_cashrecdet_TokenNumber.TabIndex = 70
        Me.l_cashrecdet_TokenNumber.Text = "Utalványszám:"
        '
        'n_cashrec_tokentype_Id
        '
        Me.n_cashrec_tokentype_Id.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_cashrec_tokentype_Id.DisplayMember = "tokentype_Name"
        Me.n_cashrec_tokentype_Id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_cashrec_tokentype_Id.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_cashrec_tokentype_Id.ItemHeight = 13
        Me.n_cashrec_tokentype_Id.Location = New System.Drawing.Point(96, 16)
        Me.n_cashrec_tokentype_Id.Name = "n_cashrec_tokentype_Id"
        Me.n_cashrec_tokentype_Id.Size = New System.Drawing.Size(168, 21)
        Me.n_cashrec_tokentype_Id.TabIndex = 57
        Me.n_cashrec_tokentype_Id.Tag = "INPUT"
        Me.n_cashrec_tokentype_Id.ValueMember = "tokentype_UniId"
        '
        'Label27
        '
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(8, 16)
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
        Me.TokenInvoice_Date.FormatType = C1.Win.C1Input.FormatTypeEnum.LongDate
        Me.TokenInvoice_Date.Location = New System.Drawing.Point(96, 136)
        Me.TokenInvoice_Date.Name = "TokenInvoice_Date"
        Me.TokenInvoice_Date.Size = New System.Drawing.Size(168, 20)
        Me.TokenInvoice_Date.TabIndex = 241
        Me.TokenInvoice_Date.Tag = Nothing
        Me.TokenInvoice_Date.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label25
        '
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(8, 136)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(96, 16)
        Me.Label25.TabIndex = 87
        Me.Label25.Text = "Számlázva:"
        '
        'c_cashrec_TokenMemberNumber
        '
        Me.c_cashrec_TokenMemberNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_cashrec_TokenMemberNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_cashrec_TokenMemberNumber.Location = New System.Drawing.Point(96, 112)
        Me.c_cashrec_TokenMemberNumber.MaxLength = 20
        Me.c_cashrec_TokenMemberNumber.Name = "c_cashrec_TokenMemberNumber"
        Me.c_cashrec_TokenMemberNumber.Size = New System.Drawing.Size(168, 20)
        Me.c_cashrec_TokenMemberNumber.TabIndex = 91
        Me.c_cashrec_TokenMemberNumber.Tag = "INPUT"
        Me.c_cashrec_TokenMemberNumber.Text = ""
        '
        'l_cashrecdet_TokenMemberNumber
        '
        Me.l_cashrecdet_TokenMemberNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_cashrecdet_TokenMemberNumber.Location = New System.Drawing.Point(8, 112)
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
        Me.BankGB.Controls.Add(Me.Label14)
        Me.BankGB.Location = New System.Drawing.Point(288, 96)
        Me.BankGB.Name = "BankGB"
        Me.BankGB.Size = New System.Drawing.Size(272, 192)
        Me.BankGB.TabIndex = 249
        Me.BankGB.TabStop = False
        Me.BankGB.Tag = "CONTAINER"
        Me.BankGB.Text = " Bank"
        '
        'cashrec_BankReceiptNumber
        '
        Me.cashrec_BankReceiptNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cashrec_BankReceiptNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.cashrec_BankReceiptNumber, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.cashrec_BankReceiptNumber.Location = New System.Drawing.Point(100, 21)
        Me.cashrec_BankReceiptNumber.MaxLength = 19
        Me.cashrec_BankReceiptNumber.Name = "cashrec_BankReceiptNumber"
        Me.cashrec_BankReceiptNumber.Size = New System.Drawing.Size(164, 20)
        Me.cashrec_BankReceiptNumber.TabIndex = 93
        Me.cashrec_BankReceiptNumber.Tag = "INPUT"
        Me.cashrec_BankReceiptNumber.Text = ""
        '
        'Label8
        '
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(8, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 16)
        Me.Label8.TabIndex = 92
        Me.Label8.Text = "Kivonat sorszáma:"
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
        Me.cashrec_Comment.Size = New System.Drawing.Size(253, 98)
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
        Me.cashrec_BankReceiptDate.AllowDbNull = False
        Me.cashrec_BankReceiptDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cashrec_BankReceiptDate.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cashrec_BankReceiptDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cashrec_BankReceiptDate.FormatType = C1.Win.C1Input.FormatTypeEnum.LongDate
        Me.ErrorProvider.SetIconAlignment(Me.cashrec_BankReceiptDate, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.cashrec_BankReceiptDate.Location = New System.Drawing.Point(100, 44)
        Me.cashrec_BankReceiptDate.Name = "cashrec_BankReceiptDate"
        Me.cashrec_BankReceiptDate.Size = New System.Drawing.Size(164, 20)
        Me.cashrec_BankReceiptDate.TabIndex = 241
        Me.cashrec_BankReceiptDate.Tag = "INPUT"
        Me.cashrec_BankReceiptDate.Value = New Date(CType(0, Long))
        Me.cashrec_BankReceiptDate.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label14
        '
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(8, 47)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(112, 16)
        Me.Label14.TabIndex = 94
        Me.Label14.Text = "Utalás dátuma:"
        '
        'CreditCardGB
        '
        Me.CreditCardGB.Controls.Add(Me.cashrec_TransNumber)
        Me.CreditCardGB.Controls.Add(Me.cashrec_BankAccountNumber)
        Me.CreditCardGB.Controls.Add(Me.l_cashrecdet_BankAccountNumber)
        Me.CreditCardGB.Controls.Add(Me.l_cashrecdet_TransNumber)
        Me.CreditCardGB.Location = New System.Drawing.Point(288, 96)
        Me.CreditCardGB.Name = "CreditCardGB"
        Me.CreditCardGB.Size = New System.Drawing.Size(272, 77)
        Me.CreditCardGB.TabIndex = 250
        Me.CreditCardGB.TabStop = False
        Me.CreditCardGB.Tag = "CONTAINER"
        Me.CreditCardGB.Text = " Hitelkártya"
        '
        'cashrec_TransNumber
        '
        Me.cashrec_TransNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cashrec_TransNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cashrec_TransNumber.Location = New System.Drawing.Point(99, 47)
        Me.cashrec_TransNumber.MaxLength = 8
        Me.cashrec_TransNumber.Name = "cashrec_TransNumber"
        Me.cashrec_TransNumber.Size = New System.Drawing.Size(165, 20)
        Me.cashrec_TransNumber.TabIndex = 95
        Me.cashrec_TransNumber.Tag = "INPUT"
        Me.cashrec_TransNumber.Text = ""
        '
        'cashrec_BankAccountNumber
        '
        Me.cashrec_BankAccountNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cashrec_BankAccountNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cashrec_BankAccountNumber.Location = New System.Drawing.Point(99, 23)
        Me.cashrec_BankAccountNumber.MaxLength = 19
        Me.cashrec_BankAccountNumber.Name = "cashrec_BankAccountNumber"
        Me.cashrec_BankAccountNumber.Size = New System.Drawing.Size(165, 20)
        Me.cashrec_BankAccountNumber.TabIndex = 93
        Me.cashrec_BankAccountNumber.Tag = "INPUT"
        Me.cashrec_BankAccountNumber.Text = ""
        '
        'l_cashrecdet_BankAccountNumber
        '
        Me.l_cashrecdet_BankAccountNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_cashrecdet_BankAccountNumber.Location = New System.Drawing.Point(10, 23)
        Me.l_cashrecdet_BankAccountNumber.Name = "l_cashrecdet_BankAccountNumber"
        Me.l_cashrecdet_BankAccountNumber.Size = New System.Drawing.Size(112, 16)
        Me.l_cashrecdet_BankAccountNumber.TabIndex = 240
        Me.l_cashrecdet_BankAccountNumber.Text = "Hitelkártya szám:"
        '
        'l_cashrecdet_TransNumber
        '
        Me.l_cashrecdet_TransNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_cashrecdet_TransNumber.Location = New System.Drawing.Point(9, 46)
        Me.l_cashrecdet_TransNumber.Name = "l_cashrecdet_TransNumber"
        Me.l_cashrecdet_TransNumber.Size = New System.Drawing.Size(112, 16)
        Me.l_cashrecdet_TransNumber.TabIndex = 240
        Me.l_cashrecdet_TransNumber.Text = "Tranzak. szám:"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 1
        Me.ToolTip1.AutoPopDelay = 2000
        Me.ToolTip1.InitialDelay = 1
        Me.ToolTip1.ReshowDelay = 1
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
        Me.ReservationNumber.TabIndex = 251
        Me.ReservationNumber.Tag = "INPUT"
        Me.ReservationNumber.Text = ""
        '
        'Label7
        '
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(8, 59)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(160, 16)
        Me.Label7.TabIndex = 252
        Me.Label7.Text = "Foglalásszám:"
        '
        'inv_PremiumInvoiceReceived
        '
        Me.inv_PremiumInvoiceReceived.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.inv_PremiumInvoiceReceived.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.inv_PremiumInvoiceReceived.Location = New System.Drawing.Point(408, 72)
        Me.inv_PremiumInvoiceReceived.Name = "inv_PremiumInvoiceReceived"
        Me.inv_PremiumInvoiceReceived.Size = New System.Drawing.Size(152, 24)
        Me.inv_PremiumInvoiceReceived.TabIndex = 253
        Me.inv_PremiumInvoiceReceived.Text = "Jutalékszámla beérkezett"
        Me.inv_PremiumInvoiceReceived.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(8, 235)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 16)
        Me.Label9.TabIndex = 254
        Me.Label9.Text = "Számlaösszeg:"
        '
        'InvoiceSum
        '
        Me.InvoiceSum.AllowDbNull = False
        Me.InvoiceSum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.InvoiceSum.CustomFormat = "#####,####0.#0"
        Me.InvoiceSum.DataType = GetType(Decimal)
        Me.InvoiceSum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InvoiceSum.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.InvoiceSum.Location = New System.Drawing.Point(112, 232)
        Me.InvoiceSum.Name = "InvoiceSum"
        Me.InvoiceSum.NumericInputKeys = CType(80, C1.Win.C1Input.NumericInputKeyFlags)
        Me.InvoiceSum.Size = New System.Drawing.Size(112, 19)
        Me.InvoiceSum.TabIndex = 255
        Me.InvoiceSum.Tag = Nothing
        Me.InvoiceSum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'InvoiceCurrency
        '
        Me.InvoiceCurrency.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.InvoiceCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InvoiceCurrency.Enabled = False
        Me.InvoiceCurrency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InvoiceCurrency.ItemHeight = 13
        Me.InvoiceCurrency.Location = New System.Drawing.Point(224, 232)
        Me.InvoiceCurrency.Name = "InvoiceCurrency"
        Me.InvoiceCurrency.Size = New System.Drawing.Size(56, 21)
        Me.InvoiceCurrency.TabIndex = 256
        Me.InvoiceCurrency.Tag = "INPUT"
        '
        'daldelorFinanceTool
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(570, 383)
        Me.Controls.Add(Me.InvoiceCurrency)
        Me.Controls.Add(Me.InvoiceSum)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.inv_PremiumInvoiceReceived)
        Me.Controls.Add(Me.ReservationNumber)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.CashRegister)
        Me.Controls.Add(Me.ClientName)
        Me.Controls.Add(Me.CurrencySum)
        Me.Controls.Add(Me.CurrencyBase3)
        Me.Controls.Add(Me.CurrencyBase2)
        Me.Controls.Add(Me.CurrencyBase1)
        Me.Controls.Add(Me.CashRegisterL)
        Me.Controls.Add(Me.PaymentMode)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Percent)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Sum)
        Me.Controls.Add(Me.InvoiceBTN)
        Me.Controls.Add(Me.CashReceiptBTN)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Remainder)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Payed)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PriceSum)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PositionNumber)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DetailedPanel)
        Me.Controls.Add(Me.TokenGB)
        Me.Controls.Add(Me.CreditCardGB)
        Me.Controls.Add(Me.BankGB)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "daldelorFinanceTool"
        Me.Text = "Bizonylatkészítés"
        Me.Controls.SetChildIndex(Me.BankGB, 0)
        Me.Controls.SetChildIndex(Me.CreditCardGB, 0)
        Me.Controls.SetChildIndex(Me.TokenGB, 0)
        Me.Controls.SetChildIndex(Me.DetailedPanel, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.PositionNumber, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.PriceSum, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Payed, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Remainder, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.CashReceiptBTN, 0)
        Me.Controls.SetChildIndex(Me.InvoiceBTN, 0)
        Me.Controls.SetChildIndex(Me.Sum, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.Percent, 0)
        Me.Controls.SetChildIndex(Me.Label11, 0)
        Me.Controls.SetChildIndex(Me.Label12, 0)
        Me.Controls.SetChildIndex(Me.PaymentMode, 0)
        Me.Controls.SetChildIndex(Me.CashRegisterL, 0)
        Me.Controls.SetChildIndex(Me.CurrencyBase1, 0)
        Me.Controls.SetChildIndex(Me.CurrencyBase2, 0)
        Me.Controls.SetChildIndex(Me.CurrencyBase3, 0)
        Me.Controls.SetChildIndex(Me.CurrencySum, 0)
        Me.Controls.SetChildIndex(Me.ClientName, 0)
        Me.Controls.SetChildIndex(Me.CashRegister, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.ReservationNumber, 0)
        Me.Controls.SetChildIndex(Me.inv_PremiumInvoiceReceived, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.InvoiceSum, 0)
        Me.Controls.SetChildIndex(Me.InvoiceCurrency, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriceSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Payed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Remainder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriceBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriceHUF1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Percent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DetailedPanel.ResumeLayout(False)
        CType(Me.CurrencyRateValuta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrencyRateHUF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TokenGB.ResumeLayout(False)
        CType(Me.TokenInvoice_Date, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BankGB.ResumeLayout(False)
        CType(Me.cashrec_BankReceiptDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CreditCardGB.ResumeLayout(False)
        CType(Me.InvoiceSum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
