Partial Public Class daldelorReservationSearch
    Inherits CaltaVik.DataForm

#Region "Komponens kod"
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorReservationSearch))
        Me.SearchModePNL = New System.Windows.Forms.Panel
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.SearchPNL = New System.Windows.Forms.GroupBox
        Me.Search_Infant = New System.Windows.Forms.NumericUpDown
        Me.ReservationSearchDS = New ReservationSearchDS
        Me.Label16 = New System.Windows.Forms.Label
        Me.Search_Child = New System.Windows.Forms.NumericUpDown
        Me.Label17 = New System.Windows.Forms.Label
        Me.Search_Adult = New System.Windows.Forms.NumericUpDown
        Me.Label18 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Search_DateInterval = New System.Windows.Forms.ComboBox
        Me.Search_TransDirection_UniId = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Search_TransType_UniId = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Search_Accom_UniId = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Search_AccomCategory_UniId = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Search_AccomType_UniId = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Search_City_UniId = New System.Windows.Forms.ComboBox
        Me.CityView = New System.Data.DataView
        Me.Label5 = New System.Windows.Forms.Label
        Me.Search_Country_UniId = New System.Windows.Forms.ComboBox
        Me.CountryView = New System.Data.DataView
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Search_Reseller_TechId = New System.Windows.Forms.ComboBox
        Me.ResellerView = New System.Data.DataView
        Me.Label23 = New System.Windows.Forms.Label
        Me.Search_Program_UniId = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Search_Organizer_TechId = New System.Windows.Forms.ComboBox
        Me.TourOperatorView = New System.Data.DataView
        Me.Label4 = New System.Windows.Forms.Label
        Me.Search_Region_UniId = New System.Windows.Forms.ComboBox
        Me.RegionView = New System.Data.DataView
        Me.Label8 = New System.Windows.Forms.Label
        Me.Search_DateFrom = New C1.Win.C1Input.C1DateEdit
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.BackBTN = New System.Windows.Forms.Button
        Me.NextBTN = New System.Windows.Forms.Button
        Me.AccomodationPNL = New System.Windows.Forms.GroupBox
        Me.ServPriceGrid = New System.Windows.Forms.DataGrid
        Me.ServicePriceView = New System.Data.DataView
        Me.DataGridTableStyle2 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn7 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn8 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn9 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn10 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGrid2 = New System.Windows.Forms.DataGrid
        Me.ReservationDS = New ReservationDS
        Me.DataGridTableStyle3 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn11 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn12 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn13 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn14 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ProgServGrid = New System.Windows.Forms.DataGrid
        Me.ProgramServiceView = New System.Data.DataView
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn5 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn6 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.MoreTurnCB = New System.Windows.Forms.RadioButton
        Me.ReservationCB = New System.Windows.Forms.RadioButton
        Me.ReservationDetailView = New System.Data.DataView
        Me.ChoosedServicesView = New System.Data.DataView
        Me.AccomServiceView = New System.Data.DataView
        Me.AccomView = New System.Data.DataView
        Me.TurnView = New System.Data.DataView
        Me.TransportView = New System.Data.DataView
        Me.InfoPNL = New System.Windows.Forms.GroupBox
        Me.C1DateEdit1 = New C1.Win.C1Input.C1DateEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SearchModePNL.SuspendLayout()
        Me.SearchPNL.SuspendLayout()
        CType(Me.Search_Infant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReservationSearchDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Search_Child, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Search_Adult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CityView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountryView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResellerView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TourOperatorView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegionView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Search_DateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AccomodationPNL.SuspendLayout()
        CType(Me.ServPriceGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServicePriceView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReservationDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgServGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramServiceView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReservationDetailView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChoosedServicesView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccomServiceView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccomView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TurnView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransportView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InfoPNL.SuspendLayout()
        CType(Me.C1DateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'SearchModePNL
        '
        Me.SearchModePNL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SearchModePNL.Controls.Add(Me.RadioButton5)
        Me.SearchModePNL.Controls.Add(Me.RadioButton3)
        Me.SearchModePNL.Controls.Add(Me.RadioButton2)
        Me.SearchModePNL.Controls.Add(Me.RadioButton1)
        Me.SearchModePNL.Enabled = False
        Me.SearchModePNL.Location = New System.Drawing.Point(8, 8)
        Me.SearchModePNL.Name = "SearchModePNL"
        Me.SearchModePNL.Size = New System.Drawing.Size(580, 28)
        Me.SearchModePNL.TabIndex = 0
        '
        'RadioButton5
        '
        Me.RadioButton5.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton5.Location = New System.Drawing.Point(432, 0)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(144, 24)
        Me.RadioButton5.TabIndex = 3
        Me.RadioButton5.Text = "Közlekedés"
        Me.RadioButton5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton3
        '
        Me.RadioButton3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Location = New System.Drawing.Point(144, 0)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(144, 24)
        Me.RadioButton3.TabIndex = 1
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Szállás + Közlekedés"
        Me.RadioButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton2
        '
        Me.RadioButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton2.Location = New System.Drawing.Point(288, 0)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(144, 24)
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.Text = "Szállás"
        Me.RadioButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton1
        '
        Me.RadioButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton1.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(144, 24)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "Körutazás/Városlátogatás"
        Me.RadioButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SearchPNL
        '
        Me.SearchPNL.Controls.Add(Me.Search_Infant)
        Me.SearchPNL.Controls.Add(Me.Label16)
        Me.SearchPNL.Controls.Add(Me.Search_Child)
        Me.SearchPNL.Controls.Add(Me.Label17)
        Me.SearchPNL.Controls.Add(Me.Search_Adult)
        Me.SearchPNL.Controls.Add(Me.Label18)
        Me.SearchPNL.Controls.Add(Me.GroupBox7)
        Me.SearchPNL.Controls.Add(Me.Search_DateInterval)
        Me.SearchPNL.Controls.Add(Me.Search_TransDirection_UniId)
        Me.SearchPNL.Controls.Add(Me.Label10)
        Me.SearchPNL.Controls.Add(Me.Search_TransType_UniId)
        Me.SearchPNL.Controls.Add(Me.Label13)
        Me.SearchPNL.Controls.Add(Me.GroupBox6)
        Me.SearchPNL.Controls.Add(Me.Search_Accom_UniId)
        Me.SearchPNL.Controls.Add(Me.Label6)
        Me.SearchPNL.Controls.Add(Me.Search_AccomCategory_UniId)
        Me.SearchPNL.Controls.Add(Me.Label7)
        Me.SearchPNL.Controls.Add(Me.Search_AccomType_UniId)
        Me.SearchPNL.Controls.Add(Me.Label9)
        Me.SearchPNL.Controls.Add(Me.GroupBox5)
        Me.SearchPNL.Controls.Add(Me.GroupBox4)
        Me.SearchPNL.Controls.Add(Me.Search_City_UniId)
        Me.SearchPNL.Controls.Add(Me.Label5)
        Me.SearchPNL.Controls.Add(Me.Search_Country_UniId)
        Me.SearchPNL.Controls.Add(Me.Label3)
        Me.SearchPNL.Controls.Add(Me.GroupBox3)
        Me.SearchPNL.Controls.Add(Me.GroupBox2)
        Me.SearchPNL.Controls.Add(Me.Search_Reseller_TechId)
        Me.SearchPNL.Controls.Add(Me.Label23)
        Me.SearchPNL.Controls.Add(Me.Search_Program_UniId)
        Me.SearchPNL.Controls.Add(Me.Label1)
        Me.SearchPNL.Controls.Add(Me.Search_Organizer_TechId)
        Me.SearchPNL.Controls.Add(Me.Label4)
        Me.SearchPNL.Controls.Add(Me.Search_Region_UniId)
        Me.SearchPNL.Controls.Add(Me.Label8)
        Me.SearchPNL.Controls.Add(Me.Search_DateFrom)
        Me.SearchPNL.Controls.Add(Me.Label20)
        Me.SearchPNL.Controls.Add(Me.Label31)
        Me.SearchPNL.Location = New System.Drawing.Point(8, 40)
        Me.SearchPNL.Name = "SearchPNL"
        Me.SearchPNL.Size = New System.Drawing.Size(580, 504)
        Me.SearchPNL.TabIndex = 1
        Me.SearchPNL.TabStop = False
        '
        'Search_Infant
        '
        Me.Search_Infant.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Search_Infant.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReservationSearchDS, "istSearch.Search_Infant"))
        Me.Search_Infant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.Search_Infant, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.Search_Infant.Location = New System.Drawing.Point(120, 424)
        Me.Search_Infant.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.Search_Infant.Name = "Search_Infant"
        Me.Search_Infant.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Search_Infant.Size = New System.Drawing.Size(56, 20)
        Me.Search_Infant.TabIndex = 15
        Me.Search_Infant.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'ReservationSearchDS
        '
        Me.ReservationSearchDS.DataSetName = "ReservationSearchDS"
        Me.ReservationSearchDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'Label16
        '
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(8, 424)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(112, 16)
        Me.Label16.TabIndex = 233
        Me.Label16.Text = "Csecsemő:"
        '
        'Search_Child
        '
        Me.Search_Child.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Search_Child.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReservationSearchDS, "istSearch.Search_Child"))
        Me.Search_Child.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.Search_Child, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.Search_Child.Location = New System.Drawing.Point(120, 400)
        Me.Search_Child.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.Search_Child.Name = "Search_Child"
        Me.Search_Child.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Search_Child.Size = New System.Drawing.Size(56, 20)
        Me.Search_Child.TabIndex = 14
        Me.Search_Child.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'Label17
        '
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(8, 400)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(112, 16)
        Me.Label17.TabIndex = 232
        Me.Label17.Text = "Gyermek:"
        '
        'Search_Adult
        '
        Me.Search_Adult.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Search_Adult.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReservationSearchDS, "istSearch.Search_Adult"))
        Me.Search_Adult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.Search_Adult, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.Search_Adult.Location = New System.Drawing.Point(120, 376)
        Me.Search_Adult.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.Search_Adult.Name = "Search_Adult"
        Me.Search_Adult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Search_Adult.Size = New System.Drawing.Size(56, 20)
        Me.Search_Adult.TabIndex = 13
        Me.Search_Adult.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.Search_Adult.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(8, 376)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(112, 16)
        Me.Label18.TabIndex = 231
        Me.Label18.Text = "Felnőtt:"
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(8, 360)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(560, 7)
        Me.GroupBox7.TabIndex = 224
        Me.GroupBox7.TabStop = False
        '
        'Search_DateInterval
        '
        Me.Search_DateInterval.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Search_DateInterval.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ReservationSearchDS, "istSearch.Search_DateInterval"))
        Me.Search_DateInterval.DataSource = Me.ReservationSearchDS.istDateInterval
        Me.Search_DateInterval.DisplayMember = "dateint_Name"
        Me.Search_DateInterval.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Search_DateInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.Search_DateInterval, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.Search_DateInterval.ItemHeight = 13
        Me.Search_DateInterval.Location = New System.Drawing.Point(416, 80)
        Me.Search_DateInterval.Name = "Search_DateInterval"
        Me.Search_DateInterval.Size = New System.Drawing.Size(152, 21)
        Me.Search_DateInterval.TabIndex = 3
        Me.Search_DateInterval.Tag = ""
        Me.Search_DateInterval.ValueMember = "dateint_Value"
        '
        'Search_TransDirection_UniId
        '
        Me.Search_TransDirection_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Search_TransDirection_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ReservationSearchDS, "istSearch.Search_TransDirection_UniId"))
        Me.Search_TransDirection_UniId.DataSource = Me.ReservationSearchDS.istTransportDirection
        Me.Search_TransDirection_UniId.DisplayMember = "transdirection_Name"
        Me.Search_TransDirection_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Search_TransDirection_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.Search_TransDirection_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.Search_TransDirection_UniId.ItemHeight = 13
        Me.Search_TransDirection_UniId.Location = New System.Drawing.Point(416, 336)
        Me.Search_TransDirection_UniId.Name = "Search_TransDirection_UniId"
        Me.Search_TransDirection_UniId.Size = New System.Drawing.Size(152, 21)
        Me.Search_TransDirection_UniId.TabIndex = 12
        Me.Search_TransDirection_UniId.Tag = ""
        Me.Search_TransDirection_UniId.ValueMember = "transdirection_UniId"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(304, 336)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 16)
        Me.Label10.TabIndex = 221
        Me.Label10.Text = "Közlekedés iránya:"
        '
        'Search_TransType_UniId
        '
        Me.Search_TransType_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Search_TransType_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ReservationSearchDS, "istSearch.Search_TransType_UniId"))
        Me.Search_TransType_UniId.DataSource = Me.ReservationSearchDS.istTransportType
        Me.Search_TransType_UniId.DisplayMember = "transtype_Name"
        Me.Search_TransType_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Search_TransType_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.Search_TransType_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.Search_TransType_UniId.ItemHeight = 13
        Me.Search_TransType_UniId.Location = New System.Drawing.Point(120, 336)
        Me.Search_TransType_UniId.Name = "Search_TransType_UniId"
        Me.Search_TransType_UniId.Size = New System.Drawing.Size(152, 21)
        Me.Search_TransType_UniId.TabIndex = 11
        Me.Search_TransType_UniId.Tag = ""
        Me.Search_TransType_UniId.ValueMember = "transtype_UniId"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(8, 336)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(112, 16)
        Me.Label13.TabIndex = 220
        Me.Label13.Text = "Közlekedés típus:"
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(8, 320)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(560, 7)
        Me.GroupBox6.TabIndex = 217
        Me.GroupBox6.TabStop = False
        '
        'Search_Accom_UniId
        '
        Me.Search_Accom_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Search_Accom_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ReservationSearchDS, "istSearch.Search_Accom_UniId"))
        Me.Search_Accom_UniId.DataSource = Me.ReservationSearchDS.istAccomodation
        Me.Search_Accom_UniId.DisplayMember = "accom_Name"
        Me.Search_Accom_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Search_Accom_UniId.Enabled = False
        Me.Search_Accom_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.Search_Accom_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.Search_Accom_UniId.ItemHeight = 13
        Me.Search_Accom_UniId.Location = New System.Drawing.Point(120, 296)
        Me.Search_Accom_UniId.Name = "Search_Accom_UniId"
        Me.Search_Accom_UniId.Size = New System.Drawing.Size(248, 21)
        Me.Search_Accom_UniId.TabIndex = 10
        Me.Search_Accom_UniId.Tag = ""
        Me.Search_Accom_UniId.ValueMember = "accom_UniId"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(8, 296)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 16)
        Me.Label6.TabIndex = 216
        Me.Label6.Text = "Szállás:"
        '
        'Search_AccomCategory_UniId
        '
        Me.Search_AccomCategory_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Search_AccomCategory_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ReservationSearchDS, "istSearch.Search_AccomCategory_UniId"))
        Me.Search_AccomCategory_UniId.DataSource = Me.ReservationSearchDS.istAccomCategory
        Me.Search_AccomCategory_UniId.DisplayMember = "acccat_Name"
        Me.Search_AccomCategory_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Search_AccomCategory_UniId.Enabled = False
        Me.Search_AccomCategory_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.Search_AccomCategory_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.Search_AccomCategory_UniId.ItemHeight = 13
        Me.Search_AccomCategory_UniId.Location = New System.Drawing.Point(120, 272)
        Me.Search_AccomCategory_UniId.Name = "Search_AccomCategory_UniId"
        Me.Search_AccomCategory_UniId.Size = New System.Drawing.Size(248, 21)
        Me.Search_AccomCategory_UniId.TabIndex = 9
        Me.Search_AccomCategory_UniId.Tag = ""
        Me.Search_AccomCategory_UniId.ValueMember = "acccat_UniId"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(8, 272)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 16)
        Me.Label7.TabIndex = 214
        Me.Label7.Text = "Szállás kategória:"
        '
        'Search_AccomType_UniId
        '
        Me.Search_AccomType_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Search_AccomType_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ReservationSearchDS, "istSearch.Search_AccomType_UniId"))
        Me.Search_AccomType_UniId.DataSource = Me.ReservationSearchDS.istAccomType
        Me.Search_AccomType_UniId.DisplayMember = "acctype_Name"
        Me.Search_AccomType_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Search_AccomType_UniId.Enabled = False
        Me.Search_AccomType_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.Search_AccomType_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.Search_AccomType_UniId.ItemHeight = 13
        Me.Search_AccomType_UniId.Location = New System.Drawing.Point(120, 248)
        Me.Search_AccomType_UniId.Name = "Search_AccomType_UniId"
        Me.Search_AccomType_UniId.Size = New System.Drawing.Size(248, 21)
        Me.Search_AccomType_UniId.TabIndex = 8
        Me.Search_AccomType_UniId.Tag = ""
        Me.Search_AccomType_UniId.ValueMember = "acctype_UniId"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(8, 248)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(112, 16)
        Me.Label9.TabIndex = 212
        Me.Label9.Text = "Szállástípus:"
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(8, 232)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(560, 7)
        Me.GroupBox5.TabIndex = 210
        Me.GroupBox5.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(8, 104)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(560, 7)
        Me.GroupBox4.TabIndex = 209
        Me.GroupBox4.TabStop = False
        '
        'Search_City_UniId
        '
        Me.Search_City_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Search_City_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ReservationSearchDS, "istSearch.Search_City_UniId"))
        Me.Search_City_UniId.DataSource = Me.CityView
        Me.Search_City_UniId.DisplayMember = "city_Name"
        Me.Search_City_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Search_City_UniId.Enabled = False
        Me.Search_City_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.Search_City_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.Search_City_UniId.ItemHeight = 13
        Me.Search_City_UniId.Location = New System.Drawing.Point(120, 208)
        Me.Search_City_UniId.Name = "Search_City_UniId"
        Me.Search_City_UniId.Size = New System.Drawing.Size(248, 21)
        Me.Search_City_UniId.TabIndex = 7
        Me.Search_City_UniId.Tag = ""
        Me.Search_City_UniId.ValueMember = "city_UniId"
        '
        'CityView
        '
        Me.CityView.Table = Me.ReservationSearchDS.istCity
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(8, 208)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 16)
        Me.Label5.TabIndex = 208
        Me.Label5.Text = "Település:"
        '
        'Search_Country_UniId
        '
        Me.Search_Country_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Search_Country_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ReservationSearchDS, "istSearch.Search_Country_UniId"))
        Me.Search_Country_UniId.DataSource = Me.CountryView
        Me.Search_Country_UniId.DisplayMember = "country_NameHun"
        Me.Search_Country_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Search_Country_UniId.Enabled = False
        Me.Search_Country_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.Search_Country_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.Search_Country_UniId.ItemHeight = 13
        Me.Search_Country_UniId.Location = New System.Drawing.Point(120, 160)
        Me.Search_Country_UniId.Name = "Search_Country_UniId"
        Me.Search_Country_UniId.Size = New System.Drawing.Size(248, 21)
        Me.Search_Country_UniId.TabIndex = 5
        Me.Search_Country_UniId.Tag = ""
        Me.Search_Country_UniId.ValueMember = "country_UniId"
        '
        'CountryView
        '
        Me.CountryView.Table = Me.ReservationSearchDS.istCountry
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(8, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 16)
        Me.Label3.TabIndex = 206
        Me.Label3.Text = "Ország:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(8, 144)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(560, 7)
        Me.GroupBox3.TabIndex = 204
        Me.GroupBox3.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(8, 64)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(560, 7)
        Me.GroupBox2.TabIndex = 203
        Me.GroupBox2.TabStop = False
        '
        'Search_Reseller_TechId
        '
        Me.Search_Reseller_TechId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Search_Reseller_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ReservationSearchDS, "istSearch.Search_Reseller_TechId"))
        Me.Search_Reseller_TechId.DataSource = Me.ResellerView
        Me.Search_Reseller_TechId.DisplayMember = "client_Name"
        Me.Search_Reseller_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Search_Reseller_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.Search_Reseller_TechId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.Search_Reseller_TechId.ItemHeight = 13
        Me.Search_Reseller_TechId.Location = New System.Drawing.Point(120, 40)
        Me.Search_Reseller_TechId.Name = "Search_Reseller_TechId"
        Me.Search_Reseller_TechId.Size = New System.Drawing.Size(248, 21)
        Me.Search_Reseller_TechId.TabIndex = 1
        Me.Search_Reseller_TechId.Tag = ""
        Me.Search_Reseller_TechId.ValueMember = "client_TechId"
        '
        'ResellerView
        '
        Me.ResellerView.RowFilter = "client_Reseller = 1"
        Me.ResellerView.Table = Me.ReservationSearchDS.istClient
        '
        'Label23
        '
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(8, 40)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(112, 16)
        Me.Label23.TabIndex = 202
        Me.Label23.Text = "Értékesítő:"
        '
        'Search_Program_UniId
        '
        Me.Search_Program_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Search_Program_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ReservationSearchDS, "istSearch.Search_Program_UniId"))
        Me.Search_Program_UniId.DataSource = Me.ReservationSearchDS.istProgram
        Me.Search_Program_UniId.DisplayMember = "prog_Name"
        Me.Search_Program_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Search_Program_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.Search_Program_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.Search_Program_UniId.ItemHeight = 13
        Me.Search_Program_UniId.Location = New System.Drawing.Point(120, 120)
        Me.Search_Program_UniId.Name = "Search_Program_UniId"
        Me.Search_Program_UniId.Size = New System.Drawing.Size(448, 21)
        Me.Search_Program_UniId.TabIndex = 4
        Me.Search_Program_UniId.Tag = ""
        Me.Search_Program_UniId.ValueMember = "prog_UniId"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(8, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 16)
        Me.Label1.TabIndex = 201
        Me.Label1.Text = "Program:"
        '
        'Search_Organizer_TechId
        '
        Me.Search_Organizer_TechId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Search_Organizer_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ReservationSearchDS, "istSearch.Search_Organizer_TechId"))
        Me.Search_Organizer_TechId.DataSource = Me.TourOperatorView
        Me.Search_Organizer_TechId.DisplayMember = "client_Name"
        Me.Search_Organizer_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Search_Organizer_TechId.Enabled = False
        Me.Search_Organizer_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.Search_Organizer_TechId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.Search_Organizer_TechId.ItemHeight = 13
        Me.Search_Organizer_TechId.Location = New System.Drawing.Point(120, 16)
        Me.Search_Organizer_TechId.Name = "Search_Organizer_TechId"
        Me.Search_Organizer_TechId.Size = New System.Drawing.Size(248, 21)
        Me.Search_Organizer_TechId.TabIndex = 0
        Me.Search_Organizer_TechId.Tag = ""
        Me.Search_Organizer_TechId.ValueMember = "client_TechId"
        '
        'TourOperatorView
        '
        Me.TourOperatorView.RowFilter = "client_Organizer = 1"
        Me.TourOperatorView.Table = Me.ReservationSearchDS.istClient
        '
        'Label4
        '
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(8, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 16)
        Me.Label4.TabIndex = 198
        Me.Label4.Text = "Szervező:"
        '
        'Search_Region_UniId
        '
        Me.Search_Region_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Search_Region_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ReservationSearchDS, "istSearch.Search_Region_UniId"))
        Me.Search_Region_UniId.DataSource = Me.RegionView
        Me.Search_Region_UniId.DisplayMember = "region_Name"
        Me.Search_Region_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Search_Region_UniId.Enabled = False
        Me.Search_Region_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.Search_Region_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.Search_Region_UniId.ItemHeight = 13
        Me.Search_Region_UniId.Location = New System.Drawing.Point(120, 184)
        Me.Search_Region_UniId.Name = "Search_Region_UniId"
        Me.Search_Region_UniId.Size = New System.Drawing.Size(248, 21)
        Me.Search_Region_UniId.TabIndex = 6
        Me.Search_Region_UniId.Tag = ""
        Me.Search_Region_UniId.ValueMember = "region_UniId"
        '
        'RegionView
        '
        Me.RegionView.Table = Me.ReservationSearchDS.istRegion
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(8, 184)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 16)
        Me.Label8.TabIndex = 197
        Me.Label8.Text = "Régió:"
        '
        'Search_DateFrom
        '
        Me.Search_DateFrom.AllowDbNull = False
        Me.Search_DateFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Search_DateFrom.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Search_DateFrom.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReservationSearchDS, "istSearch.Search_DateFrom"))
        Me.Search_DateFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Search_DateFrom.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.ErrorProvider.SetIconAlignment(Me.Search_DateFrom, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.Search_DateFrom.Location = New System.Drawing.Point(120, 80)
        Me.Search_DateFrom.Name = "Search_DateFrom"
        Me.Search_DateFrom.Size = New System.Drawing.Size(128, 20)
        Me.Search_DateFrom.TabIndex = 2
        Me.Search_DateFrom.Tag = Nothing
        Me.Search_DateFrom.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label20
        '
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(352, 80)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(64, 16)
        Me.Label20.TabIndex = 185
        Me.Label20.Text = "Eltérés:"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(8, 80)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(112, 16)
        Me.Label31.TabIndex = 184
        Me.Label31.Text = "Utazás kezdete:"
        '
        'BackBTN
        '
        Me.BackBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BackBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BackBTN.ImageIndex = 21
        Me.BackBTN.ImageList = Me.ImageList
        Me.BackBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BackBTN.Location = New System.Drawing.Point(432, 552)
        Me.BackBTN.Name = "BackBTN"
        Me.BackBTN.Size = New System.Drawing.Size(75, 24)
        Me.BackBTN.TabIndex = 5
        Me.BackBTN.Text = "         Vissza"
        Me.BackBTN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NextBTN
        '
        Me.NextBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NextBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NextBTN.ImageIndex = 22
        Me.NextBTN.ImageList = Me.ImageList
        Me.NextBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.NextBTN.Location = New System.Drawing.Point(512, 552)
        Me.NextBTN.Name = "NextBTN"
        Me.NextBTN.Size = New System.Drawing.Size(75, 24)
        Me.NextBTN.TabIndex = 6
        Me.NextBTN.Text = " Tovább"
        Me.NextBTN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AccomodationPNL
        '
        Me.AccomodationPNL.Controls.Add(Me.ServPriceGrid)
        Me.AccomodationPNL.Controls.Add(Me.DataGrid2)
        Me.AccomodationPNL.Controls.Add(Me.ProgServGrid)
        Me.AccomodationPNL.Location = New System.Drawing.Point(8, 48)
        Me.AccomodationPNL.Name = "AccomodationPNL"
        Me.AccomodationPNL.Size = New System.Drawing.Size(580, 496)
        Me.AccomodationPNL.TabIndex = 2
        Me.AccomodationPNL.TabStop = False
        Me.AccomodationPNL.Visible = False
        '
        'ServPriceGrid
        '
        Me.ServPriceGrid.AllowSorting = False
        Me.ServPriceGrid.CaptionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ServPriceGrid.CaptionText = "Árak:"
        Me.ServPriceGrid.DataMember = ""
        Me.ServPriceGrid.DataSource = Me.ServicePriceView
        Me.ServPriceGrid.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.ServPriceGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ServPriceGrid.Location = New System.Drawing.Point(8, 176)
        Me.ServPriceGrid.Name = "ServPriceGrid"
        Me.ServPriceGrid.RowHeaderWidth = 15
        Me.ServPriceGrid.Size = New System.Drawing.Size(560, 152)
        Me.ServPriceGrid.TabIndex = 8
        Me.ServPriceGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle2})
        Me.ServPriceGrid.Tag = ""
        '
        'ServicePriceView
        '
        Me.ServicePriceView.AllowNew = False
        Me.ServicePriceView.Sort = "servrule_UniId, servprice_DateFrom, servprice_DateTo"
        Me.ServicePriceView.Table = Me.ReservationSearchDS.istProgramService
        '
        'DataGridTableStyle2
        '
        Me.DataGridTableStyle2.AllowSorting = False
        Me.DataGridTableStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DataGridTableStyle2.DataGrid = Me.ServPriceGrid
        Me.DataGridTableStyle2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn7, Me.DataGridTextBoxColumn8, Me.DataGridTextBoxColumn9, Me.DataGridTextBoxColumn10})
        Me.DataGridTableStyle2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle2.MappingName = "istProgramService"
        Me.DataGridTableStyle2.RowHeaderWidth = 15
        '
        'DataGridTextBoxColumn7
        '
        Me.DataGridTextBoxColumn7.Format = ""
        Me.DataGridTextBoxColumn7.FormatInfo = Nothing
        Me.DataGridTextBoxColumn7.HeaderText = "Megnevezés"
        Me.DataGridTextBoxColumn7.MappingName = "servrule_Name"
        Me.DataGridTextBoxColumn7.NullText = ""
        Me.DataGridTextBoxColumn7.ReadOnly = True
        Me.DataGridTextBoxColumn7.Width = 250
        '
        'DataGridTextBoxColumn8
        '
        Me.DataGridTextBoxColumn8.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn8.Format = ""
        Me.DataGridTextBoxColumn8.FormatInfo = Nothing
        Me.DataGridTextBoxColumn8.HeaderText = "Egységár ."
        Me.DataGridTextBoxColumn8.MappingName = "servprice_PriceGross"
        Me.DataGridTextBoxColumn8.NullText = ""
        Me.DataGridTextBoxColumn8.ReadOnly = True
        Me.DataGridTextBoxColumn8.Width = 80
        '
        'DataGridTextBoxColumn9
        '
        Me.DataGridTextBoxColumn9.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn9.Format = ""
        Me.DataGridTextBoxColumn9.FormatInfo = Nothing
        Me.DataGridTextBoxColumn9.HeaderText = "Mennyiségi egység"
        Me.DataGridTextBoxColumn9.MappingName = "unittype_Name"
        Me.DataGridTextBoxColumn9.NullText = ""
        Me.DataGridTextBoxColumn9.ReadOnly = True
        Me.DataGridTextBoxColumn9.Width = 120
        '
        'DataGridTextBoxColumn10
        '
        Me.DataGridTextBoxColumn10.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn10.Format = ""
        Me.DataGridTextBoxColumn10.FormatInfo = Nothing
        Me.DataGridTextBoxColumn10.HeaderText = "Mennyiség"
        Me.DataGridTextBoxColumn10.MappingName = "HeadCount"
        Me.DataGridTextBoxColumn10.NullText = ""
        Me.DataGridTextBoxColumn10.Width = 75
        '
        'DataGrid2
        '
        Me.DataGrid2.AllowSorting = False
        Me.DataGrid2.CaptionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DataGrid2.CaptionText = "Választott szolgáltatások:"
        Me.DataGrid2.DataMember = ""
        Me.DataGrid2.DataSource = Me.ReservationDS.istReservationDetail
        Me.DataGrid2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.DataGrid2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid2.Location = New System.Drawing.Point(8, 336)
        Me.DataGrid2.Name = "DataGrid2"
        Me.DataGrid2.ReadOnly = True
        Me.DataGrid2.RowHeaderWidth = 15
        Me.DataGrid2.Size = New System.Drawing.Size(560, 152)
        Me.DataGrid2.TabIndex = 7
        Me.DataGrid2.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle3})
        Me.DataGrid2.Tag = ""
        '
        'ReservationDS
        '
        Me.ReservationDS.DataSetName = "ReservationDS"
        Me.ReservationDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'DataGridTableStyle3
        '
        Me.DataGridTableStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DataGridTableStyle3.DataGrid = Me.DataGrid2
        Me.DataGridTableStyle3.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn4, Me.DataGridTextBoxColumn11, Me.DataGridTextBoxColumn12, Me.DataGridTextBoxColumn13, Me.DataGridTextBoxColumn14})
        Me.DataGridTableStyle3.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle3.MappingName = "istReservationDetail"
        Me.DataGridTableStyle3.RowHeaderWidth = 15
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Format = ""
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = "Megnevezés"
        Me.DataGridTextBoxColumn4.MappingName = "resdet_Name"
        Me.DataGridTextBoxColumn4.NullText = ""
        Me.DataGridTextBoxColumn4.Width = 225
        '
        'DataGridTextBoxColumn11
        '
        Me.DataGridTextBoxColumn11.Format = ""
        Me.DataGridTextBoxColumn11.FormatInfo = Nothing
        Me.DataGridTextBoxColumn11.HeaderText = "Mennyiség"
        Me.DataGridTextBoxColumn11.MappingName = "resdet_Person"
        Me.DataGridTextBoxColumn11.NullText = ""
        Me.DataGridTextBoxColumn11.Width = 75
        '
        'DataGridTextBoxColumn12
        '
        Me.DataGridTextBoxColumn12.Format = ""
        Me.DataGridTextBoxColumn12.FormatInfo = Nothing
        Me.DataGridTextBoxColumn12.HeaderText = "Egység"
        Me.DataGridTextBoxColumn12.MappingName = "resdet_Amount"
        Me.DataGridTextBoxColumn12.NullText = ""
        Me.DataGridTextBoxColumn12.Width = 75
        '
        'DataGridTextBoxColumn13
        '
        Me.DataGridTextBoxColumn13.Format = ""
        Me.DataGridTextBoxColumn13.FormatInfo = Nothing
        Me.DataGridTextBoxColumn13.HeaderText = "Egységár"
        Me.DataGridTextBoxColumn13.MappingName = "resdet_PriceGross"
        Me.DataGridTextBoxColumn13.NullText = ""
        Me.DataGridTextBoxColumn13.Width = 75
        '
        'DataGridTextBoxColumn14
        '
        Me.DataGridTextBoxColumn14.Format = ""
        Me.DataGridTextBoxColumn14.FormatInfo = Nothing
        Me.DataGridTextBoxColumn14.HeaderText = "Összesen"
        Me.DataGridTextBoxColumn14.MappingName = "resdet_PriceSum"
        Me.DataGridTextBoxColumn14.NullText = ""
        Me.DataGridTextBoxColumn14.Width = 75
        '
        'ProgServGrid
        '
        Me.ProgServGrid.AllowSorting = False
        Me.ProgServGrid.CaptionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ProgServGrid.CaptionText = "Szolgáltatások:"
        Me.ProgServGrid.DataMember = ""
        Me.ProgServGrid.DataSource = Me.ProgramServiceView
        Me.ProgServGrid.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.ProgServGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ProgServGrid.Location = New System.Drawing.Point(8, 16)
        Me.ProgServGrid.Name = "ProgServGrid"
        Me.ProgServGrid.RowHeaderWidth = 15
        Me.ProgServGrid.Size = New System.Drawing.Size(560, 152)
        Me.ProgServGrid.TabIndex = 6
        Me.ProgServGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        Me.ProgServGrid.Tag = ""
        '
        'ProgramServiceView
        '
        Me.ProgramServiceView.AllowNew = False
        Me.ProgramServiceView.RowFilter = "servrule_UniId = 1"
        Me.ProgramServiceView.Sort = "servrule_UniId, servprice_DateFrom, servprice_DateTo"
        Me.ProgramServiceView.Table = Me.ReservationSearchDS.istProgramService
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.AllowSorting = False
        Me.DataGridTableStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DataGridTableStyle1.DataGrid = Me.ProgServGrid
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn3, Me.DataGridTextBoxColumn5, Me.DataGridTextBoxColumn6})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "istProgramService"
        Me.DataGridTableStyle1.RowHeaderWidth = 15
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "-tól"
        Me.DataGridTextBoxColumn1.MappingName = "servprice_DateFrom"
        Me.DataGridTextBoxColumn1.NullText = ""
        Me.DataGridTextBoxColumn1.ReadOnly = True
        Me.DataGridTextBoxColumn1.Width = 75
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "-ig"
        Me.DataGridTextBoxColumn2.MappingName = "servprice_DateTo"
        Me.DataGridTextBoxColumn2.NullText = ""
        Me.DataGridTextBoxColumn2.ReadOnly = True
        Me.DataGridTextBoxColumn2.Width = 75
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "Megnevezés"
        Me.DataGridTextBoxColumn3.MappingName = "progserv_Name"
        Me.DataGridTextBoxColumn3.NullText = ""
        Me.DataGridTextBoxColumn3.ReadOnly = True
        Me.DataGridTextBoxColumn3.Width = 225
        '
        'DataGridTextBoxColumn5
        '
        Me.DataGridTextBoxColumn5.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn5.Format = ""
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.HeaderText = "Kontingens"
        Me.DataGridTextBoxColumn5.MappingName = "accomcont_Free"
        Me.DataGridTextBoxColumn5.NullText = ""
        Me.DataGridTextBoxColumn5.ReadOnly = True
        Me.DataGridTextBoxColumn5.Width = 75
        '
        'DataGridTextBoxColumn6
        '
        Me.DataGridTextBoxColumn6.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn6.Format = ""
        Me.DataGridTextBoxColumn6.FormatInfo = Nothing
        Me.DataGridTextBoxColumn6.HeaderText = "Szoba"
        Me.DataGridTextBoxColumn6.MappingName = "Amount"
        Me.DataGridTextBoxColumn6.NullText = ""
        Me.DataGridTextBoxColumn6.Width = 75
        '
        'MoreTurnCB
        '
        Me.MoreTurnCB.Enabled = False
        Me.MoreTurnCB.Location = New System.Drawing.Point(16, 552)
        Me.MoreTurnCB.Name = "MoreTurnCB"
        Me.MoreTurnCB.Size = New System.Drawing.Size(128, 24)
        Me.MoreTurnCB.TabIndex = 3
        Me.MoreTurnCB.Text = "Turnus hosszabbítás"
        Me.MoreTurnCB.Visible = False
        '
        'ReservationCB
        '
        Me.ReservationCB.Checked = True
        Me.ReservationCB.Enabled = False
        Me.ReservationCB.Location = New System.Drawing.Point(144, 552)
        Me.ReservationCB.Name = "ReservationCB"
        Me.ReservationCB.Size = New System.Drawing.Size(128, 24)
        Me.ReservationCB.TabIndex = 4
        Me.ReservationCB.TabStop = True
        Me.ReservationCB.Text = "Foglalás"
        Me.ReservationCB.Visible = False
        '
        'ReservationDetailView
        '
        Me.ReservationDetailView.Table = Me.ReservationDS.istReservationDetail
        '
        'ChoosedServicesView
        '
        Me.ChoosedServicesView.AllowNew = False
        Me.ChoosedServicesView.RowFilter = "HeadCount > 0"
        Me.ChoosedServicesView.Sort = "servrule_UniId, servprice_DateFrom, servprice_DateTo"
        Me.ChoosedServicesView.Table = Me.ReservationSearchDS.istProgramService
        '
        'AccomServiceView
        '
        Me.AccomServiceView.AllowNew = False
        Me.AccomServiceView.RowFilter = "accom_UniId > 0 AND servrule_servruletype_UniId = 1 AND HeadCount > 0"
        Me.AccomServiceView.Table = Me.ReservationSearchDS.istProgramService
        '
        'AccomView
        '
        Me.AccomView.AllowNew = False
        Me.AccomView.Table = Me.ReservationSearchDS.istAccom
        '
        'TurnView
        '
        Me.TurnView.AllowNew = False
        Me.TurnView.Table = Me.ReservationSearchDS.istTurn
        '
        'TransportView
        '
        Me.TransportView.AllowNew = False
        Me.TransportView.RowFilter = "resdet_accom_UniId <> 0 AND resdet_transgroup_UniId <> 0"
        Me.TransportView.Sort = "resdet_DateFrom, resdet_DateTo"
        Me.TransportView.Table = Me.ReservationDS.istReservationDetail
        '
        'InfoPNL
        '
        Me.InfoPNL.Controls.Add(Me.C1DateEdit1)
        Me.InfoPNL.Controls.Add(Me.Label2)
        Me.InfoPNL.Controls.Add(Me.ComboBox1)
        Me.InfoPNL.Location = New System.Drawing.Point(8, 0)
        Me.InfoPNL.Name = "InfoPNL"
        Me.InfoPNL.Size = New System.Drawing.Size(580, 48)
        Me.InfoPNL.TabIndex = 7
        Me.InfoPNL.TabStop = False
        Me.InfoPNL.Visible = False
        '
        'C1DateEdit1
        '
        Me.C1DateEdit1.AllowDbNull = False
        Me.C1DateEdit1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.C1DateEdit1.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1DateEdit1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReservationSearchDS, "istSearch.Search_DateFrom"))
        Me.C1DateEdit1.Enabled = False
        Me.C1DateEdit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.C1DateEdit1.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.ErrorProvider.SetIconAlignment(Me.C1DateEdit1, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.C1DateEdit1.Location = New System.Drawing.Point(440, 16)
        Me.C1DateEdit1.Name = "C1DateEdit1"
        Me.C1DateEdit1.Size = New System.Drawing.Size(128, 20)
        Me.C1DateEdit1.TabIndex = 203
        Me.C1DateEdit1.Tag = Nothing
        Me.C1DateEdit1.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(8, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.TabIndex = 202
        Me.Label2.Text = "Program:"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ReservationSearchDS, "istSearch.Search_Program_UniId"))
        Me.ComboBox1.DataSource = Me.ReservationSearchDS.istProgram
        Me.ComboBox1.DisplayMember = "prog_Name"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.ComboBox1, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.ComboBox1.ItemHeight = 13
        Me.ComboBox1.Location = New System.Drawing.Point(72, 16)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(360, 21)
        Me.ComboBox1.TabIndex = 5
        Me.ComboBox1.Tag = ""
        Me.ComboBox1.ValueMember = "prog_UniId"
        '
        'daldelorReservationSearch
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(596, 583)
        Me.Controls.Add(Me.MoreTurnCB)
        Me.Controls.Add(Me.BackBTN)
        Me.Controls.Add(Me.NextBTN)
        Me.Controls.Add(Me.SearchModePNL)
        Me.Controls.Add(Me.ReservationCB)
        Me.Controls.Add(Me.InfoPNL)
        Me.Controls.Add(Me.SearchPNL)
        Me.Controls.Add(Me.AccomodationPNL)
        Me.Name = "daldelorReservationSearch"
        Me.Text = "Foglalás - Keresés"
        Me.Controls.SetChildIndex(Me.AccomodationPNL, 0)
        Me.Controls.SetChildIndex(Me.SearchPNL, 0)
        Me.Controls.SetChildIndex(Me.InfoPNL, 0)
        Me.Controls.SetChildIndex(Me.ReservationCB, 0)
        Me.Controls.SetChildIndex(Me.SearchModePNL, 0)
        Me.Controls.SetChildIndex(Me.NextBTN, 0)
        Me.Controls.SetChildIndex(Me.BackBTN, 0)
        Me.Controls.SetChildIndex(Me.MoreTurnCB, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SearchModePNL.ResumeLayout(False)
        Me.SearchPNL.ResumeLayout(False)
        CType(Me.Search_Infant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReservationSearchDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Search_Child, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Search_Adult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CityView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountryView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResellerView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TourOperatorView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegionView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Search_DateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AccomodationPNL.ResumeLayout(False)
        CType(Me.ServPriceGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServicePriceView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReservationDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgServGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramServiceView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReservationDetailView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChoosedServicesView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccomServiceView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccomView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TurnView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransportView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InfoPNL.ResumeLayout(False)
        CType(Me.C1DateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
