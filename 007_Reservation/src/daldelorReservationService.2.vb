Partial Public Class daldelorReservationService
	Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorReservationService))
        Me.n_resdet_PriceGross = New C1.Win.C1Input.C1TextBox
        Me.n_resdet_Margin = New C1.Win.C1Input.C1TextBox
        Me.n_resdet_PriceVAT = New C1.Win.C1Input.C1TextBox
        Me.n_resdet_Brokerage = New C1.Win.C1Input.C1TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.n_resdet_Discount = New C1.Win.C1Input.C1TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.n_resdet_Person = New C1.Win.C1Input.C1TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.n_resdet_Amount = New C1.Win.C1Input.C1TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.n_resdet_PriceSum = New C1.Win.C1Input.C1TextBox
        Me.n_resdet_unittype_UniId = New System.Windows.Forms.ComboBox
        Me.ReservationServiceDS = New ReservationServiceDS
        Me.Label10 = New System.Windows.Forms.Label
        Me.resdet_Cancel = New System.Windows.Forms.Button
        Me.resdet_Save = New System.Windows.Forms.Button
        Me.c_accom_Name = New System.Windows.Forms.TextBox
        Me.c_accom_Code = New System.Windows.Forms.TextBox
        Me.AccomodationBTN = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.n_resdet_realizeservice_TechId = New System.Windows.Forms.ComboBox
        Me.RealizeServiceView = New System.Data.DataView
        Me.Label13 = New System.Windows.Forms.Label
        Me.c_client_Name = New System.Windows.Forms.TextBox
        Me.ClientBTN = New System.Windows.Forms.Button
        Me.n_resdet_supply_UniId = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Supplier_Menu = New C1.Win.C1Command.C1ContextMenu
        Me.InsertSupplier_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.InsertSupplier_Command = New C1.Win.C1Command.C1Command
        Me.DeleteSupplier_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.DeleteSupplier_Command = New C1.Win.C1Command.C1Command
        Me.C1CommandHolder1 = New C1.Win.C1Command.C1CommandHolder
        Me.Accomodation_Menu = New C1.Win.C1Command.C1ContextMenu
        Me.InsertAccomodation_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.InsertAccomodation_Command = New C1.Win.C1Command.C1Command
        Me.DeleteAccomodation_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.DeleteAccomodation_Command = New C1.Win.C1Command.C1Command
        Me.n_resdet_DiscountPercent = New System.Windows.Forms.NumericUpDown
        Me.resdet_DiscountPercentBit = New System.Windows.Forms.CheckBox
        Me.n_resdet_BrokeragePercent = New System.Windows.Forms.NumericUpDown
        Me.resdet_BrokeragePercentBit = New System.Windows.Forms.CheckBox
        Me.n_resdet_SupplyPrice = New C1.Win.C1Input.C1TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.resdet_Invoiceable = New System.Windows.Forms.CheckBox
        Me.resdet_Insured = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.n_resdet_accomroomtype_UniId = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.c_resdet_ForeignName = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.n_resdet_supplycurr_UniId = New System.Windows.Forms.ComboBox
        Me.currinfo = New System.Windows.Forms.ComboBox
        Me.ResCurrView = New System.Data.DataView
        Me.n_resdet_Name = New System.Windows.Forms.ComboBox
        Me.ResDetView = New System.Data.DataView
        Me.ClearBTN = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.resdet_DateFrom = New C1.Win.C1Input.C1DateEdit
        Me.resdet_DateTo = New C1.Win.C1Input.C1DateEdit
        Me.Label19 = New System.Windows.Forms.Label
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_resdet_PriceGross, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_resdet_Margin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_resdet_PriceVAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_resdet_Brokerage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_resdet_Discount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_resdet_Person, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_resdet_Amount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_resdet_PriceSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReservationServiceDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RealizeServiceView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1CommandHolder1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_resdet_DiscountPercent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_resdet_BrokeragePercent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_resdet_SupplyPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResCurrView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDetView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.resdet_DateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.resdet_DateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'n_resdet_PriceGross
        '
        Me.n_resdet_PriceGross.AllowDbNull = False
        Me.n_resdet_PriceGross.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.n_resdet_PriceGross.CustomFormat = "#####,####0.#0"
        Me.n_resdet_PriceGross.DataType = GetType(Decimal)
        Me.n_resdet_PriceGross.Enabled = False
        Me.n_resdet_PriceGross.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_resdet_PriceGross.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.ErrorProvider.SetIconAlignment(Me.n_resdet_PriceGross, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_resdet_PriceGross.Location = New System.Drawing.Point(96, 232)
        Me.n_resdet_PriceGross.Name = "n_resdet_PriceGross"
        Me.n_resdet_PriceGross.NullText = "0"
        Me.n_resdet_PriceGross.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.n_resdet_PriceGross.Size = New System.Drawing.Size(104, 19)
        Me.n_resdet_PriceGross.TabIndex = 9
        Me.n_resdet_PriceGross.Tag = Nothing
        Me.n_resdet_PriceGross.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.n_resdet_PriceGross.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'n_resdet_Margin
        '
        Me.n_resdet_Margin.AllowDbNull = False
        Me.n_resdet_Margin.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.n_resdet_Margin.CustomFormat = "#####,####0.#0"
        Me.n_resdet_Margin.DataType = GetType(Decimal)
        Me.n_resdet_Margin.Enabled = False
        Me.n_resdet_Margin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_resdet_Margin.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.ErrorProvider.SetIconAlignment(Me.n_resdet_Margin, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_resdet_Margin.Location = New System.Drawing.Point(96, 256)
        Me.n_resdet_Margin.Name = "n_resdet_Margin"
        Me.n_resdet_Margin.NullText = "0"
        Me.n_resdet_Margin.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.n_resdet_Margin.Size = New System.Drawing.Size(104, 19)
        Me.n_resdet_Margin.TabIndex = 10
        Me.n_resdet_Margin.Tag = Nothing
        Me.n_resdet_Margin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.n_resdet_Margin.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'n_resdet_PriceVAT
        '
        Me.n_resdet_PriceVAT.AllowDbNull = False
        Me.n_resdet_PriceVAT.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.n_resdet_PriceVAT.CustomFormat = "#####,####0.#0"
        Me.n_resdet_PriceVAT.DataType = GetType(Decimal)
        Me.n_resdet_PriceVAT.Enabled = False
        Me.n_resdet_PriceVAT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_resdet_PriceVAT.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.ErrorProvider.SetIconAlignment(Me.n_resdet_PriceVAT, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_resdet_PriceVAT.Location = New System.Drawing.Point(96, 280)
        Me.n_resdet_PriceVAT.Name = "n_resdet_PriceVAT"
        Me.n_resdet_PriceVAT.NullText = "0"
        Me.n_resdet_PriceVAT.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.n_resdet_PriceVAT.Size = New System.Drawing.Size(104, 19)
        Me.n_resdet_PriceVAT.TabIndex = 11
        Me.n_resdet_PriceVAT.Tag = Nothing
        Me.n_resdet_PriceVAT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.n_resdet_PriceVAT.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'n_resdet_Brokerage
        '
        Me.n_resdet_Brokerage.AllowDbNull = False
        Me.n_resdet_Brokerage.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.n_resdet_Brokerage.CustomFormat = "#####,####0.#0"
        Me.n_resdet_Brokerage.DataType = GetType(Decimal)
        Me.n_resdet_Brokerage.Enabled = False
        Me.n_resdet_Brokerage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_resdet_Brokerage.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.ErrorProvider.SetIconAlignment(Me.n_resdet_Brokerage, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_resdet_Brokerage.Location = New System.Drawing.Point(96, 352)
        Me.n_resdet_Brokerage.Name = "n_resdet_Brokerage"
        Me.n_resdet_Brokerage.NullText = "0"
        Me.n_resdet_Brokerage.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.n_resdet_Brokerage.Size = New System.Drawing.Size(104, 19)
        Me.n_resdet_Brokerage.TabIndex = 16
        Me.n_resdet_Brokerage.Tag = Nothing
        Me.n_resdet_Brokerage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.n_resdet_Brokerage.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Megnevezés:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 232)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 16)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Eladási ár:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 256)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 16)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Árrés:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 280)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Áfa:"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 352)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 16)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Jutalék:"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 328)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 16)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "Kedvezmény:"
        '
        'n_resdet_Discount
        '
        Me.n_resdet_Discount.AllowDbNull = False
        Me.n_resdet_Discount.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.n_resdet_Discount.CustomFormat = "#####,####0.#0"
        Me.n_resdet_Discount.DataType = GetType(Decimal)
        Me.n_resdet_Discount.Enabled = False
        Me.n_resdet_Discount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_resdet_Discount.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.ErrorProvider.SetIconAlignment(Me.n_resdet_Discount, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_resdet_Discount.Location = New System.Drawing.Point(96, 328)
        Me.n_resdet_Discount.Name = "n_resdet_Discount"
        Me.n_resdet_Discount.NullText = "0"
        Me.n_resdet_Discount.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.n_resdet_Discount.Size = New System.Drawing.Size(104, 19)
        Me.n_resdet_Discount.TabIndex = 13
        Me.n_resdet_Discount.Tag = Nothing
        Me.n_resdet_Discount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.n_resdet_Discount.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(216, 256)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 16)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Mennyiség:"
        '
        'n_resdet_Person
        '
        Me.n_resdet_Person.AllowDbNull = False
        Me.n_resdet_Person.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.n_resdet_Person.CustomFormat = "#########0"
        Me.n_resdet_Person.DataType = GetType(Decimal)
        Me.n_resdet_Person.Enabled = False
        Me.n_resdet_Person.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_resdet_Person.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.ErrorProvider.SetIconAlignment(Me.n_resdet_Person, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_resdet_Person.Location = New System.Drawing.Point(312, 256)
        Me.n_resdet_Person.Name = "n_resdet_Person"
        Me.n_resdet_Person.NullText = "0"
        Me.n_resdet_Person.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.n_resdet_Person.Size = New System.Drawing.Size(120, 19)
        Me.n_resdet_Person.TabIndex = 21
        Me.n_resdet_Person.Tag = Nothing
        Me.n_resdet_Person.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.n_resdet_Person.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(216, 280)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 16)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Egység:"
        '
        'n_resdet_Amount
        '
        Me.n_resdet_Amount.AllowDbNull = False
        Me.n_resdet_Amount.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.n_resdet_Amount.CustomFormat = "#########0"
        Me.n_resdet_Amount.DataType = GetType(Decimal)
        Me.n_resdet_Amount.Enabled = False
        Me.n_resdet_Amount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_resdet_Amount.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.ErrorProvider.SetIconAlignment(Me.n_resdet_Amount, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_resdet_Amount.Location = New System.Drawing.Point(312, 280)
        Me.n_resdet_Amount.Name = "n_resdet_Amount"
        Me.n_resdet_Amount.NullText = "0"
        Me.n_resdet_Amount.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.n_resdet_Amount.Size = New System.Drawing.Size(120, 19)
        Me.n_resdet_Amount.TabIndex = 22
        Me.n_resdet_Amount.Tag = Nothing
        Me.n_resdet_Amount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.n_resdet_Amount.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 392)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 16)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "Összesen:"
        '
        'n_resdet_PriceSum
        '
        Me.n_resdet_PriceSum.AllowDbNull = False
        Me.n_resdet_PriceSum.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.n_resdet_PriceSum.CustomFormat = "#####,####0.#0"
        Me.n_resdet_PriceSum.DataType = GetType(Decimal)
        Me.n_resdet_PriceSum.Enabled = False
        Me.n_resdet_PriceSum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_resdet_PriceSum.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.ErrorProvider.SetIconAlignment(Me.n_resdet_PriceSum, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_resdet_PriceSum.Location = New System.Drawing.Point(96, 392)
        Me.n_resdet_PriceSum.Name = "n_resdet_PriceSum"
        Me.n_resdet_PriceSum.NullText = "0"
        Me.n_resdet_PriceSum.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.n_resdet_PriceSum.Size = New System.Drawing.Size(104, 19)
        Me.n_resdet_PriceSum.TabIndex = 19
        Me.n_resdet_PriceSum.Tag = Nothing
        Me.n_resdet_PriceSum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.n_resdet_PriceSum.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'n_resdet_unittype_UniId
        '
        Me.n_resdet_unittype_UniId.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.n_resdet_unittype_UniId.DataSource = Me.ReservationServiceDS.istUnitType
        Me.n_resdet_unittype_UniId.DisplayMember = "unittype_Name"
        Me.n_resdet_unittype_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_resdet_unittype_UniId.Enabled = False
        Me.n_resdet_unittype_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ErrorProvider.SetIconAlignment(Me.n_resdet_unittype_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_resdet_unittype_UniId.Location = New System.Drawing.Point(312, 232)
        Me.n_resdet_unittype_UniId.Name = "n_resdet_unittype_UniId"
        Me.n_resdet_unittype_UniId.Size = New System.Drawing.Size(120, 21)
        Me.n_resdet_unittype_UniId.TabIndex = 20
        Me.n_resdet_unittype_UniId.ValueMember = "unittype_UniId"
        '
        'ReservationServiceDS
        '
        Me.ReservationServiceDS.DataSetName = "ReservationServiceDS"
        Me.ReservationServiceDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(216, 232)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 16)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "Menny. egység:"
        '
        'resdet_Cancel
        '
        Me.resdet_Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.resdet_Cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.resdet_Cancel.ImageIndex = 4
        Me.resdet_Cancel.ImageList = Me.ImageList
        Me.resdet_Cancel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.resdet_Cancel.Location = New System.Drawing.Point(344, 424)
        Me.resdet_Cancel.Name = "resdet_Cancel"
        Me.resdet_Cancel.Size = New System.Drawing.Size(88, 24)
        Me.resdet_Cancel.TabIndex = 24
        Me.resdet_Cancel.Tag = ""
        Me.resdet_Cancel.Text = "  Mégse"
        '
        'resdet_Save
        '
        Me.resdet_Save.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.resdet_Save.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.resdet_Save.ImageIndex = 3
        Me.resdet_Save.ImageList = Me.ImageList
        Me.resdet_Save.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.resdet_Save.Location = New System.Drawing.Point(248, 424)
        Me.resdet_Save.Name = "resdet_Save"
        Me.resdet_Save.Size = New System.Drawing.Size(88, 24)
        Me.resdet_Save.TabIndex = 23
        Me.resdet_Save.Tag = ""
        Me.resdet_Save.Text = "  Mentés"
        '
        'c_accom_Name
        '
        Me.c_accom_Name.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_accom_Name.Enabled = False
        Me.c_accom_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.c_accom_Name, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.c_accom_Name.Location = New System.Drawing.Point(96, 144)
        Me.c_accom_Name.Name = "c_accom_Name"
        Me.c_accom_Name.Size = New System.Drawing.Size(256, 20)
        Me.c_accom_Name.TabIndex = 5
        Me.c_accom_Name.Tag = ""
        Me.c_accom_Name.Text = ""
        '
        'c_accom_Code
        '
        Me.c_accom_Code.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_accom_Code.Enabled = False
        Me.c_accom_Code.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_accom_Code.Location = New System.Drawing.Point(352, 144)
        Me.c_accom_Code.MaxLength = 5
        Me.c_accom_Code.Name = "c_accom_Code"
        Me.c_accom_Code.Size = New System.Drawing.Size(56, 20)
        Me.c_accom_Code.TabIndex = 6
        Me.c_accom_Code.Tag = ""
        Me.c_accom_Code.Text = ""
        '
        'AccomodationBTN
        '
        Me.AccomodationBTN.Enabled = False
        Me.AccomodationBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AccomodationBTN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AccomodationBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AccomodationBTN.Location = New System.Drawing.Point(408, 144)
        Me.AccomodationBTN.Name = "AccomodationBTN"
        Me.AccomodationBTN.Size = New System.Drawing.Size(24, 20)
        Me.AccomodationBTN.TabIndex = 7
        Me.AccomodationBTN.Tag = ""
        Me.AccomodationBTN.Text = "..."
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 144)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 16)
        Me.Label11.TabIndex = 158
        Me.Label11.Text = "Szállás:"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 80)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 16)
        Me.Label12.TabIndex = 159
        Me.Label12.Text = "Számlaelem:"
        '
        'n_resdet_realizeservice_TechId
        '
        Me.n_resdet_realizeservice_TechId.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.n_resdet_realizeservice_TechId.DataSource = Me.RealizeServiceView
        Me.n_resdet_realizeservice_TechId.DisplayMember = "FullName"
        Me.n_resdet_realizeservice_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_resdet_realizeservice_TechId.Enabled = False
        Me.n_resdet_realizeservice_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ErrorProvider.SetIconAlignment(Me.n_resdet_realizeservice_TechId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_resdet_realizeservice_TechId.Location = New System.Drawing.Point(96, 80)
        Me.n_resdet_realizeservice_TechId.Name = "n_resdet_realizeservice_TechId"
        Me.n_resdet_realizeservice_TechId.Size = New System.Drawing.Size(336, 21)
        Me.n_resdet_realizeservice_TechId.TabIndex = 4
        Me.n_resdet_realizeservice_TechId.ValueMember = "realserv_TechId"
        '
        'RealizeServiceView
        '
        Me.RealizeServiceView.RowFilter = "realserv_Margin = 0"
        Me.RealizeServiceView.Table = Me.ReservationServiceDS.istRealizeService
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 104)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 16)
        Me.Label13.TabIndex = 164
        Me.Label13.Text = "Szállító:"
        '
        'c_client_Name
        '
        Me.c_client_Name.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_client_Name.Enabled = False
        Me.c_client_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.c_client_Name, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.c_client_Name.Location = New System.Drawing.Point(96, 104)
        Me.c_client_Name.Name = "c_client_Name"
        Me.c_client_Name.Size = New System.Drawing.Size(312, 20)
        Me.c_client_Name.TabIndex = 3
        Me.c_client_Name.Tag = ""
        Me.c_client_Name.Text = ""
        '
        'ClientBTN
        '
        Me.ClientBTN.Enabled = False
        Me.ClientBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ClientBTN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ClientBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ClientBTN.Location = New System.Drawing.Point(408, 104)
        Me.ClientBTN.Name = "ClientBTN"
        Me.ClientBTN.Size = New System.Drawing.Size(24, 20)
        Me.ClientBTN.TabIndex = 2
        Me.ClientBTN.Tag = ""
        Me.ClientBTN.Text = "..."
        '
        'n_resdet_supply_UniId
        '
        Me.n_resdet_supply_UniId.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.n_resdet_supply_UniId.DataSource = Me.ReservationServiceDS.istSupply
        Me.n_resdet_supply_UniId.DisplayMember = "supply_NameHun"
        Me.n_resdet_supply_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_resdet_supply_UniId.Enabled = False
        Me.n_resdet_supply_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ErrorProvider.SetIconAlignment(Me.n_resdet_supply_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_resdet_supply_UniId.Location = New System.Drawing.Point(96, 192)
        Me.n_resdet_supply_UniId.Name = "n_resdet_supply_UniId"
        Me.n_resdet_supply_UniId.Size = New System.Drawing.Size(336, 21)
        Me.n_resdet_supply_UniId.TabIndex = 8
        Me.n_resdet_supply_UniId.ValueMember = "supply_UniId"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 192)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 16)
        Me.Label14.TabIndex = 166
        Me.Label14.Text = "Ellátás:"
        '
        'Supplier_Menu
        '
        Me.Supplier_Menu.CommandLinks.Add(Me.InsertSupplier_MenuItem)
        Me.Supplier_Menu.CommandLinks.Add(Me.DeleteSupplier_MenuItem)
        Me.Supplier_Menu.Name = "Supplier_Menu"
        '
        'InsertSupplier_MenuItem
        '
        Me.InsertSupplier_MenuItem.Command = Me.InsertSupplier_Command
        Me.InsertSupplier_MenuItem.Text = "Beszúrás"
        '
        'InsertSupplier_Command
        '
        Me.InsertSupplier_Command.Name = "InsertSupplier_Command"
        Me.InsertSupplier_Command.Text = "Beszúrás"
        '
        'DeleteSupplier_MenuItem
        '
        Me.DeleteSupplier_MenuItem.Command = Me.DeleteSupplier_Command
        Me.DeleteSupplier_MenuItem.Delimiter = True
        Me.DeleteSupplier_MenuItem.Text = "Törlés"
        '
        'DeleteSupplier_Command
        '
        Me.DeleteSupplier_Command.Name = "DeleteSupplier_Command"
        Me.DeleteSupplier_Command.Text = "Törlés"
        '
        'C1CommandHolder1
        '
        Me.C1CommandHolder1.Commands.Add(Me.Supplier_Menu)
        Me.C1CommandHolder1.Commands.Add(Me.InsertSupplier_Command)
        Me.C1CommandHolder1.Commands.Add(Me.DeleteSupplier_Command)
        Me.C1CommandHolder1.Commands.Add(Me.Accomodation_Menu)
        Me.C1CommandHolder1.Commands.Add(Me.InsertAccomodation_Command)
        Me.C1CommandHolder1.Commands.Add(Me.DeleteAccomodation_Command)
        Me.C1CommandHolder1.Owner = Me
        '
        'Accomodation_Menu
        '
        Me.Accomodation_Menu.CommandLinks.Add(Me.InsertAccomodation_MenuItem)
        Me.Accomodation_Menu.CommandLinks.Add(Me.DeleteAccomodation_MenuItem)
        Me.Accomodation_Menu.Name = "Accomodation_Menu"
        '
        'InsertAccomodation_MenuItem
        '
        Me.InsertAccomodation_MenuItem.Command = Me.InsertAccomodation_Command
        Me.InsertAccomodation_MenuItem.Text = "Beszúrás"
        '
        'InsertAccomodation_Command
        '
        Me.InsertAccomodation_Command.Name = "InsertAccomodation_Command"
        Me.InsertAccomodation_Command.Text = "Beszúrás"
        '
        'DeleteAccomodation_MenuItem
        '
        Me.DeleteAccomodation_MenuItem.Command = Me.DeleteAccomodation_Command
        Me.DeleteAccomodation_MenuItem.Delimiter = True
        Me.DeleteAccomodation_MenuItem.Text = "Törlés"
        '
        'DeleteAccomodation_Command
        '
        Me.DeleteAccomodation_Command.Name = "DeleteAccomodation_Command"
        Me.DeleteAccomodation_Command.Text = "New Command"
        '
        'n_resdet_DiscountPercent
        '
        Me.n_resdet_DiscountPercent.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.n_resdet_DiscountPercent.DecimalPlaces = 2
        Me.n_resdet_DiscountPercent.Enabled = False
        Me.n_resdet_DiscountPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_resdet_DiscountPercent.Location = New System.Drawing.Point(200, 328)
        Me.n_resdet_DiscountPercent.Name = "n_resdet_DiscountPercent"
        Me.n_resdet_DiscountPercent.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.n_resdet_DiscountPercent.Size = New System.Drawing.Size(56, 20)
        Me.n_resdet_DiscountPercent.TabIndex = 14
        Me.n_resdet_DiscountPercent.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'resdet_DiscountPercentBit
        '
        Me.resdet_DiscountPercentBit.Enabled = False
        Me.resdet_DiscountPercentBit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.resdet_DiscountPercentBit.Location = New System.Drawing.Point(256, 328)
        Me.resdet_DiscountPercentBit.Name = "resdet_DiscountPercentBit"
        Me.resdet_DiscountPercentBit.Size = New System.Drawing.Size(32, 24)
        Me.resdet_DiscountPercentBit.TabIndex = 15
        Me.resdet_DiscountPercentBit.Tag = ""
        Me.resdet_DiscountPercentBit.Text = "%"
        '
        'n_resdet_BrokeragePercent
        '
        Me.n_resdet_BrokeragePercent.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.n_resdet_BrokeragePercent.DecimalPlaces = 2
        Me.n_resdet_BrokeragePercent.Enabled = False
        Me.n_resdet_BrokeragePercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_resdet_BrokeragePercent.Location = New System.Drawing.Point(200, 352)
        Me.n_resdet_BrokeragePercent.Name = "n_resdet_BrokeragePercent"
        Me.n_resdet_BrokeragePercent.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.n_resdet_BrokeragePercent.Size = New System.Drawing.Size(56, 20)
        Me.n_resdet_BrokeragePercent.TabIndex = 17
        Me.n_resdet_BrokeragePercent.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'resdet_BrokeragePercentBit
        '
        Me.resdet_BrokeragePercentBit.Enabled = False
        Me.resdet_BrokeragePercentBit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.resdet_BrokeragePercentBit.Location = New System.Drawing.Point(256, 352)
        Me.resdet_BrokeragePercentBit.Name = "resdet_BrokeragePercentBit"
        Me.resdet_BrokeragePercentBit.Size = New System.Drawing.Size(32, 24)
        Me.resdet_BrokeragePercentBit.TabIndex = 18
        Me.resdet_BrokeragePercentBit.Tag = ""
        Me.resdet_BrokeragePercentBit.Text = "%"
        '
        'n_resdet_SupplyPrice
        '
        Me.n_resdet_SupplyPrice.AllowDbNull = False
        Me.n_resdet_SupplyPrice.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.n_resdet_SupplyPrice.CustomFormat = "#####,####0.#0"
        Me.n_resdet_SupplyPrice.DataType = GetType(Decimal)
        Me.n_resdet_SupplyPrice.Enabled = False
        Me.n_resdet_SupplyPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_resdet_SupplyPrice.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.ErrorProvider.SetIconAlignment(Me.n_resdet_SupplyPrice, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_resdet_SupplyPrice.Location = New System.Drawing.Point(96, 304)
        Me.n_resdet_SupplyPrice.Name = "n_resdet_SupplyPrice"
        Me.n_resdet_SupplyPrice.NullText = "0"
        Me.n_resdet_SupplyPrice.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.n_resdet_SupplyPrice.Size = New System.Drawing.Size(104, 19)
        Me.n_resdet_SupplyPrice.TabIndex = 12
        Me.n_resdet_SupplyPrice.Tag = Nothing
        Me.n_resdet_SupplyPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.n_resdet_SupplyPrice.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 304)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 16)
        Me.Label16.TabIndex = 176
        Me.Label16.Text = "Beszerzési ár:"
        '
        'resdet_Invoiceable
        '
        Me.resdet_Invoiceable.Enabled = False
        Me.resdet_Invoiceable.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.resdet_Invoiceable.Location = New System.Drawing.Point(312, 304)
        Me.resdet_Invoiceable.Name = "resdet_Invoiceable"
        Me.resdet_Invoiceable.Size = New System.Drawing.Size(120, 24)
        Me.resdet_Invoiceable.TabIndex = 177
        Me.resdet_Invoiceable.Tag = ""
        Me.resdet_Invoiceable.Text = "Számlázandó"
        '
        'resdet_Insured
        '
        Me.resdet_Insured.Enabled = False
        Me.resdet_Insured.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.resdet_Insured.Location = New System.Drawing.Point(312, 328)
        Me.resdet_Insured.Name = "resdet_Insured"
        Me.resdet_Insured.Size = New System.Drawing.Size(120, 24)
        Me.resdet_Insured.TabIndex = 178
        Me.resdet_Insured.Tag = ""
        Me.resdet_Insured.Text = "Útlemondás alapja"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(8, 376)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(424, 8)
        Me.GroupBox1.TabIndex = 179
        Me.GroupBox1.TabStop = False
        '
        'n_resdet_accomroomtype_UniId
        '
        Me.n_resdet_accomroomtype_UniId.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.n_resdet_accomroomtype_UniId.DataSource = Me.ReservationServiceDS.istRoomType
        Me.n_resdet_accomroomtype_UniId.DisplayMember = "roomtype_Name"
        Me.n_resdet_accomroomtype_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_resdet_accomroomtype_UniId.Enabled = False
        Me.n_resdet_accomroomtype_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ErrorProvider.SetIconAlignment(Me.n_resdet_accomroomtype_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_resdet_accomroomtype_UniId.Location = New System.Drawing.Point(96, 168)
        Me.n_resdet_accomroomtype_UniId.Name = "n_resdet_accomroomtype_UniId"
        Me.n_resdet_accomroomtype_UniId.Size = New System.Drawing.Size(336, 21)
        Me.n_resdet_accomroomtype_UniId.TabIndex = 180
        Me.n_resdet_accomroomtype_UniId.ValueMember = "accomroomtype_UniId"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 168)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 16)
        Me.Label15.TabIndex = 181
        Me.Label15.Text = "Szobatípus:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(8, 128)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(424, 8)
        Me.GroupBox2.TabIndex = 182
        Me.GroupBox2.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(8, 216)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(424, 8)
        Me.GroupBox3.TabIndex = 183
        Me.GroupBox3.TabStop = False
        '
        'c_resdet_ForeignName
        '
        Me.c_resdet_ForeignName.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_resdet_ForeignName.Enabled = False
        Me.c_resdet_ForeignName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ErrorProvider.SetIconAlignment(Me.c_resdet_ForeignName, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.c_resdet_ForeignName.Location = New System.Drawing.Point(96, 56)
        Me.c_resdet_ForeignName.MaxLength = 100
        Me.c_resdet_ForeignName.Name = "c_resdet_ForeignName"
        Me.c_resdet_ForeignName.Size = New System.Drawing.Size(336, 20)
        Me.c_resdet_ForeignName.TabIndex = 184
        Me.c_resdet_ForeignName.Text = ""
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 56)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(88, 16)
        Me.Label17.TabIndex = 185
        Me.Label17.Text = "Idegennév:"
        '
        'n_resdet_supplycurr_UniId
        '
        Me.n_resdet_supplycurr_UniId.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.n_resdet_supplycurr_UniId.DataSource = Me.ReservationServiceDS.istCurrency
        Me.n_resdet_supplycurr_UniId.DisplayMember = "curr_Name"
        Me.n_resdet_supplycurr_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_resdet_supplycurr_UniId.Enabled = False
        Me.n_resdet_supplycurr_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_resdet_supplycurr_UniId.ItemHeight = 13
        Me.n_resdet_supplycurr_UniId.Location = New System.Drawing.Point(200, 304)
        Me.n_resdet_supplycurr_UniId.Name = "n_resdet_supplycurr_UniId"
        Me.n_resdet_supplycurr_UniId.Size = New System.Drawing.Size(56, 21)
        Me.n_resdet_supplycurr_UniId.TabIndex = 186
        Me.n_resdet_supplycurr_UniId.Tag = ""
        Me.n_resdet_supplycurr_UniId.ValueMember = "curr_UniId"
        '
        'currinfo
        '
        Me.currinfo.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.currinfo.DataSource = Me.ResCurrView
        Me.currinfo.DisplayMember = "curr_Name"
        Me.currinfo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.currinfo.Enabled = False
        Me.currinfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.currinfo.ItemHeight = 13
        Me.currinfo.Location = New System.Drawing.Point(200, 392)
        Me.currinfo.Name = "currinfo"
        Me.currinfo.Size = New System.Drawing.Size(56, 21)
        Me.currinfo.TabIndex = 187
        Me.currinfo.Tag = ""
        Me.currinfo.ValueMember = "curr_UniId"
        '
        'ResCurrView
        '
        Me.ResCurrView.Table = Me.ReservationServiceDS.istCurrency
        '
        'n_resdet_Name
        '
        Me.n_resdet_Name.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.n_resdet_Name.DisplayMember = "Id"
        Me.n_resdet_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ErrorProvider.SetIconAlignment(Me.n_resdet_Name, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_resdet_Name.Location = New System.Drawing.Point(96, 32)
        Me.n_resdet_Name.Name = "n_resdet_Name"
        Me.n_resdet_Name.Size = New System.Drawing.Size(312, 21)
        Me.n_resdet_Name.TabIndex = 188
        Me.n_resdet_Name.ValueMember = "Id"
        '
        'ResDetView
        '
        Me.ResDetView.Table = Me.ReservationServiceDS.istReservationDetail
        '
        'ClearBTN
        '
        Me.ClearBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ClearBTN.ImageIndex = 4
        Me.ClearBTN.ImageList = Me.ImageList
        Me.ClearBTN.Location = New System.Drawing.Point(408, 32)
        Me.ClearBTN.Name = "ClearBTN"
        Me.ClearBTN.Size = New System.Drawing.Size(24, 20)
        Me.ClearBTN.TabIndex = 190
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(8, 8)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 16)
        Me.Label18.TabIndex = 191
        Me.Label18.Text = "Utazás dátuma:"
        '
        'resdet_DateFrom
        '
        Me.resdet_DateFrom.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.resdet_DateFrom.Enabled = False
        Me.resdet_DateFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.resdet_DateFrom.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.resdet_DateFrom.Location = New System.Drawing.Point(96, 8)
        Me.resdet_DateFrom.Name = "resdet_DateFrom"
        Me.resdet_DateFrom.Size = New System.Drawing.Size(96, 20)
        Me.resdet_DateFrom.TabIndex = 192
        Me.resdet_DateFrom.Tag = Nothing
        Me.resdet_DateFrom.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        '
        'resdet_DateTo
        '
        Me.resdet_DateTo.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.resdet_DateTo.Enabled = False
        Me.resdet_DateTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.resdet_DateTo.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.resdet_DateTo.Location = New System.Drawing.Point(208, 8)
        Me.resdet_DateTo.Name = "resdet_DateTo"
        Me.resdet_DateTo.Size = New System.Drawing.Size(96, 20)
        Me.resdet_DateTo.TabIndex = 193
        Me.resdet_DateTo.Tag = Nothing
        Me.resdet_DateTo.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Symbol", 8.25!)
        Me.Label19.Location = New System.Drawing.Point(192, 8)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 16)
        Me.Label19.TabIndex = 194
        Me.Label19.Text = "-"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'daldelorReservationService
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(442, 455)
        Me.Controls.Add(Me.currinfo)
        Me.Controls.Add(Me.n_resdet_supplycurr_UniId)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.resdet_DateTo)
        Me.Controls.Add(Me.resdet_DateFrom)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.ClearBTN)
        Me.Controls.Add(Me.n_resdet_Name)
        Me.Controls.Add(Me.c_resdet_ForeignName)
        Me.Controls.Add(Me.n_resdet_accomroomtype_UniId)
        Me.Controls.Add(Me.n_resdet_supply_UniId)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.resdet_Insured)
        Me.Controls.Add(Me.resdet_Invoiceable)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.n_resdet_SupplyPrice)
        Me.Controls.Add(Me.n_resdet_BrokeragePercent)
        Me.Controls.Add(Me.resdet_BrokeragePercentBit)
        Me.Controls.Add(Me.n_resdet_DiscountPercent)
        Me.Controls.Add(Me.resdet_DiscountPercentBit)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.c_client_Name)
        Me.Controls.Add(Me.n_resdet_realizeservice_TechId)
        Me.Controls.Add(Me.ClientBTN)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.c_accom_Name)
        Me.Controls.Add(Me.c_accom_Code)
        Me.Controls.Add(Me.n_resdet_unittype_UniId)
        Me.Controls.Add(Me.AccomodationBTN)
        Me.Controls.Add(Me.resdet_Save)
        Me.Controls.Add(Me.resdet_Cancel)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.n_resdet_PriceSum)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.n_resdet_Amount)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.n_resdet_Person)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.n_resdet_Discount)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.n_resdet_Brokerage)
        Me.Controls.Add(Me.n_resdet_PriceVAT)
        Me.Controls.Add(Me.n_resdet_Margin)
        Me.Controls.Add(Me.n_resdet_PriceGross)
        Me.Name = "daldelorReservationService"
        Me.Text = "Foglalás szolgáltatás"
        Me.Controls.SetChildIndex(Me.n_resdet_PriceGross, 0)
        Me.Controls.SetChildIndex(Me.n_resdet_Margin, 0)
        Me.Controls.SetChildIndex(Me.n_resdet_PriceVAT, 0)
        Me.Controls.SetChildIndex(Me.n_resdet_Brokerage, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.n_resdet_Discount, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.n_resdet_Person, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.n_resdet_Amount, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.n_resdet_PriceSum, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.resdet_Cancel, 0)
        Me.Controls.SetChildIndex(Me.resdet_Save, 0)
        Me.Controls.SetChildIndex(Me.AccomodationBTN, 0)
        Me.Controls.SetChildIndex(Me.n_resdet_unittype_UniId, 0)
        Me.Controls.SetChildIndex(Me.c_accom_Code, 0)
        Me.Controls.SetChildIndex(Me.c_accom_Name, 0)
        Me.Controls.SetChildIndex(Me.Label11, 0)
        Me.Controls.SetChildIndex(Me.Label12, 0)
        Me.Controls.SetChildIndex(Me.ClientBTN, 0)
        Me.Controls.SetChildIndex(Me.n_resdet_realizeservice_TechId, 0)
        Me.Controls.SetChildIndex(Me.c_client_Name, 0)
        Me.Controls.SetChildIndex(Me.Label13, 0)
        Me.Controls.SetChildIndex(Me.Label14, 0)
        Me.Controls.SetChildIndex(Me.resdet_DiscountPercentBit, 0)
        Me.Controls.SetChildIndex(Me.n_resdet_DiscountPercent, 0)
        Me.Controls.SetChildIndex(Me.resdet_BrokeragePercentBit, 0)
        Me.Controls.SetChildIndex(Me.n_resdet_BrokeragePercent, 0)
        Me.Controls.SetChildIndex(Me.n_resdet_SupplyPrice, 0)
        Me.Controls.SetChildIndex(Me.Label16, 0)
        Me.Controls.SetChildIndex(Me.resdet_Invoiceable, 0)
        Me.Controls.SetChildIndex(Me.resdet_Insured, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.Label15, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.Controls.SetChildIndex(Me.Label17, 0)
        Me.Controls.SetChildIndex(Me.n_resdet_supply_UniId, 0)
        Me.Controls.SetChildIndex(Me.n_resdet_accomroomtype_UniId, 0)
        Me.Controls.SetChildIndex(Me.c_resdet_ForeignName, 0)
        Me.Controls.SetChildIndex(Me.n_resdet_Name, 0)
        Me.Controls.SetChildIndex(Me.ClearBTN, 0)
        Me.Controls.SetChildIndex(Me.Label18, 0)
        Me.Controls.SetChildIndex(Me.resdet_DateFrom, 0)
        Me.Controls.SetChildIndex(Me.resdet_DateTo, 0)
        Me.Controls.SetChildIndex(Me.Label19, 0)
        Me.Controls.SetChildIndex(Me.n_resdet_supplycurr_UniId, 0)
        Me.Controls.SetChildIndex(Me.currinfo, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_resdet_PriceGross, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_resdet_Margin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_resdet_PriceVAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_resdet_Brokerage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_resdet_Discount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_resdet_Person, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_resdet_Amount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_resdet_PriceSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReservationServiceDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RealizeServiceView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1CommandHolder1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_resdet_DiscountPercent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_resdet_BrokeragePercent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_resdet_SupplyPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResCurrView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDetView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.resdet_DateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.resdet_DateTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
