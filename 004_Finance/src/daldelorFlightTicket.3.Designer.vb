Partial Public Class daldelorFlightTicket
    Inherits CaltaVik.DataForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorFlightTicket))
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.inv_Number = New System.Windows.Forms.TextBox
        Me.inv_MakeOutDate = New C1.Win.C1Input.C1DateEdit
        Me.d_ft_MakeOutDate = New C1.Win.C1Input.C1DateEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.c_ft_PassangerName = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.c_ft_Comment = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.c_ft_Route = New System.Windows.Forms.TextBox
        Me.FlightTicketDS1 = New Finance.FlightTicketDS
        Me.n_ft_airlines_UniId = New System.Windows.Forms.ComboBox
        Me.AirlineViewTab1 = New System.Data.DataView
        Me.n_ft_curr_UniId = New System.Windows.Forms.ComboBox
        Me.ft_paymode_UniId = New System.Windows.Forms.ComboBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.c_ft_MISRC = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.c_ft_PositionNumber = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.ft_qualara_UniId = New System.Windows.Forms.ComboBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.ft_client_TechId = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.btnCurrRate = New System.Windows.Forms.Button
        Me.n_ft_PriceHUF = New C1.Win.C1Input.C1TextBox
        Me.lblPriceHUF = New System.Windows.Forms.Label
        Me.n_ft_Discount2Percent = New C1.Win.C1Input.C1NumericEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.c_ft_RecordLocator = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.ft_HandlingFee = New C1.Win.C1Input.C1TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.ft_PriceExtra = New C1.Win.C1Input.C1TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.n_ft_Discount2 = New C1.Win.C1Input.C1TextBox
        Me.n_ft_Segments = New C1.Win.C1Input.C1NumericEdit
        Me.n_ft_Distance = New C1.Win.C1Input.C1NumericEdit
        Me.n_ft_DiscountPercent = New C1.Win.C1Input.C1NumericEdit
        Me.n_ft_Price = New C1.Win.C1Input.C1TextBox
        Me.n_ft_Discount = New C1.Win.C1Input.C1TextBox
        Me.n_ft_RegistrationFee = New C1.Win.C1Input.C1TextBox
        Me.n_ft_TAX = New C1.Win.C1Input.C1TextBox
        Me.n_ft_TAXExtra = New C1.Win.C1Input.C1TextBox
        Me.TogetherTB = New C1.Win.C1Input.C1TextBox
        Me.n_ft_office_TechId = New System.Windows.Forms.ComboBox
        Me.n_ft_user_TechId = New System.Windows.Forms.ComboBox
        Me.n_ft_destcountry_UniId = New System.Windows.Forms.ComboBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.d_ft_DepartureDate = New C1.Win.C1Input.C1DateEdit
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.n_ft_class_UniId = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.InvoicePanel = New System.Windows.Forms.Panel
        Me.InvoiceBTN = New System.Windows.Forms.Button
        Me.ft_NotInvoice = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.TaxTabPage = New System.Windows.Forms.TabPage
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.n_ft_TAX2 = New C1.Win.C1Input.C1TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.ModifyTaxBTN = New System.Windows.Forms.Button
        Me.AddNewTaxBTN = New System.Windows.Forms.Button
        Me.SaveTaxBTN = New System.Windows.Forms.Button
        Me.fttax_Amount = New C1.Win.C1Input.C1TextBox
        Me.FlightTicketTaxView = New System.Data.DataView
        Me.fttax_Type = New System.Windows.Forms.TextBox
        Me.TaxGrid = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle4 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn19 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn20 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.CancelTaxBTN = New System.Windows.Forms.Button
        Me.DeleteTaxBTN = New System.Windows.Forms.Button
        Me.SegmentsTabPage = New System.Windows.Forms.TabPage
        Me.ftseg_ArrivalCode = New System.Windows.Forms.ComboBox
        Me.FlightTicketSegmentsView = New System.Data.DataView
        Me.AirportViewArrival = New System.Data.DataView
        Me.ftseg_DepartureCode = New System.Windows.Forms.ComboBox
        Me.AirportViewDeparture = New System.Data.DataView
        Me.ftseg_Arrival = New System.Windows.Forms.ComboBox
        Me.ftseg_Departure = New System.Windows.Forms.ComboBox
        Me.ftseg_Baggage = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.ftseg_Aircraft = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.ftseg_FlightNo = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.ftseg_FareBase = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.ftseg_DepartureDate = New C1.Win.C1Input.C1DateEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.ftseg_AirlineQUALARA = New System.Windows.Forms.ComboBox
        Me.AirlineViewTab2 = New System.Data.DataView
        Me.ModifyBTN = New System.Windows.Forms.Button
        Me.AddNewBTN = New System.Windows.Forms.Button
        Me.SaveBTN = New System.Windows.Forms.Button
        Me.ftseg_FlyTime = New C1.Win.C1Input.C1NumericEdit
        Me.ftseg_Class = New System.Windows.Forms.TextBox
        Me.SegmentsGrid = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle3 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn12 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn18 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn13 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn14 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn15 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn17 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn21 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DeleteBTN = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.CancelBTN = New System.Windows.Forms.Button
        Me.PaymentTabPage = New System.Windows.Forms.TabPage
        Me.ModifyPaymentBTN = New System.Windows.Forms.Button
        Me.AddPaymentBTN = New System.Windows.Forms.Button
        Me.ftpay_CreditCardApproval = New System.Windows.Forms.TextBox
        Me.PaymentView = New System.Data.DataView
        Me.Label50 = New System.Windows.Forms.Label
        Me.ftpay_CreditCardExpiry = New C1.Win.C1Input.C1DateEdit
        Me.ftpay_CreditCardNumber = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.ftpay_CreditCardType = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.ftpay_Amount = New C1.Win.C1Input.C1TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.ftpay_paymode_UniId = New System.Windows.Forms.ComboBox
        Me.PaymentPaymentModeView = New System.Data.DataView
        Me.Label20 = New System.Windows.Forms.Label
        Me.PaymentGrid = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle5 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn23 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn24 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn25 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn26 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn27 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn28 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Label49 = New System.Windows.Forms.Label
        Me.SavePaymentBTN = New System.Windows.Forms.Button
        Me.DeletePaymentBTN = New System.Windows.Forms.Button
        Me.CancelPaymentBTN = New System.Windows.Forms.Button
        Me.FlightTicketGrid = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn5 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridBoolColumn1 = New System.Windows.Forms.DataGridBoolColumn
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn16 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTableStyle2 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn6 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn11 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn7 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn8 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn22 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn9 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn10 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.FilterOffBTN = New System.Windows.Forms.Button
        Me.FilterOnBTN = New System.Windows.Forms.Button
        Me.FlightTicketDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.FlightTicketSegmentsDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand2 = New System.Data.SqlClient.SqlCommand
        Me.FlightTicketTaxDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand3 = New System.Data.SqlClient.SqlCommand
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.CheckDigitNE = New C1.Win.C1Input.C1NumericEdit
        Me.c_ft_PassangerType = New System.Windows.Forms.ComboBox
        Me.c_ft_Number = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.c_ft_Type = New System.Windows.Forms.ComboBox
        Me.c_ft_ExchangeNumber = New System.Windows.Forms.TextBox
        Me.InvoicedTooCB = New System.Windows.Forms.CheckBox
        Me.InactiveTooCB = New System.Windows.Forms.CheckBox
        Me.RefundButton = New System.Windows.Forms.Button
        Me.VoidButton = New System.Windows.Forms.Button
        Me.CheckDigitTick = New System.Windows.Forms.PictureBox
        Me.FlightTicketPaymentDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand4 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand4 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand4 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand4 = New System.Data.SqlClient.SqlCommand
        Me.ft_ConnectingNumber = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.NoOriginLabel = New System.Windows.Forms.Label
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.inv_MakeOutDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d_ft_MakeOutDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlightTicketDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AirlineViewTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.n_ft_PriceHUF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_ft_Discount2Percent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ft_HandlingFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ft_PriceExtra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_ft_Discount2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_ft_Segments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_ft_Distance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_ft_DiscountPercent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_ft_Price, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_ft_Discount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_ft_RegistrationFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_ft_TAX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_ft_TAXExtra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TogetherTB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d_ft_DepartureDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InvoicePanel.SuspendLayout()
        Me.TaxTabPage.SuspendLayout()
        CType(Me.n_ft_TAX2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fttax_Amount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlightTicketTaxView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SegmentsTabPage.SuspendLayout()
        CType(Me.FlightTicketSegmentsView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AirportViewArrival, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AirportViewDeparture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ftseg_DepartureDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AirlineViewTab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ftseg_FlyTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegmentsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PaymentTabPage.SuspendLayout()
        CType(Me.PaymentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ftpay_CreditCardExpiry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ftpay_Amount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentPaymentModeView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlightTicketGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckDigitNE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ParentView
        '
        Me.ParentView.AllowNew = False
        Me.ParentView.Table = Me.FlightTicketDS1.istFlightTicket
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(8, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 211
        Me.Label2.Text = "Számla kelte:"
        '
        'Label3
        '
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(272, 203)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 16)
        Me.Label3.TabIndex = 212
        Me.Label3.Text = "Iroda:"
        '
        'Label4
        '
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(272, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.TabIndex = 213
        Me.Label4.Text = "Kiállítás:"
        '
        'inv_Number
        '
        Me.inv_Number.BackColor = System.Drawing.Color.LightYellow
        Me.inv_Number.Enabled = False
        Me.inv_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.inv_Number.Location = New System.Drawing.Point(88, 8)
        Me.inv_Number.Name = "inv_Number"
        Me.inv_Number.Size = New System.Drawing.Size(136, 20)
        Me.inv_Number.TabIndex = 92
        Me.inv_Number.Tag = "INPUT"
        Me.inv_Number.Text = ""
        '
        'inv_MakeOutDate
        '
        Me.inv_MakeOutDate.BackColor = System.Drawing.Color.LightYellow
        Me.inv_MakeOutDate.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.inv_MakeOutDate.Enabled = False
        Me.inv_MakeOutDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.inv_MakeOutDate.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDateTime
        Me.inv_MakeOutDate.Location = New System.Drawing.Point(88, 32)
        Me.inv_MakeOutDate.Name = "inv_MakeOutDate"
        Me.inv_MakeOutDate.Size = New System.Drawing.Size(136, 20)
        Me.inv_MakeOutDate.TabIndex = 93
        Me.inv_MakeOutDate.Tag = Nothing
        Me.inv_MakeOutDate.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'd_ft_MakeOutDate
        '
        Me.d_ft_MakeOutDate.BackColor = System.Drawing.Color.LightYellow
        Me.d_ft_MakeOutDate.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.d_ft_MakeOutDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "ft_MakeOutDate"))
        Me.d_ft_MakeOutDate.Enabled = False
        Me.d_ft_MakeOutDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.d_ft_MakeOutDate.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDateShortTime
        Me.d_ft_MakeOutDate.Location = New System.Drawing.Point(360, 8)
        Me.d_ft_MakeOutDate.Name = "d_ft_MakeOutDate"
        Me.d_ft_MakeOutDate.TabIndex = 82
        Me.d_ft_MakeOutDate.Tag = "INPUT"
        Me.d_ft_MakeOutDate.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label6
        '
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(272, 179)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 16)
        Me.Label6.TabIndex = 217
        Me.Label6.Text = "Jegykiállító:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(8, 352)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(552, 8)
        Me.GroupBox2.TabIndex = 220
        Me.GroupBox2.TabStop = False
        '
        'Label11
        '
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(8, 35)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 16)
        Me.Label11.TabIndex = 225
        Me.Label11.Text = "Árrés:"
        '
        'Label15
        '
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(8, 152)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 16)
        Me.Label15.TabIndex = 229
        Me.Label15.Text = "Reg. díj:"
        '
        'Label19
        '
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(8, 128)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 16)
        Me.Label19.TabIndex = 235
        Me.Label19.Text = "TAX extra:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(80, 216)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(112, 8)
        Me.GroupBox4.TabIndex = 237
        Me.GroupBox4.TabStop = False
        '
        'Label22
        '
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(272, 83)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 16)
        Me.Label22.TabIndex = 239
        Me.Label22.Text = "Szakasz:"
        '
        'c_ft_PassangerName
        '
        Me.c_ft_PassangerName.BackColor = System.Drawing.Color.LightYellow
        Me.c_ft_PassangerName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "ft_PassangerName"))
        Me.ErrorProvider.SetError(Me.c_ft_PassangerName, "jjj")
        Me.c_ft_PassangerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconPadding(Me.c_ft_PassangerName, 2)
        Me.c_ft_PassangerName.Location = New System.Drawing.Point(128, 112)
        Me.c_ft_PassangerName.MaxLength = 100
        Me.c_ft_PassangerName.Name = "c_ft_PassangerName"
        Me.c_ft_PassangerName.Size = New System.Drawing.Size(176, 20)
        Me.c_ft_PassangerName.TabIndex = 30
        Me.c_ft_PassangerName.Tag = "INPUT-SEARCH"
        Me.c_ft_PassangerName.Text = "c_ft_PassangerName"
        '
        'Label23
        '
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(272, 59)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 16)
        Me.Label23.TabIndex = 242
        Me.Label23.Text = "Légitársaság:"
        '
        'c_ft_Comment
        '
        Me.c_ft_Comment.BackColor = System.Drawing.Color.LightYellow
        Me.c_ft_Comment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "ft_Comment"))
        Me.c_ft_Comment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_ft_Comment.Location = New System.Drawing.Point(88, 272)
        Me.c_ft_Comment.Multiline = True
        Me.c_ft_Comment.Name = "c_ft_Comment"
        Me.c_ft_Comment.Size = New System.Drawing.Size(472, 48)
        Me.c_ft_Comment.TabIndex = 80
        Me.c_ft_Comment.Tag = "INPUT"
        Me.c_ft_Comment.Text = "c_ft_Comment"
        '
        'Label25
        '
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(8, 275)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 18)
        Me.Label25.TabIndex = 246
        Me.Label25.Text = "Megjegyzés:"
        '
        'Label26
        '
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(272, 11)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 16)
        Me.Label26.TabIndex = 248
        Me.Label26.Text = "Fizetési mód:"
        '
        'Label27
        '
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(272, 155)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 16)
        Me.Label27.TabIndex = 249
        Me.Label27.Text = "Útvonal:"
        '
        'c_ft_Route
        '
        Me.c_ft_Route.BackColor = System.Drawing.Color.LightYellow
        Me.c_ft_Route.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "ft_Route"))
        Me.c_ft_Route.Enabled = False
        Me.c_ft_Route.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_ft_Route.Location = New System.Drawing.Point(360, 152)
        Me.c_ft_Route.Name = "c_ft_Route"
        Me.c_ft_Route.Size = New System.Drawing.Size(200, 20)
        Me.c_ft_Route.TabIndex = 89
        Me.c_ft_Route.Tag = ""
        Me.c_ft_Route.Text = "c_ft_Route"
        '
        'FlightTicketDS1
        '
        Me.FlightTicketDS1.DataSetName = "FlightTicketDS"
        Me.FlightTicketDS1.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'n_ft_airlines_UniId
        '
        Me.n_ft_airlines_UniId.BackColor = System.Drawing.Color.LightYellow
        Me.n_ft_airlines_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "ft_airlines_UniId"))
        Me.n_ft_airlines_UniId.DataSource = Me.AirlineViewTab1
        Me.n_ft_airlines_UniId.DisplayMember = "airline_Name"
        Me.ErrorProvider.SetError(Me.n_ft_airlines_UniId, "jjj")
        Me.n_ft_airlines_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconPadding(Me.n_ft_airlines_UniId, -218)
        Me.n_ft_airlines_UniId.ItemHeight = 13
        Me.n_ft_airlines_UniId.Location = New System.Drawing.Point(360, 56)
        Me.n_ft_airlines_UniId.Name = "n_ft_airlines_UniId"
        Me.n_ft_airlines_UniId.Size = New System.Drawing.Size(200, 21)
        Me.n_ft_airlines_UniId.TabIndex = 84
        Me.n_ft_airlines_UniId.Tag = "INPUT"
        Me.n_ft_airlines_UniId.ValueMember = "airline_UniId"
        '
        'AirlineViewTab1
        '
        Me.AirlineViewTab1.Table = Me.FlightTicketDS1.istAirline
        '
        'n_ft_curr_UniId
        '
        Me.n_ft_curr_UniId.BackColor = System.Drawing.Color.LightYellow
        Me.n_ft_curr_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "ft_curr_UniId"))
        Me.n_ft_curr_UniId.DataSource = Me.FlightTicketDS1.istCurrency
        Me.n_ft_curr_UniId.DisplayMember = "curr_Name"
        Me.n_ft_curr_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_ft_curr_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_ft_curr_UniId.ItemHeight = 13
        Me.n_ft_curr_UniId.Location = New System.Drawing.Point(184, 8)
        Me.n_ft_curr_UniId.Name = "n_ft_curr_UniId"
        Me.n_ft_curr_UniId.Size = New System.Drawing.Size(64, 21)
        Me.n_ft_curr_UniId.TabIndex = 71
        Me.n_ft_curr_UniId.Tag = "INPUT"
        Me.n_ft_curr_UniId.ValueMember = "curr_UniId"
        '
        'ft_paymode_UniId
        '
        Me.ft_paymode_UniId.BackColor = System.Drawing.Color.LightYellow
        Me.ft_paymode_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "ft_paymode_UniId"))
        Me.ft_paymode_UniId.DataSource = Me.FlightTicketDS1.istPaymentMode
        Me.ft_paymode_UniId.DisplayMember = "paymode_NameHun"
        Me.ft_paymode_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ft_paymode_UniId.Enabled = False
        Me.ft_paymode_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ft_paymode_UniId.ItemHeight = 13
        Me.ft_paymode_UniId.Location = New System.Drawing.Point(360, 8)
        Me.ft_paymode_UniId.Name = "ft_paymode_UniId"
        Me.ft_paymode_UniId.Size = New System.Drawing.Size(192, 21)
        Me.ft_paymode_UniId.TabIndex = 94
        Me.ft_paymode_UniId.Tag = ""
        Me.ft_paymode_UniId.ValueMember = "paymode_UniId"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TaxTabPage)
        Me.TabControl1.Controls.Add(Me.SegmentsTabPage)
        Me.TabControl1.Controls.Add(Me.PaymentTabPage)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabControl1.ItemSize = New System.Drawing.Size(101, 18)
        Me.TabControl1.Location = New System.Drawing.Point(0, 191)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(578, 448)
        Me.TabControl1.TabIndex = 258
        Me.TabControl1.Tag = "CONTAINER"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.c_ft_MISRC)
        Me.TabPage1.Controls.Add(Me.Label53)
        Me.TabPage1.Controls.Add(Me.c_ft_PositionNumber)
        Me.TabPage1.Controls.Add(Me.Label52)
        Me.TabPage1.Controls.Add(Me.ft_qualara_UniId)
        Me.TabPage1.Controls.Add(Me.Label51)
        Me.TabPage1.Controls.Add(Me.ft_client_TechId)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.btnCurrRate)
        Me.TabPage1.Controls.Add(Me.n_ft_PriceHUF)
        Me.TabPage1.Controls.Add(Me.lblPriceHUF)
        Me.TabPage1.Controls.Add(Me.n_ft_Discount2Percent)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.c_ft_RecordLocator)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.ft_HandlingFee)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.ft_PriceExtra)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.n_ft_Discount2)
        Me.TabPage1.Controls.Add(Me.n_ft_Segments)
        Me.TabPage1.Controls.Add(Me.n_ft_Distance)
        Me.TabPage1.Controls.Add(Me.n_ft_DiscountPercent)
        Me.TabPage1.Controls.Add(Me.n_ft_Price)
        Me.TabPage1.Controls.Add(Me.n_ft_Discount)
        Me.TabPage1.Controls.Add(Me.n_ft_RegistrationFee)
        Me.TabPage1.Controls.Add(Me.n_ft_TAX)
        Me.TabPage1.Controls.Add(Me.n_ft_TAXExtra)
        Me.TabPage1.Controls.Add(Me.TogetherTB)
        Me.TabPage1.Controls.Add(Me.n_ft_office_TechId)
        Me.TabPage1.Controls.Add(Me.n_ft_user_TechId)
        Me.TabPage1.Controls.Add(Me.n_ft_destcountry_UniId)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.d_ft_DepartureDate)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.n_ft_airlines_UniId)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.c_ft_Route)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.n_ft_curr_UniId)
        Me.TabPage1.Controls.Add(Me.d_ft_MakeOutDate)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.n_ft_class_UniId)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.c_ft_Comment)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.InvoicePanel)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label40)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(570, 422)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "CONTAINER"
        Me.TabPage1.Text = "Repülőjegy adatok"
        '
        'c_ft_MISRC
        '
        Me.c_ft_MISRC.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_ft_MISRC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "ft_MISRC"))
        Me.c_ft_MISRC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c_ft_MISRC.Location = New System.Drawing.Point(360, 328)
        Me.c_ft_MISRC.MaxLength = 30
        Me.c_ft_MISRC.Name = "c_ft_MISRC"
        Me.c_ft_MISRC.Size = New System.Drawing.Size(200, 20)
        Me.c_ft_MISRC.TabIndex = 291
        Me.c_ft_MISRC.Tag = "INPUT-SEARCH"
        Me.c_ft_MISRC.Text = "ft_MISRC"
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(272, 331)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(72, 16)
        Me.Label53.TabIndex = 290
        Me.Label53.Text = "MIS/RC:"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'c_ft_PositionNumber
        '
        Me.c_ft_PositionNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_ft_PositionNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "ft_PositionNumber"))
        Me.c_ft_PositionNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c_ft_PositionNumber.Location = New System.Drawing.Point(88, 328)
        Me.c_ft_PositionNumber.MaxLength = 30
        Me.c_ft_PositionNumber.Name = "c_ft_PositionNumber"
        Me.c_ft_PositionNumber.Size = New System.Drawing.Size(160, 20)
        Me.c_ft_PositionNumber.TabIndex = 289
        Me.c_ft_PositionNumber.Tag = "INPUT-SEARCH"
        Me.c_ft_PositionNumber.Text = "c_ft_PositionNumber"
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(8, 331)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(72, 16)
        Me.Label52.TabIndex = 288
        Me.Label52.Text = "Pozíciószám:"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ft_qualara_UniId
        '
        Me.ft_qualara_UniId.BackColor = System.Drawing.Color.LightYellow
        Me.ft_qualara_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "ft_qualara_UniId"))
        Me.ft_qualara_UniId.DataSource = Me.FlightTicketDS1.istQUALARA
        Me.ft_qualara_UniId.DisplayMember = "qualara_Name"
        Me.ft_qualara_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ft_qualara_UniId.Enabled = False
        Me.ft_qualara_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ft_qualara_UniId.ItemHeight = 13
        Me.ft_qualara_UniId.Location = New System.Drawing.Point(88, 248)
        Me.ft_qualara_UniId.Name = "ft_qualara_UniId"
        Me.ft_qualara_UniId.Size = New System.Drawing.Size(160, 21)
        Me.ft_qualara_UniId.TabIndex = 287
        Me.ft_qualara_UniId.Tag = ""
        Me.ft_qualara_UniId.ValueMember = "qualara_UniId"
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(8, 251)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(100, 16)
        Me.Label51.TabIndex = 286
        Me.Label51.Text = "QUALARA:"
        '
        'ft_client_TechId
        '
        Me.ft_client_TechId.BackColor = System.Drawing.Color.LightYellow
        Me.ft_client_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "ft_client_TechId"))
        Me.ft_client_TechId.DataSource = Me.FlightTicketDS1.istClient
        Me.ft_client_TechId.DisplayMember = "client_Name"
        Me.ft_client_TechId.Enabled = False
        Me.ft_client_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ft_client_TechId.ItemHeight = 13
        Me.ft_client_TechId.Location = New System.Drawing.Point(360, 224)
        Me.ft_client_TechId.Name = "ft_client_TechId"
        Me.ft_client_TechId.Size = New System.Drawing.Size(200, 21)
        Me.ft_client_TechId.TabIndex = 285
        Me.ft_client_TechId.Tag = "INPUT"
        Me.ft_client_TechId.ValueMember = "client_TechId"
        '
        'Label18
        '
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(272, 227)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(120, 16)
        Me.Label18.TabIndex = 284
        Me.Label18.Text = "Partner:"
        '
        'btnCurrRate
        '
        Me.btnCurrRate.Enabled = False
        Me.btnCurrRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnCurrRate.Location = New System.Drawing.Point(184, 82)
        Me.btnCurrRate.Name = "btnCurrRate"
        Me.btnCurrRate.Size = New System.Drawing.Size(72, 18)
        Me.btnCurrRate.TabIndex = 283
        Me.btnCurrRate.Tag = "INPUT"
        Me.btnCurrRate.Text = "Mai árfolyam"
        '
        'n_ft_PriceHUF
        '
        Me.n_ft_PriceHUF.AllowDbNull = False
        Me.n_ft_PriceHUF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_ft_PriceHUF.CustomFormat = "#####,####0.#0"
        Me.n_ft_PriceHUF.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "ft_PriceHUF"))
        Me.n_ft_PriceHUF.DataType = GetType(Decimal)
        Me.n_ft_PriceHUF.Enabled = False
        Me.n_ft_PriceHUF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_ft_PriceHUF.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.n_ft_PriceHUF.Location = New System.Drawing.Point(88, 80)
        Me.n_ft_PriceHUF.Name = "n_ft_PriceHUF"
        Me.n_ft_PriceHUF.NumericInputKeys = CType(C1.Win.C1Input.NumericInputKeyFlags.None, C1.Win.C1Input.NumericInputKeyFlags)
        Me.n_ft_PriceHUF.Size = New System.Drawing.Size(96, 19)
        Me.n_ft_PriceHUF.TabIndex = 281
        Me.n_ft_PriceHUF.Tag = "INPUT"
        Me.n_ft_PriceHUF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.n_ft_PriceHUF.Visible = False
        '
        'lblPriceHUF
        '
        Me.lblPriceHUF.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPriceHUF.Location = New System.Drawing.Point(8, 82)
        Me.lblPriceHUF.Name = "lblPriceHUF"
        Me.lblPriceHUF.Size = New System.Drawing.Size(80, 16)
        Me.lblPriceHUF.TabIndex = 282
        Me.lblPriceHUF.Text = "Forint összeg:"
        Me.lblPriceHUF.Visible = False
        '
        'n_ft_Discount2Percent
        '
        Me.n_ft_Discount2Percent.BackColor = System.Drawing.Color.LightYellow
        Me.n_ft_Discount2Percent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_ft_Discount2Percent.FormatType = C1.Win.C1Input.FormatTypeEnum.Percent
        Me.n_ft_Discount2Percent.Location = New System.Drawing.Point(184, 200)
        Me.n_ft_Discount2Percent.Name = "n_ft_Discount2Percent"
        Me.n_ft_Discount2Percent.NumericInputKeys = CType((C1.Win.C1Input.NumericInputKeyFlags.Tab Or C1.Win.C1Input.NumericInputKeyFlags.Enter), C1.Win.C1Input.NumericInputKeyFlags)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
