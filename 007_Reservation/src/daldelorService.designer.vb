Imports NetAdmin
Imports System.Data.SqlClient
Imports System.Resources

Partial Public Class daldelorService
    Inherits CaltaVik.DataForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorService))
        Me.OkBTN = New System.Windows.Forms.Button()
        Me.AccomodationPNL = New System.Windows.Forms.GroupBox()
        Me.ServPriceGrid = New System.Windows.Forms.DataGrid()
        Me.ServicePriceView = New System.Data.DataView()
        Me.ReservationDS = New Reservation.ReservationDS()
        Me.DataGridTableStyle2 = New System.Windows.Forms.DataGridTableStyle()
        Me.DataGridTextBoxColumn7 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn8 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn9 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridBoolColumn1 = New System.Windows.Forms.DataGridBoolColumn()
        Me.ProgServGrid = New System.Windows.Forms.DataGrid()
        Me.ProgramServiceView = New System.Data.DataView()
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle()
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn28 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn5 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.ResDetGrid = New System.Windows.Forms.DataGrid()
        Me.ReservationDetailView = New System.Data.DataView()
        Me.DataGridTableStyle3 = New System.Windows.Forms.DataGridTableStyle()
        Me.DataGridTextBoxColumn26 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn10 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn11 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn12 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn13 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn14 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn29 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.ChoosedServicesView = New System.Data.DataView()
        Me.AddServiceBTN = New System.Windows.Forms.Button()
        Me.DeleteServiceBTN = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TurnGrid = New System.Windows.Forms.DataGrid()
        Me.ResTurnView = New System.Data.DataView()
        Me.DataGridTableStyle4 = New System.Windows.Forms.DataGridTableStyle()
        Me.DataGridTextBoxColumn6 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn15 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn16 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn17 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.TransStageGrid = New System.Windows.Forms.DataGrid()
        Me.TransStageView = New System.Data.DataView()
        Me.DataGridTableStyle5 = New System.Windows.Forms.DataGridTableStyle()
        Me.DataGridTextBoxColumn18 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn19 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn22 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn23 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn20 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn21 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn25 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn24 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.resturn_Days = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.AddNewTurnBTN = New System.Windows.Forms.Button()
        Me.DeleteTurnBTN = New System.Windows.Forms.Button()
        Me.resturn_UniId = New System.Windows.Forms.ComboBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.resturn_DateTo = New C1.Win.C1Input.C1DateEdit()
        Me.resturn_DateFrom = New C1.Win.C1Input.C1DateEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ServicePNL = New System.Windows.Forms.Panel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.search_Days = New System.Windows.Forms.TextBox()
        Me.res_OnlyTransport = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.search_DateInterval = New System.Windows.Forms.ComboBox()
        Me.DateIntervalView = New System.Data.DataView()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RefreshBTN = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.search_DateTo = New C1.Win.C1Input.C1DateEdit()
        Me.search_DateFrom = New C1.Win.C1Input.C1DateEdit()
        Me.OnlyTransportBTN = New System.Windows.Forms.Button()
        Me.TransportPNL = New System.Windows.Forms.Panel()
        Me.ServiceRuleView = New System.Data.DataView()
        Me.TurnServiceView = New System.Data.DataView()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AccomodationPNL.SuspendLayout()
        CType(Me.ServPriceGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServicePriceView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReservationDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgServGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramServiceView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDetGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReservationDetailView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChoosedServicesView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TurnGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResTurnView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransStageGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransStageView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.resturn_DateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.resturn_DateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.ServicePNL.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.DateIntervalView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.search_DateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.search_DateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TransportPNL.SuspendLayout()
        CType(Me.ServiceRuleView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TurnServiceView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'OkBTN
        '
        Me.OkBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OkBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OkBTN.ImageIndex = 14
        Me.OkBTN.ImageList = Me.ImageList
        Me.OkBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OkBTN.Location = New System.Drawing.Point(688, 568)
        Me.OkBTN.Name = "OkBTN"
        Me.OkBTN.Size = New System.Drawing.Size(96, 24)
        Me.OkBTN.TabIndex = 5
        Me.OkBTN.Text = "  Bezár"
        '
        'AccomodationPNL
        '
        Me.AccomodationPNL.Controls.Add(Me.ServPriceGrid)
        Me.AccomodationPNL.Controls.Add(Me.ProgServGrid)
        Me.AccomodationPNL.Location = New System.Drawing.Point(8, 48)
        Me.AccomodationPNL.Name = "AccomodationPNL"
        Me.AccomodationPNL.Size = New System.Drawing.Size(776, 288)
        Me.AccomodationPNL.TabIndex = 2
        Me.AccomodationPNL.TabStop = False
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
        Me.ServPriceGrid.Size = New System.Drawing.Size(760, 104)
        Me.ServPriceGrid.TabIndex = 8
        Me.ServPriceGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle2})
        Me.ServPriceGrid.Tag = ""
        '
        'ServicePriceView
        '
        Me.ServicePriceView.AllowNew = False
        Me.ServicePriceView.Table = Me.ReservationDS.istProgramService
        '
        'ReservationDS
        '
        Me.ReservationDS.DataSetName = "ReservationDS"
        Me.ReservationDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'DataGridTableStyle2
        '
        Me.DataGridTableStyle2.AllowSorting = False
        Me.DataGridTableStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DataGridTableStyle2.DataGrid = Me.ServPriceGrid
        Me.DataGridTableStyle2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn7, Me.DataGridTextBoxColumn8, Me.DataGridTextBoxColumn9, Me.DataGridBoolColumn1})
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
        Me.DataGridTextBoxColumn7.Width = 488
        '
        'DataGridTextBoxColumn8
        '
        Me.DataGridTextBoxColumn8.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn8.Format = "#####,####0.#0"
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
        Me.DataGridTextBoxColumn9.HeaderText = "Menny. egys."
        Me.DataGridTextBoxColumn9.MappingName = "unittype_Name"
        Me.DataGridTextBoxColumn9.NullText = ""
        Me.DataGridTextBoxColumn9.ReadOnly = True
        Me.DataGridTextBoxColumn9.Width = 82
        '
        'DataGridBoolColumn1
        '
        Me.DataGridBoolColumn1.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridBoolColumn1.AllowNull = False
        Me.DataGridBoolColumn1.FalseValue = False
        Me.DataGridBoolColumn1.HeaderText = "Választott"
        Me.DataGridBoolColumn1.MappingName = "Selected"
        Me.DataGridBoolColumn1.NullText = ""
        Me.DataGridBoolColumn1.NullValue = resources.GetObject("DataGridBoolColumn1.NullValue")
        Me.DataGridBoolColumn1.TrueValue = True
        Me.DataGridBoolColumn1.Width = 75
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
        Me.ProgServGrid.Size = New System.Drawing.Size(760, 152)
        Me.ProgServGrid.TabIndex = 6
        Me.ProgServGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        Me.ProgServGrid.Tag = ""
        '
        'ProgramServiceView
        '
        Me.ProgramServiceView.AllowNew = False
        Me.ProgramServiceView.Table = Me.ReservationDS.istProgramService
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.AllowSorting = False
        Me.DataGridTableStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DataGridTableStyle1.DataGrid = Me.ProgServGrid
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn3, Me.DataGridTextBoxColumn28, Me.DataGridTextBoxColumn5})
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
        Me.DataGridTextBoxColumn1.Width = 85
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "-ig"
        Me.DataGridTextBoxColumn2.MappingName = "servprice_DateTo"
        Me.DataGridTextBoxColumn2.NullText = ""
        Me.DataGridTextBoxColumn2.ReadOnly = True
        Me.DataGridTextBoxColumn2.Width = 85
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "Megnevezés"
        Me.DataGridTextBoxColumn3.MappingName = "progserv_Name"
        Me.DataGridTextBoxColumn3.NullText = ""
        Me.DataGridTextBoxColumn3.ReadOnly = True
        Me.DataGridTextBoxColumn3.Width = 395
        '
        'DataGridTextBoxColumn28
        '
        Me.DataGridTextBoxColumn28.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn28.Format = ""
        Me.DataGridTextBoxColumn28.FormatInfo = Nothing
        Me.DataGridTextBoxColumn28.HeaderText = "Létszám"
        Me.DataGridTextBoxColumn28.MappingName = "headcount_Free"
        Me.DataGridTextBoxColumn28.NullText = "-"
        Me.DataGridTextBoxColumn28.ReadOnly = True
        Me.DataGridTextBoxColumn28.Width = 80
        '
        'DataGridTextBoxColumn5
        '
        Me.DataGridTextBoxColumn5.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn5.Format = ""
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.HeaderText = "Száll. konti"
        Me.DataGridTextBoxColumn5.MappingName = "accomcont_Free"
        Me.DataGridTextBoxColumn5.NullText = "-"
        Me.DataGridTextBoxColumn5.ReadOnly = True
        Me.DataGridTextBoxColumn5.Width = 80
        '
        'ResDetGrid
        '
        Me.ResDetGrid.AllowSorting = False
        Me.ResDetGrid.CaptionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ResDetGrid.CaptionText = "Választott szolgáltatások:"
        Me.ResDetGrid.DataMember = ""
        Me.ResDetGrid.DataSource = Me.ReservationDetailView
        Me.ResDetGrid.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.ResDetGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ResDetGrid.Location = New System.Drawing.Point(8, 16)
        Me.ResDetGrid.Name = "ResDetGrid"
        Me.ResDetGrid.RowHeaderWidth = 15
        Me.ResDetGrid.Size = New System.Drawing.Size(760, 152)
        Me.ResDetGrid.TabIndex = 7
        Me.ResDetGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle3})
        Me.ResDetGrid.Tag = ""
        '
        'ReservationDetailView
        '
        Me.ReservationDetailView.AllowNew = False
        Me.ReservationDetailView.Table = Me.ReservationDS.istReservationDetail
        '
        'DataGridTableStyle3
        '
        Me.DataGridTableStyle3.AllowSorting = False
        Me.DataGridTableStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DataGridTableStyle3.DataGrid = Me.ResDetGrid
        Me.DataGridTableStyle3.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn26, Me.DataGridTextBoxColumn4, Me.DataGridTextBoxColumn10, Me.DataGridTextBoxColumn11, Me.DataGridTextBoxColumn12, Me.DataGridTextBoxColumn13, Me.DataGridTextBoxColumn14, Me.DataGridTextBoxColumn29})
        Me.DataGridTableStyle3.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle3.MappingName = "istReservationDetail"
        Me.DataGridTableStyle3.RowHeaderWidth = 15
        '
        'DataGridTextBoxColumn26
        '
        Me.DataGridTextBoxColumn26.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn26.Format = ""
        Me.DataGridTextBoxColumn26.FormatInfo = Nothing
        Me.DataGridTextBoxColumn26.MappingName = "resturn_Name"
        Me.DataGridTextBoxColumn26.NullText = ""
        Me.DataGridTextBoxColumn26.ReadOnly = True
        Me.DataGridTextBoxColumn26.Width = 20
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Format = ""
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = "Megnevezés"
        Me.DataGridTextBoxColumn4.MappingName = "resdet_Name"
        Me.DataGridTextBoxColumn4.NullText = ""
        Me.DataGridTextBoxColumn4.ReadOnly = True
        Me.DataGridTextBoxColumn4.Width = 293
        '
        'DataGridTextBoxColumn10
        '
        Me.DataGridTextBoxColumn10.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn10.Format = "###0"
        Me.DataGridTextBoxColumn10.FormatInfo = Nothing
        Me.DataGridTextBoxColumn10.HeaderText = "Szobaszám"
        Me.DataGridTextBoxColumn10.MappingName = "resdet_Room"
        Me.DataGridTextBoxColumn10.NullText = ""
        Me.DataGridTextBoxColumn10.ReadOnly = True
        Me.DataGridTextBoxColumn10.Width = 75
        '
        'DataGridTextBoxColumn11
        '
        Me.DataGridTextBoxColumn11.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn11.Format = "###0"
        Me.DataGridTextBoxColumn11.FormatInfo = Nothing
        Me.DataGridTextBoxColumn11.HeaderText = "Menny."
        Me.DataGridTextBoxColumn11.MappingName = "resdet_Person"
        Me.DataGridTextBoxColumn11.NullText = ""
        Me.DataGridTextBoxColumn11.ReadOnly = True
        Me.DataGridTextBoxColumn11.Width = 50
        '
        'DataGridTextBoxColumn12
        '
        Me.DataGridTextBoxColumn12.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn12.Format = "###0"
        Me.DataGridTextBoxColumn12.FormatInfo = Nothing
        Me.DataGridTextBoxColumn12.HeaderText = "Egys."
        Me.DataGridTextBoxColumn12.MappingName = "resdet_Amount"
        Me.DataGridTextBoxColumn12.NullText = ""
        Me.DataGridTextBoxColumn12.ReadOnly = True
        Me.DataGridTextBoxColumn12.Width = 50
        '
        'DataGridTextBoxColumn13
        '
        Me.DataGridTextBoxColumn13.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn13.Format = "#####,####0.#0"
        Me.DataGridTextBoxColumn13.FormatInfo = Nothing
        Me.DataGridTextBoxColumn13.HeaderText = "Egységár ."
        Me.DataGridTextBoxColumn13.MappingName = "resdet_PriceGross"
        Me.DataGridTextBoxColumn13.NullText = ""
        Me.DataGridTextBoxColumn13.ReadOnly = True
        Me.DataGridTextBoxColumn13.Width = 75
        '
        'DataGridTextBoxColumn14
        '
        Me.DataGridTextBoxColumn14.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn14.Format = ""
        Me.DataGridTextBoxColumn14.FormatInfo = Nothing
        Me.DataGridTextBoxColumn14.HeaderText = "Menny. egys."
        Me.DataGridTextBoxColumn14.MappingName = "unittype_Name"
        Me.DataGridTextBoxColumn14.NullText = ""
        Me.DataGridTextBoxColumn14.ReadOnly = True
        Me.DataGridTextBoxColumn14.Width = 82
        '
        'DataGridTextBoxColumn29
        '
        Me.DataGridTextBoxColumn29.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn29.Format = "#####,####0.#0"
        Me.DataGridTextBoxColumn29.FormatInfo = Nothing
        Me.DataGridTextBoxColumn29.HeaderText = "Összesen ."
        Me.DataGridTextBoxColumn29.MappingName = "resdet_PriceSum"
        Me.DataGridTextBoxColumn29.NullText = ""
        Me.DataGridTextBoxColumn29.ReadOnly = True
        Me.DataGridTextBoxColumn29.Width = 80
        '
        'ChoosedServicesView
        '
        Me.ChoosedServicesView.AllowNew = False
        Me.ChoosedServicesView.Table = Me.ReservationDS.istProgramService
        '
        'AddServiceBTN
        '
        Me.AddServiceBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddServiceBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AddServiceBTN.ImageIndex = 23
        Me.AddServiceBTN.ImageList = Me.ImageList
        Me.AddServiceBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AddServiceBTN.Location = New System.Drawing.Point(8, 14)
        Me.AddServiceBTN.Name = "AddServiceBTN"
        Me.AddServiceBTN.Size = New System.Drawing.Size(96, 24)
        Me.AddServiceBTN.TabIndex = 7
        Me.AddServiceBTN.Text = "   Hozzáadás"
        '
        'DeleteServiceBTN
        '
        Me.DeleteServiceBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteServiceBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeleteServiceBTN.ImageIndex = 24
        Me.DeleteServiceBTN.ImageList = Me.ImageList
        Me.DeleteServiceBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DeleteServiceBTN.Location = New System.Drawing.Point(112, 14)
        Me.DeleteServiceBTN.Name = "DeleteServiceBTN"
        Me.DeleteServiceBTN.Size = New System.Drawing.Size(96, 24)
        Me.DeleteServiceBTN.TabIndex = 9
        Me.DeleteServiceBTN.Text = "   Törlés"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ResDetGrid)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 384)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(776, 176)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(8, 568)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(448, 18)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "A módosításokat a foglalás képernyőn lehet visszavonni!"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TurnGrid)
        Me.GroupBox2.Controls.Add(Me.TransStageGrid)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(776, 560)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        '
        'TurnGrid
        '
        Me.TurnGrid.AllowSorting = False
        Me.TurnGrid.CaptionFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TurnGrid.CaptionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.TurnGrid.CaptionText = "Turnus(ok)"
        Me.TurnGrid.DataMember = ""
        Me.TurnGrid.DataSource = Me.ResTurnView
        Me.TurnGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.TurnGrid.Location = New System.Drawing.Point(8, 16)
        Me.TurnGrid.Name = "TurnGrid"
        Me.TurnGrid.ReadOnly = True
        Me.TurnGrid.RowHeaderWidth = 15
        Me.TurnGrid.Size = New System.Drawing.Size(760, 176)
        Me.TurnGrid.TabIndex = 2
        Me.TurnGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle4})
        '
        'ResTurnView
        '
        Me.ResTurnView.Table = Me.ReservationDS.istReservationTurn
        '
        'DataGridTableStyle4
        '
        Me.DataGridTableStyle4.AllowSorting = False
        Me.DataGridTableStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DataGridTableStyle4.DataGrid = Me.TurnGrid
        Me.DataGridTableStyle4.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn6, Me.DataGridTextBoxColumn15, Me.DataGridTextBoxColumn16, Me.DataGridTextBoxColumn17})
        Me.DataGridTableStyle4.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle4.MappingName = "istReservationTurn"
        Me.DataGridTableStyle4.ReadOnly = True
        Me.DataGridTableStyle4.RowHeaderWidth = 15
        '
        'DataGridTextBoxColumn6
        '
        Me.DataGridTextBoxColumn6.Format = ""
        Me.DataGridTextBoxColumn6.FormatInfo = Nothing
        Me.DataGridTextBoxColumn6.HeaderText = "Megnevezés"
        Me.DataGridTextBoxColumn6.MappingName = "resturn_Name"
        Me.DataGridTextBoxColumn6.NullText = ""
        Me.DataGridTextBoxColumn6.ReadOnly = True
        Me.DataGridTextBoxColumn6.Width = 480
        '
        'DataGridTextBoxColumn15
        '
        Me.DataGridTextBoxColumn15.Format = ""
        Me.DataGridTextBoxColumn15.FormatInfo = Nothing
        Me.DataGridTextBoxColumn15.HeaderText = "-tól"
        Me.DataGridTextBoxColumn15.MappingName = "resturn_DateFrom"
        Me.DataGridTextBoxColumn15.NullText = ""
        Me.DataGridTextBoxColumn15.ReadOnly = True
        Me.DataGridTextBoxColumn15.Width = 85
        '
        'DataGridTextBoxColumn16
        '
        Me.DataGridTextBoxColumn16.Format = ""
        Me.DataGridTextBoxColumn16.FormatInfo = Nothing
        Me.DataGridTextBoxColumn16.HeaderText = "-ig"
        Me.DataGridTextBoxColumn16.MappingName = "resturn_DateTo"
        Me.DataGridTextBoxColumn16.NullText = ""
        Me.DataGridTextBoxColumn16.ReadOnly = True
        Me.DataGridTextBoxColumn16.Width = 85
        '
        'DataGridTextBoxColumn17
        '
        Me.DataGridTextBoxColumn17.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn17.Format = ""
        Me.DataGridTextBoxColumn17.FormatInfo = Nothing
        Me.DataGridTextBoxColumn17.HeaderText = "Fő"
        Me.DataGridTextBoxColumn17.MappingName = "resturn_HeadCount"
        Me.DataGridTextBoxColumn17.NullText = ""
        Me.DataGridTextBoxColumn17.ReadOnly = True
        Me.DataGridTextBoxColumn17.Width = 75
        '
        'TransStageGrid
        '
        Me.TransStageGrid.AllowSorting = False
        Me.TransStageGrid.CaptionFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TransStageGrid.CaptionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.TransStageGrid.CaptionText = "Közlekedési járat-szakaszok"
        Me.TransStageGrid.DataMember = ""
        Me.TransStageGrid.DataSource = Me.TransStageView
        Me.TransStageGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.TransStageGrid.Location = New System.Drawing.Point(8, 200)
        Me.TransStageGrid.Name = "TransStageGrid"
        Me.TransStageGrid.RowHeaderWidth = 15
        Me.TransStageGrid.Size = New System.Drawing.Size(760, 352)
        Me.TransStageGrid.TabIndex = 1
        Me.TransStageGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle5})
        '
        'TransStageView
        '
        Me.TransStageView.AllowNew = False
        Me.TransStageView.Sort = "Jaratszam, transstage_Number, Indulas"
        Me.TransStageView.Table = Me.ReservationDS.isvTransportCont
        '
        'DataGridTableStyle5
        '
        Me.DataGridTableStyle5.AllowSorting = False
        Me.DataGridTableStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DataGridTableStyle5.DataGrid = Me.TransStageGrid
        Me.DataGridTableStyle5.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn18, Me.DataGridTextBoxColumn19, Me.DataGridTextBoxColumn22, Me.DataGridTextBoxColumn23, Me.DataGridTextBoxColumn20, Me.DataGridTextBoxColumn21, Me.DataGridTextBoxColumn25, Me.DataGridTextBoxColumn24})
        Me.DataGridTableStyle5.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle5.MappingName = "isvTransportCont"
        Me.DataGridTableStyle5.RowHeaderWidth = 15
        '
        'DataGridTextBoxColumn18
        '
        Me.DataGridTextBoxColumn18.Format = ""
        Me.DataGridTextBoxColumn18.FormatInfo = Nothing
        Me.DataGridTextBoxColumn18.HeaderText = "Járatszám"
        Me.DataGridTextBoxColumn18.MappingName = "Jaratszam"
        Me.DataGridTextBoxColumn18.NullText = ""
        Me.DataGridTextBoxColumn18.ReadOnly = True
        Me.DataGridTextBoxColumn18.Width = 90
        '
        'DataGridTextBoxColumn19
        '
        Me.DataGridTextBoxColumn19.Format = ""
        Me.DataGridTextBoxColumn19.FormatInfo = Nothing
        Me.DataGridTextBoxColumn19.HeaderText = "Járatnév"
        Me.DataGridTextBoxColumn19.MappingName = "transline_Name"
        Me.DataGridTextBoxColumn19.NullText = ""
        Me.DataGridTextBoxColumn19.ReadOnly = True
        Me.DataGridTextBoxColumn19.Width = 137
        '
        'DataGridTextBoxColumn22
        '
        Me.DataGridTextBoxColumn22.Format = ""
        Me.DataGridTextBoxColumn22.FormatInfo = Nothing
        Me.DataGridTextBoxColumn22.HeaderText = "Indulási hely"
        Me.DataGridTextBoxColumn22.MappingName = "city_Name_StageDeparture"
        Me.DataGridTextBoxColumn22.NullText = ""
        Me.DataGridTextBoxColumn22.ReadOnly = True
        Me.DataGridTextBoxColumn22.Width = 105
        '
        'DataGridTextBoxColumn23
        '
        Me.DataGridTextBoxColumn23.Format = ""
        Me.DataGridTextBoxColumn23.FormatInfo = Nothing
        Me.DataGridTextBoxColumn23.HeaderText = "Érkezési hely"
        Me.DataGridTextBoxColumn23.MappingName = "city_Name_StageArrival"
        Me.DataGridTextBoxColumn23.NullText = ""
        Me.DataGridTextBoxColumn23.ReadOnly = True
        Me.DataGridTextBoxColumn23.Width = 105
        '
        'DataGridTextBoxColumn20
        '
        Me.DataGridTextBoxColumn20.Format = "yyyy.MM.dd HH:mm"
        Me.DataGridTextBoxColumn20.FormatInfo = Nothing
        Me.DataGridTextBoxColumn20.HeaderText = "Indulás"
        Me.DataGridTextBoxColumn20.MappingName = "Indulas"
        Me.DataGridTextBoxColumn20.NullText = ""
        Me.DataGridTextBoxColumn20.ReadOnly = True
        Me.DataGridTextBoxColumn20.Width = 99
        '
        'DataGridTextBoxColumn21
        '
        Me.DataGridTextBoxColumn21.Format = "yyyy.MM.dd HH:mm"
        Me.DataGridTextBoxColumn21.FormatInfo = Nothing
        Me.DataGridTextBoxColumn21.HeaderText = "Érkezés"
        Me.DataGridTextBoxColumn21.MappingName = "transcont_DateTimeTo"
        Me.DataGridTextBoxColumn21.NullText = ""
        Me.DataGridTextBoxColumn21.ReadOnly = True
        Me.DataGridTextBoxColumn21.Width = 99
        '
        'DataGridTextBoxColumn25
        '
        Me.DataGridTextBoxColumn25.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn25.Format = "####0"
        Me.DataGridTextBoxColumn25.FormatInfo = Nothing
        Me.DataGridTextBoxColumn25.HeaderText = "Konti"
        Me.DataGridTextBoxColumn25.MappingName = "transcont_Free"
        Me.DataGridTextBoxColumn25.NullText = ""
        Me.DataGridTextBoxColumn25.ReadOnly = True
        Me.DataGridTextBoxColumn25.Width = 45
        '
        'DataGridTextBoxColumn24
        '
        Me.DataGridTextBoxColumn24.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn24.Format = "####0"
        Me.DataGridTextBoxColumn24.FormatInfo = Nothing
        Me.DataGridTextBoxColumn24.HeaderText = "Fő"
        Me.DataGridTextBoxColumn24.MappingName = "Person"
        Me.DataGridTextBoxColumn24.NullText = ""
        Me.DataGridTextBoxColumn24.Width = 45
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.resturn_Days)
        Me.GroupBox3.Controls.Add(Me.Panel1)
        Me.GroupBox3.Controls.Add(Me.resturn_UniId)
        Me.GroupBox3.Controls.Add(Me.Label58)
        Me.GroupBox3.Controls.Add(Me.resturn_DateTo)
        Me.GroupBox3.Controls.Add(Me.resturn_DateFrom)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 336)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(554, 48)
        Me.GroupBox3.TabIndex = 12
        Me.GroupBox3.TabStop = False
        '
        'resturn_Days
        '
        Me.resturn_Days.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.resturn_Days.Enabled = False
        Me.resturn_Days.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.resturn_Days.Location = New System.Drawing.Point(512, 16)
        Me.resturn_Days.MaxLength = 3
        Me.resturn_Days.Name = "resturn_Days"
        Me.resturn_Days.Size = New System.Drawing.Size(32, 20)
        Me.resturn_Days.TabIndex = 96
        Me.resturn_Days.Text = "0"
        Me.resturn_Days.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.AddNewTurnBTN)
        Me.Panel1.Controls.Add(Me.DeleteTurnBTN)
        Me.Panel1.Location = New System.Drawing.Point(222, 13)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(52, 28)
        Me.Panel1.TabIndex = 95
        '
        'AddNewTurnBTN
        '
        Me.AddNewTurnBTN.Enabled = False
        Me.AddNewTurnBTN.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.AddNewTurnBTN.ImageIndex = 5
        Me.AddNewTurnBTN.ImageList = Me.ImageList
        Me.AddNewTurnBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AddNewTurnBTN.Location = New System.Drawing.Point(0, 0)
        Me.AddNewTurnBTN.Name = "AddNewTurnBTN"
        Me.AddNewTurnBTN.Size = New System.Drawing.Size(24, 24)
        Me.AddNewTurnBTN.TabIndex = 93
        Me.ToolTip1.SetToolTip(Me.AddNewTurnBTN, "Turnus hozzáadása")
        '
        'DeleteTurnBTN
        '
        Me.DeleteTurnBTN.Enabled = False
        Me.DeleteTurnBTN.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.DeleteTurnBTN.ImageIndex = 4
        Me.DeleteTurnBTN.ImageList = Me.ImageList
        Me.DeleteTurnBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DeleteTurnBTN.Location = New System.Drawing.Point(24, 0)
        Me.DeleteTurnBTN.Name = "DeleteTurnBTN"
        Me.DeleteTurnBTN.Size = New System.Drawing.Size(24, 24)
        Me.DeleteTurnBTN.TabIndex = 94
        Me.ToolTip1.SetToolTip(Me.DeleteTurnBTN, "Turnus törlése")
        '
        'resturn_UniId
        '
        Me.resturn_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.resturn_UniId.DataSource = Me.ResTurnView
        Me.resturn_UniId.DisplayMember = "resturn_Name"
        Me.resturn_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.resturn_UniId.Enabled = False
        Me.resturn_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.resturn_UniId.Location = New System.Drawing.Point(72, 16)
        Me.resturn_UniId.Name = "resturn_UniId"
        Me.resturn_UniId.Size = New System.Drawing.Size(144, 21)
        Me.resturn_UniId.TabIndex = 92
        Me.resturn_UniId.ValueMember = "resturn_UniId"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Symbol", 8.25!)
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(384, 18)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(16, 16)
        Me.Label58.TabIndex = 91
        Me.Label58.Tag = ""
        Me.Label58.Text = "-"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'resturn_DateTo
        '
        Me.resturn_DateTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.resturn_DateTo.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.resturn_DateTo.Calendar.ShowClearButton = False
        Me.resturn_DateTo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ResTurnView, "resturn_DateTo"))
        Me.resturn_DateTo.EmptyAsNull = True
        Me.resturn_DateTo.Enabled = False
        Me.resturn_DateTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.resturn_DateTo.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.ErrorProvider.SetIconPadding(Me.resturn_DateTo, -122)
        Me.resturn_DateTo.Location = New System.Drawing.Point(400, 16)
        Me.resturn_DateTo.Name = "resturn_DateTo"
        Me.resturn_DateTo.Size = New System.Drawing.Size(104, 20)
        Me.resturn_DateTo.TabIndex = 12
        Me.resturn_DateTo.Tag = "INPUT"
        Me.resturn_DateTo.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'resturn_DateFrom
        '
        Me.resturn_DateFrom.AllowDbNull = False
        Me.resturn_DateFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.resturn_DateFrom.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.resturn_DateFrom.Calendar.ShowClearButton = False
        Me.resturn_DateFrom.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ResTurnView, "resturn_DateFrom"))
        Me.resturn_DateFrom.EmptyAsNull = True
        Me.resturn_DateFrom.Enabled = False
        Me.resturn_DateFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.resturn_DateFrom.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.ErrorProvider.SetIconPadding(Me.resturn_DateFrom, -122)
        Me.resturn_DateFrom.Location = New System.Drawing.Point(280, 16)
        Me.resturn_DateFrom.Name = "resturn_DateFrom"
        Me.resturn_DateFrom.Size = New System.Drawing.Size(104, 20)
        Me.resturn_DateFrom.TabIndex = 11
        Me.resturn_DateFrom.Tag = "INPUT"
        Me.resturn_DateFrom.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Turnus:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.AddServiceBTN)
        Me.GroupBox4.Controls.Add(Me.DeleteServiceBTN)
        Me.GroupBox4.Location = New System.Drawing.Point(568, 336)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(216, 48)
        Me.GroupBox4.TabIndex = 13
        Me.GroupBox4.TabStop = False
        '
        'ServicePNL
        '
        Me.ServicePNL.Controls.Add(Me.GroupBox5)
        Me.ServicePNL.Controls.Add(Me.AccomodationPNL)
        Me.ServicePNL.Controls.Add(Me.GroupBox3)
        Me.ServicePNL.Controls.Add(Me.GroupBox1)
        Me.ServicePNL.Controls.Add(Me.GroupBox4)
        Me.ServicePNL.Location = New System.Drawing.Point(0, 0)
        Me.ServicePNL.Name = "ServicePNL"
        Me.ServicePNL.Size = New System.Drawing.Size(792, 560)
        Me.ServicePNL.TabIndex = 14
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.search_Days)
        Me.GroupBox5.Controls.Add(Me.res_OnlyTransport)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.search_DateInterval)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.Panel2)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.search_DateTo)
        Me.GroupBox5.Controls.Add(Me.search_DateFrom)
        Me.GroupBox5.Controls.Add(Me.OnlyTransportBTN)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(776, 48)
        Me.GroupBox5.TabIndex = 16
        Me.GroupBox5.TabStop = False
        '
        'search_Days
        '
        Me.search_Days.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.search_Days.Enabled = False
        Me.search_Days.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.search_Days.Location = New System.Drawing.Point(304, 16)
        Me.search_Days.MaxLength = 3
        Me.search_Days.Name = "search_Days"
        Me.search_Days.Size = New System.Drawing.Size(32, 20)
        Me.search_Days.TabIndex = 152
        Me.search_Days.Text = "0"
        Me.search_Days.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'res_OnlyTransport
        '
        Me.res_OnlyTransport.Enabled = False
        Me.res_OnlyTransport.Location = New System.Drawing.Point(654, 20)
        Me.res_OnlyTransport.Name = "res_OnlyTransport"
        Me.res_OnlyTransport.Size = New System.Drawing.Size(16, 17)
        Me.res_OnlyTransport.TabIndex = 150
        Me.res_OnlyTransport.Tag = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(352, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.TabIndex = 99
        Me.Label5.Text = "Eltérés:"
        '
        'search_DateInterval
        '
        Me.search_DateInterval.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.search_DateInterval.DataSource = Me.DateIntervalView
        Me.search_DateInterval.DisplayMember = "dateint_Name"
        Me.search_DateInterval.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.search_DateInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.search_DateInterval, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.search_DateInterval.ItemHeight = 13
        Me.search_DateInterval.Location = New System.Drawing.Point(408, 16)
        Me.search_DateInterval.Name = "search_DateInterval"
        Me.search_DateInterval.Size = New System.Drawing.Size(168, 21)
        Me.search_DateInterval.TabIndex = 98
        Me.search_DateInterval.Tag = ""
        Me.search_DateInterval.ValueMember = "dateint_Value"
        '
        'DateIntervalView
        '
        Me.DateIntervalView.Table = Me.ReservationDS.istDateInterval
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 16)
        Me.Label4.TabIndex = 97
        Me.Label4.Text = "Időszak:"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.RefreshBTN)
        Me.Panel2.Location = New System.Drawing.Point(584, 13)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(28, 28)
        Me.Panel2.TabIndex = 96
        '
        'RefreshBTN
        '
        Me.RefreshBTN.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.RefreshBTN.ImageIndex = 26
        Me.RefreshBTN.ImageList = Me.ImageList
        Me.RefreshBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RefreshBTN.Location = New System.Drawing.Point(0, 0)
        Me.RefreshBTN.Name = "RefreshBTN"
        Me.RefreshBTN.Size = New System.Drawing.Size(24, 24)
        Me.RefreshBTN.TabIndex = 93
        Me.RefreshBTN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.RefreshBTN, "Választható szolgáltaások frissítése")
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Symbol", 8.25!)
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(176, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 16)
        Me.Label3.TabIndex = 94
        Me.Label3.Tag = ""
        Me.Label3.Text = "-"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'search_DateTo
        '
        Me.search_DateTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.search_DateTo.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.search_DateTo.Calendar.ShowClearButton = False
        Me.search_DateTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.search_DateTo.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.ErrorProvider.SetIconPadding(Me.search_DateTo, -122)
        Me.search_DateTo.Location = New System.Drawing.Point(192, 16)
        Me.search_DateTo.Name = "search_DateTo"
        Me.search_DateTo.Size = New System.Drawing.Size(104, 20)
        Me.search_DateTo.TabIndex = 93
        Me.search_DateTo.Tag = Nothing
        Me.search_DateTo.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'search_DateFrom
        '
        Me.search_DateFrom.AllowDbNull = False
        Me.search_DateFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.search_DateFrom.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.search_DateFrom.Calendar.ShowClearButton = False
        Me.search_DateFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.search_DateFrom.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.ErrorProvider.SetIconPadding(Me.search_DateFrom, -122)
        Me.search_DateFrom.Location = New System.Drawing.Point(72, 16)
        Me.search_DateFrom.Name = "search_DateFrom"
        Me.search_DateFrom.Size = New System.Drawing.Size(104, 20)
        Me.search_DateFrom.TabIndex = 92
        Me.search_DateFrom.Tag = Nothing
        Me.search_DateFrom.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'OnlyTransportBTN
        '
        Me.OnlyTransportBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OnlyTransportBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OnlyTransportBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OnlyTransportBTN.Location = New System.Drawing.Point(648, 15)
        Me.OnlyTransportBTN.Name = "OnlyTransportBTN"
        Me.OnlyTransportBTN.Size = New System.Drawing.Size(120, 24)
        Me.OnlyTransportBTN.TabIndex = 151
        Me.OnlyTransportBTN.Text = "     Csak közlekedés"
        '
        'TransportPNL
        '
        Me.TransportPNL.Controls.Add(Me.GroupBox2)
        Me.TransportPNL.Location = New System.Drawing.Point(0, 0)
        Me.TransportPNL.Name = "TransportPNL"
        Me.TransportPNL.Size = New System.Drawing.Size(792, 560)
        Me.TransportPNL.TabIndex = 15
        Me.TransportPNL.Visible = False
        '
        'ServiceRuleView
        '
        Me.ServiceRuleView.AllowNew = False
        Me.ServiceRuleView.Table = Me.ReservationDS.istProgramService
        '
        'TurnServiceView
        '
        Me.TurnServiceView.Table = Me.ReservationDS.istReservationDetail
        '
        'daldelorService
        '
        Me.AllowClose = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 599)
        Me.ControlBox = False
        Me.Controls.Add(Me.OkBTN)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ServicePNL)
        Me.Controls.Add(Me.TransportPNL)
        Me.Name = "daldelorService"
        Me.Text = "Szolgáltatások"
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AccomodationPNL.ResumeLayout(False)
        CType(Me.ServPriceGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServicePriceView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReservationDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgServGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramServiceView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDetGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReservationDetailView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChoosedServicesView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.TurnGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResTurnView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransStageGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransStageView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.resturn_DateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.resturn_DateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.ServicePNL.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.DateIntervalView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.search_DateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.search_DateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TransportPNL.ResumeLayout(False)
        CType(Me.ServiceRuleView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TurnServiceView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
