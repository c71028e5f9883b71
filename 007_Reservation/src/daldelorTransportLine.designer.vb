Partial Public Class daldelorTransportLine
    Inherits CaltaVik.DataForm

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorTransportLine))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TransLine_TabPage = New System.Windows.Forms.TabPage
        Me.TransLineGrid = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle2 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn9 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn7 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn8 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn10 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridBoolColumn1 = New System.Windows.Forms.DataGridBoolColumn
        Me.Label1 = New System.Windows.Forms.Label
        Me.transline_UseStageCont = New System.Windows.Forms.CheckBox
        Me.c_transline_Comment = New System.Windows.Forms.TextBox
        Me.TransTimeTable_TabPage = New System.Windows.Forms.TabPage
        Me.tbTransstation_Name = New System.Windows.Forms.TextBox
        Me.TransTimeTableDetailView = New System.Data.DataView
        Me.TransportLineDS = New Reservation.TransportLineDS
        Me.deTtt_ArriveTime = New C1.Win.C1Input.C1DateEdit
        Me.deTttdet_DepartureTime = New C1.Win.C1Input.C1DateEdit
        Me.deTttdet_AppointmentTime = New C1.Win.C1Input.C1DateEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.tbTtt_Name = New System.Windows.Forms.TextBox
        Me.TransTimeTableView = New System.Data.DataView
        Me.dgTimeTableDetail = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle3 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn12 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn16 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn13 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn14 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn15 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.lbTtt_UniId = New System.Windows.Forms.ListBox
        Me.TransTimeTable_ModifyBTN = New System.Windows.Forms.Button
        Me.TransTimeTable_AddNewBTN = New System.Windows.Forms.Button
        Me.TransTimeTable_SaveBTN = New System.Windows.Forms.Button
        Me.TransTimeTable_DeleteBTN = New System.Windows.Forms.Button
        Me.TransTimeTable_CancelBTN = New System.Windows.Forms.Button
        Me.TransStation_TabPage = New System.Windows.Forms.TabPage
        Me.transstation_Active = New System.Windows.Forms.CheckBox
        Me.TransStation_MoveDownBTN = New System.Windows.Forms.Button
        Me.TransStation_MoveUpBTN = New System.Windows.Forms.Button
        Me.TransStation_ModifyBTN = New System.Windows.Forms.Button
        Me.TransStation_AddNewBTN = New System.Windows.Forms.Button
        Me.TransStation_SaveBTN = New System.Windows.Forms.Button
        Me.n_transstation_airport_UniId = New System.Windows.Forms.ComboBox
        Me.TransStationView = New System.Data.DataView
        Me.TransStation_AirportView = New System.Data.DataView
        Me.Label9 = New System.Windows.Forms.Label
        Me.n_transstation_country_UniId = New System.Windows.Forms.ComboBox
        Me.TransStation_CountryView = New System.Data.DataView
        Me.Label15 = New System.Windows.Forms.Label
        Me.n_transstation_city_UniId = New System.Windows.Forms.ComboBox
        Me.TransStation_CityView = New System.Data.DataView
        Me.Label26 = New System.Windows.Forms.Label
        Me.n_transstation_region_UniId = New System.Windows.Forms.ComboBox
        Me.TransStation_RegionView = New System.Data.DataView
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.c_transstation_Name = New System.Windows.Forms.TextBox
        Me.TransStationGrid = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn11 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn6 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn5 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.TransStation_DeleteBTN = New System.Windows.Forms.Button
        Me.TransStation_CancelBTN = New System.Windows.Forms.Button
        Me.TransCont_TabPage = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cbTtt_UniId = New System.Windows.Forms.ComboBox
        Me.TransContView = New System.Data.DataView
        Me.TransTimeTableView2 = New System.Data.DataView
        Me.transcont_Active = New System.Windows.Forms.CheckBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.n_transcont_bustype_UniId = New System.Windows.Forms.ComboBox
        Me.TransStation_BusTypeView = New System.Data.DataView
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.transcont_DateTimeFrom = New C1.Win.C1Input.C1DateEdit
        Me.Label58 = New System.Windows.Forms.Label
        Me.transcont_DateTimeTo = New C1.Win.C1Input.C1DateEdit
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.transcont_Amount = New C1.Win.C1Input.C1NumericEdit
        Me.transcont_B2C = New C1.Win.C1Input.C1NumericEdit
        Me.transcont_B2B = New C1.Win.C1Input.C1NumericEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TransCont_MultipleBTN = New System.Windows.Forms.Button
        Me.TransCont_ModifyBTN = New System.Windows.Forms.Button
        Me.TransCont_AddNewBTN = New System.Windows.Forms.Button
        Me.TransCont_SaveBTN = New System.Windows.Forms.Button
        Me.TransContGrid = New System.Windows.Forms.DataGrid
        Me.TransContStyle = New System.Windows.Forms.DataGridTableStyle
        Me.DeletedColumn = New System.Windows.Forms.DataGridBoolColumn
        Me.DepartureColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ArriveColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.AmountColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.B2BColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.B2CColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.TransCont_DeleteBTN = New System.Windows.Forms.Button
        Me.TransCont_CancelBTN = New System.Windows.Forms.Button
        Me.transline_Active = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.c_client_Name = New System.Windows.Forms.TextBox
        Me.PartnerBTN = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.c_transline_Name = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.c_transline_Number = New System.Windows.Forms.TextBox
        Me.n_transline_transtype_UniId = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.PartnerMenu = New C1.Win.C1Command.C1ContextMenu
        Me.Insert_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.Insert_Command = New C1.Win.C1Command.C1Command
        Me.Delete_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.Delete_Command = New C1.Win.C1Command.C1Command
        Me._CommandHolder = New C1.Win.C1Command.C1CommandHolder
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.TransLineDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.TransStationDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand2 = New System.Data.SqlClient.SqlCommand
        Me.TransContDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand3 = New System.Data.SqlClient.SqlCommand
        Me.TransStageDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand4 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand4 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand4 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand4 = New System.Data.SqlClient.SqlCommand
        Me.TransStageView = New System.Data.DataView
        Me.TransStageGroupDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand5 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand5 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand5 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand5 = New System.Data.SqlClient.SqlCommand
        Me.TransHeadCountDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand6 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand6 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand6 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand6 = New System.Data.SqlClient.SqlCommand
        Me.TransHeadCountView = New System.Data.DataView
        Me.SeatDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand7 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand7 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand7 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand7 = New System.Data.SqlClient.SqlCommand
        Me.TransTimeTableDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand8 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand8 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand8 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand8 = New System.Data.SqlClient.SqlCommand
        Me.TransTimeTableDetailDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand9 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand9 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand9 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand9 = New System.Data.SqlClient.SqlCommand
        Me.TransTimeTableDA2 = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand3 = New System.Data.SqlClient.SqlCommand
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TransLine_TabPage.SuspendLayout()
        CType(Me.TransLineGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TransTimeTable_TabPage.SuspendLayout()
        CType(Me.TransTimeTableDetailView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransportLineDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deTtt_ArriveTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deTttdet_DepartureTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deTttdet_AppointmentTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransTimeTableView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgTimeTableDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TransStation_TabPage.SuspendLayout()
        CType(Me.TransStationView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransStation_AirportView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransStation_CountryView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransStation_CityView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransStation_RegionView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransStationGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TransCont_TabPage.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TransContView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransTimeTableView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.TransStation_BusTypeView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.transcont_DateTimeFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.transcont_DateTimeTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.transcont_Amount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.transcont_B2C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.transcont_B2B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransContGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me._CommandHolder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransStageView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransHeadCountView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.TransportLineDS.istTransportLine
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = resources.GetString("TabControl1.AccessibleDescription")
        Me.TabControl1.AccessibleName = resources.GetString("TabControl1.AccessibleName")
        Me.TabControl1.Alignment = CType(resources.GetObject("TabControl1.Alignment"), System.Windows.Forms.TabAlignment)
        Me.TabControl1.Anchor = CType(resources.GetObject("TabControl1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Appearance = CType(resources.GetObject("TabControl1.Appearance"), System.Windows.Forms.TabAppearance)
        Me.TabControl1.BackgroundImage = CType(resources.GetObject("TabControl1.BackgroundImage"), System.Drawing.Image)
        Me.TabControl1.Controls.Add(Me.TransLine_TabPage)
        Me.TabControl1.Controls.Add(Me.TransStation_TabPage)
        Me.TabControl1.Controls.Add(Me.TransTimeTable_TabPage)
        Me.TabControl1.Controls.Add(Me.TransCont_TabPage)
        Me.TabControl1.Dock = CType(resources.GetObject("TabControl1.Dock"), System.Windows.Forms.DockStyle)
        Me.TabControl1.Enabled = CType(resources.GetObject("TabControl1.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.TabControl1, resources.GetString("TabControl1.Error"))
        Me.TabControl1.Font = CType(resources.GetObject("TabControl1.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.TabControl1, CType(resources.GetObject("TabControl1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.TabControl1, CType(resources.GetObject("TabControl1.IconPadding"), Integer))
        Me.TabControl1.ImeMode = CType(resources.GetObject("TabControl1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabControl1.ItemSize = CType(resources.GetObject("TabControl1.ItemSize"), System.Drawing.Size)
        Me.TabControl1.Location = CType(resources.GetObject("TabControl1.Location"), System.Drawing.Point)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = CType(resources.GetObject("TabControl1.Padding"), System.Drawing.Point)
        Me.TabControl1.RightToLeft = CType(resources.GetObject("TabControl1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = CType(resources.GetObject("TabControl1.ShowToolTips"), Boolean)
        Me.TabControl1.Size = CType(resources.GetObject("TabControl1.Size"), System.Drawing.Size)
        Me.TabControl1.TabIndex = CType(resources.GetObject("TabControl1.TabIndex"), Integer)
        Me.TabControl1.Tag = "CONTAINER"
        Me.TabControl1.Text = resources.GetString("TabControl1.Text")
        Me.TabControl1.Visible = CType(resources.GetObject("TabControl1.Visible"), Boolean)
        '
        'TransLine_TabPage
        '
        Me.TransLine_TabPage.AccessibleDescription = resources.GetString("TransLine_TabPage.AccessibleDescription")
        Me.TransLine_TabPage.AccessibleName = resources.GetString("TransLine_TabPage.AccessibleName")
        Me.TransLine_TabPage.Anchor = CType(resources.GetObject("TransLine_TabPage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TransLine_TabPage.AutoScroll = CType(resources.GetObject("TransLine_TabPage.AutoScroll"), Boolean)
        Me.TransLine_TabPage.AutoScrollMargin = CType(resources.GetObject("TransLine_TabPage.AutoScrollMargin"), System.Drawing.Size)
        Me.TransLine_TabPage.AutoScrollMinSize = CType(resources.GetObject("TransLine_TabPage.AutoScrollMinSize"), System.Drawing.Size)
        Me.TransLine_TabPage.BackgroundImage = CType(resources.GetObject("TransLine_TabPage.BackgroundImage"), System.Drawing.Image)
        Me.TransLine_TabPage.Controls.Add(Me.TransLineGrid)
        Me.TransLine_TabPage.Controls.Add(Me.Label1)
        Me.TransLine_TabPage.Controls.Add(Me.transline_UseStageCont)
        Me.TransLine_TabPage.Controls.Add(Me.c_transline_Comment)
        Me.TransLine_TabPage.Dock = CType(resources.GetObject("TransLine_TabPage.Dock"), System.Windows.Forms.DockStyle)
        Me.TransLine_TabPage.Enabled = CType(resources.GetObject("TransLine_TabPage.Enabled"), Boolean)
        Me.TransLine_TabPage.Font = CType(resources.GetObject("TransLine_TabPage.Font"), System.Drawing.Font)
        Me.TransLine_TabPage.ImageIndex = CType(resources.GetObject("TransLine_TabPage.ImageIndex"), Integer)
        Me.TransLine_TabPage.ImeMode = CType(resources.GetObject("TransLine_TabPage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TransLine_TabPage.Location = CType(resources.GetObject("TransLine_TabPage.Location"), System.Drawing.Point)
        Me.TransLine_TabPage.Name = "TransLine_TabPage"
        Me.TransLine_TabPage.RightToLeft = CType(resources.GetObject("TransLine_TabPage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TransLine_TabPage.Size = CType(resources.GetObject("TransLine_TabPage.Size"), System.Drawing.Size)
        Me.TransLine_TabPage.TabIndex = CType(resources.GetObject("TransLine_TabPage.TabIndex"), Integer)
        Me.TransLine_TabPage.Tag = "CONTAINER"
        Me.TransLine_TabPage.Text = resources.GetString("TransLine_TabPage.Text")
        Me.TransLine_TabPage.ToolTipText = resources.GetString("TransLine_TabPage.ToolTipText")
        Me.TransLine_TabPage.Visible = CType(resources.GetObject("TransLine_TabPage.Visible"), Boolean)
        '
        'TransLineGrid
        '
        Me.TransLineGrid.AccessibleDescription = resources.GetString("TransLineGrid.AccessibleDescription")
        Me.TransLineGrid.AccessibleName = resources.GetString("TransLineGrid.AccessibleName")
        Me.TransLineGrid.AllowSorting = False
        Me.TransLineGrid.Anchor = CType(resources.GetObject("TransLineGrid.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TransLineGrid.BackgroundImage = CType(resources.GetObject("TransLineGrid.BackgroundImage"), System.Drawing.Image)
        Me.TransLineGrid.CaptionFont = CType(resources.GetObject("TransLineGrid.CaptionFont"), System.Drawing.Font)
        Me.TransLineGrid.CaptionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.TransLineGrid.CaptionText = resources.GetString("TransLineGrid.CaptionText")
        Me.TransLineGrid.CaptionVisible = False
        Me.TransLineGrid.DataMember = ""
        Me.TransLineGrid.DataSource = Me.ParentView
        Me.TransLineGrid.Dock = CType(resources.GetObject("TransLineGrid.Dock"), System.Windows.Forms.DockStyle)
        Me.TransLineGrid.Enabled = CType(resources.GetObject("TransLineGrid.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.TransLineGrid, resources.GetString("TransLineGrid.Error"))
        Me.TransLineGrid.Font = CType(resources.GetObject("TransLineGrid.Font"), System.Drawing.Font)
        Me.TransLineGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ErrorProvider.SetIconAlignment(Me.TransLineGrid, CType(resources.GetObject("TransLineGrid.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.TransLineGrid, CType(resources.GetObject("TransLineGrid.IconPadding"), Integer))
        Me.TransLineGrid.ImeMode = CType(resources.GetObject("TransLineGrid.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TransLineGrid.Location = CType(resources.GetObject("TransLineGrid.Location"), System.Drawing.Point)
        Me.TransLineGrid.Name = "TransLineGrid"
        Me.TransLineGrid.ReadOnly = True
        Me.TransLineGrid.RightToLeft = CType(resources.GetObject("TransLineGrid.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TransLineGrid.RowHeaderWidth = 15
        Me.TransLineGrid.Size = CType(resources.GetObject("TransLineGrid.Size"), System.Drawing.Size)
        Me.TransLineGrid.TabIndex = CType(resources.GetObject("TransLineGrid.TabIndex"), Integer)
        Me.TransLineGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle2})
        Me.TransLineGrid.Tag = "CONTROL"
        Me.TransLineGrid.Visible = CType(resources.GetObject("TransLineGrid.Visible"), Boolean)
        '
        'DataGridTableStyle2
        '
        Me.DataGridTableStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DataGridTableStyle2.DataGrid = Me.TransLineGrid
        Me.DataGridTableStyle2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn9, Me.DataGridTextBoxColumn7, Me.DataGridTextBoxColumn8, Me.DataGridTextBoxColumn10, Me.DataGridBoolColumn1})
        Me.DataGridTableStyle2.HeaderFont = CType(resources.GetObject("DataGridTableStyle2.HeaderFont"), System.Drawing.Font)
        Me.DataGridTableStyle2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle2.MappingName = "istTransportLine"
        Me.DataGridTableStyle2.PreferredColumnWidth = CType(resources.GetObject("DataGridTableStyle2.PreferredColumnWidth"), Integer)
        Me.DataGridTableStyle2.PreferredRowHeight = CType(resources.GetObject("DataGridTableStyle2.PreferredRowHeight"), Integer)
        Me.DataGridTableStyle2.RowHeaderWidth = CType(resources.GetObject("DataGridTableStyle2.RowHeaderWidth"), Integer)
        Me.DataGridTableStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'DataGridTextBoxColumn9
        '
        Me.DataGridTextBoxColumn9.Alignment = CType(resources.GetObject("DataGridTextBoxColumn9.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn9.Format = ""
        Me.DataGridTextBoxColumn9.FormatInfo = Nothing
        Me.DataGridTextBoxColumn9.HeaderText = resources.GetString("DataGridTextBoxColumn9.HeaderText")
        Me.DataGridTextBoxColumn9.MappingName = resources.GetString("DataGridTextBoxColumn9.MappingName")
        Me.DataGridTextBoxColumn9.NullText = resources.GetString("DataGridTextBoxColumn9.NullText")
        Me.DataGridTextBoxColumn9.Width = CType(resources.GetObject("DataGridTextBoxColumn9.Width"), Integer)
        '
        'DataGridTextBoxColumn7
        '
        Me.DataGridTextBoxColumn7.Alignment = CType(resources.GetObject("DataGridTextBoxColumn7.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn7.Format = ""
        Me.DataGridTextBoxColumn7.FormatInfo = Nothing
        Me.DataGridTextBoxColumn7.HeaderText = resources.GetString("DataGridTextBoxColumn7.HeaderText")
        Me.DataGridTextBoxColumn7.MappingName = resources.GetString("DataGridTextBoxColumn7.MappingName")
        Me.DataGridTextBoxColumn7.NullText = resources.GetString("DataGridTextBoxColumn7.NullText")
        Me.DataGridTextBoxColumn7.Width = CType(resources.GetObject("DataGridTextBoxColumn7.Width"), Integer)
        '
        'DataGridTextBoxColumn8
        '
        Me.DataGridTextBoxColumn8.Alignment = CType(resources.GetObject("DataGridTextBoxColumn8.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn8.Format = ""
        Me.DataGridTextBoxColumn8.FormatInfo = Nothing
        Me.DataGridTextBoxColumn8.HeaderText = resources.GetString("DataGridTextBoxColumn8.HeaderText")
        Me.DataGridTextBoxColumn8.MappingName = resources.GetString("DataGridTextBoxColumn8.MappingName")
        Me.DataGridTextBoxColumn8.NullText = resources.GetString("DataGridTextBoxColumn8.NullText")
        Me.DataGridTextBoxColumn8.Width = CType(resources.GetObject("DataGridTextBoxColumn8.Width"), Integer)
        '
        'DataGridTextBoxColumn10
        '
        Me.DataGridTextBoxColumn10.Alignment = CType(resources.GetObject("DataGridTextBoxColumn10.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn10.Format = ""
        Me.DataGridTextBoxColumn10.FormatInfo = Nothing
        Me.DataGridTextBoxColumn10.HeaderText = resources.GetString("DataGridTextBoxColumn10.HeaderText")
        Me.DataGridTextBoxColumn10.MappingName = resources.GetString("DataGridTextBoxColumn10.MappingName")
        Me.DataGridTextBoxColumn10.NullText = resources.GetString("DataGridTextBoxColumn10.NullText")
        Me.DataGridTextBoxColumn10.Width = CType(resources.GetObject("DataGridTextBoxColumn10.Width"), Integer)
        '
        'DataGridBoolColumn1
        '
        Me.DataGridBoolColumn1.Alignment = CType(resources.GetObject("DataGridBoolColumn1.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridBoolColumn1.AllowNull = False
        Me.DataGridBoolColumn1.FalseValue = False
        Me.DataGridBoolColumn1.HeaderText = resources.GetString("DataGridBoolColumn1.HeaderText")
        Me.DataGridBoolColumn1.MappingName = resources.GetString("DataGridBoolColumn1.MappingName")
        Me.DataGridBoolColumn1.NullText = resources.GetString("DataGridBoolColumn1.NullText")
        Me.DataGridBoolColumn1.NullValue = resources.GetObject("DataGridBoolColumn1.NullValue")
        Me.DataGridBoolColumn1.TrueValue = True
        Me.DataGridBoolColumn1.Width = CType(resources.GetObject("DataGridBoolColumn1.Width"), Integer)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label1, resources.GetString("Label1.Error"))
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label1, CType(resources.GetObject("Label1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label1, CType(resources.GetObject("Label1.IconPadding"), Integer))
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'transline_UseStageCont
        '
        Me.transline_UseStageCont.AccessibleDescription = resources.GetString("transline_UseStageCont.AccessibleDescription")
        Me.transline_UseStageCont.AccessibleName = resources.GetString("transline_UseStageCont.AccessibleName")
        Me.transline_UseStageCont.Anchor = CType(resources.GetObject("transline_UseStageCont.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.transline_UseStageCont.Appearance = CType(resources.GetObject("transline_UseStageCont.Appearance"), System.Windows.Forms.Appearance)
        Me.transline_UseStageCont.BackgroundImage = CType(resources.GetObject("transline_UseStageCont.BackgroundImage"), System.Drawing.Image)
        Me.transline_UseStageCont.CheckAlign = CType(resources.GetObject("transline_UseStageCont.CheckAlign"), System.Drawing.ContentAlignment)
        Me.transline_UseStageCont.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "transline_UseStageCont"))
        Me.transline_UseStageCont.Dock = CType(resources.GetObject("transline_UseStageCont.Dock"), System.Windows.Forms.DockStyle)
        Me.transline_UseStageCont.Enabled = CType(resources.GetObject("transline_UseStageCont.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.transline_UseStageCont, resources.GetString("transline_UseStageCont.Error"))
        Me.transline_UseStageCont.FlatStyle = CType(resources.GetObject("transline_UseStageCont.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.transline_UseStageCont.Font = CType(resources.GetObject("transline_UseStageCont.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.transline_UseStageCont, CType(resources.GetObject("transline_UseStageCont.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.transline_UseStageCont, CType(resources.GetObject("transline_UseStageCont.IconPadding"), Integer))
        Me.transline_UseStageCont.Image = CType(resources.GetObject("transline_UseStageCont.Image"), System.Drawing.Image)
        Me.transline_UseStageCont.ImageAlign = CType(resources.GetObject("transline_UseStageCont.ImageAlign"), System.Drawing.ContentAlignment)
        Me.transline_UseStageCont.ImageIndex = CType(resources.GetObject("transline_UseStageCont.ImageIndex"), Integer)
        Me.transline_UseStageCont.ImeMode = CType(resources.GetObject("transline_UseStageCont.ImeMode"), System.Windows.Forms.ImeMode)
        Me.transline_UseStageCont.Location = CType(resources.GetObject("transline_UseStageCont.Location"), System.Drawing.Point)
        Me.transline_UseStageCont.Name = "transline_UseStageCont"
        Me.transline_UseStageCont.RightToLeft = CType(resources.GetObject("transline_UseStageCont.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.transline_UseStageCont.Size = CType(resources.GetObject("transline_UseStageCont.Size"), System.Drawing.Size)
        Me.transline_UseStageCont.TabIndex = CType(resources.GetObject("transline_UseStageCont.TabIndex"), Integer)
        Me.transline_UseStageCont.Tag = "INPUT"
        Me.transline_UseStageCont.Text = resources.GetString("transline_UseStageCont.Text")
        Me.transline_UseStageCont.TextAlign = CType(resources.GetObject("transline_UseStageCont.TextAlign"), System.Drawing.ContentAlignment)
        Me.transline_UseStageCont.Visible = CType(resources.GetObject("transline_UseStageCont.Visible"), Boolean)
        '
        'c_transline_Comment
        '
        Me.c_transline_Comment.AcceptsReturn = True
        Me.c_transline_Comment.AcceptsTab = True
        Me.c_transline_Comment.AccessibleDescription = resources.GetString("c_transline_Comment.AccessibleDescription")
        Me.c_transline_Comment.AccessibleName = resources.GetString("c_transline_Comment.AccessibleName")
        Me.c_transline_Comment.Anchor = CType(resources.GetObject("c_transline_Comment.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.c_transline_Comment.AutoSize = CType(resources.GetObject("c_transline_Comment.AutoSize"), Boolean)
        Me.c_transline_Comment.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_transline_Comment.BackgroundImage = CType(resources.GetObject("c_transline_Comment.BackgroundImage"), System.Drawing.Image)
        Me.c_transline_Comment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "transline_Comment"))
        Me.c_transline_Comment.Dock = CType(resources.GetObject("c_transline_Comment.Dock"), System.Windows.Forms.DockStyle)
        Me.c_transline_Comment.Enabled = CType(resources.GetObject("c_transline_Comment.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.c_transline_Comment, resources.GetString("c_transline_Comment.Error"))
        Me.c_transline_Comment.Font = CType(resources.GetObject("c_transline_Comment.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.c_transline_Comment, CType(resources.GetObject("c_transline_Comment.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.c_transline_Comment, CType(resources.GetObject("c_transline_Comment.IconPadding"), Integer))
        Me.c_transline_Comment.ImeMode = CType(resources.GetObject("c_transline_Comment.ImeMode"), System.Windows.Forms.ImeMode)
        Me.c_transline_Comment.Location = CType(resources.GetObject("c_transline_Comment.Location"), System.Drawing.Point)
        Me.c_transline_Comment.MaxLength = CType(resources.GetObject("c_transline_Comment.MaxLength"), Integer)
        Me.c_transline_Comment.Multiline = CType(resources.GetObject("c_transline_Comment.Multiline"), Boolean)
        Me.c_transline_Comment.Name = "c_transline_Comment"
        Me.c_transline_Comment.PasswordChar = CType(resources.GetObject("c_transline_Comment.PasswordChar"), Char)
        Me.c_transline_Comment.RightToLeft = CType(resources.GetObject("c_transline_Comment.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.c_transline_Comment.ScrollBars = CType(resources.GetObject("c_transline_Comment.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.c_transline_Comment.Size = CType(resources.GetObject("c_transline_Comment.Size"), System.Drawing.Size)
        Me.c_transline_Comment.TabIndex = CType(resources.GetObject("c_transline_Comment.TabIndex"), Integer)
        Me.c_transline_Comment.Tag = "INPUT"
        Me.c_transline_Comment.Text = resources.GetString("c_transline_Comment.Text")
        Me.c_transline_Comment.TextAlign = CType(resources.GetObject("c_transline_Comment.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.c_transline_Comment.Visible = CType(resources.GetObject("c_transline_Comment.Visible"), Boolean)
        Me.c_transline_Comment.WordWrap = CType(resources.GetObject("c_transline_Comment.WordWrap"), Boolean)
        '
        'TransTimeTable_TabPage
        '
        Me.TransTimeTable_TabPage.AccessibleDescription = resources.GetString("TransTimeTable_TabPage.AccessibleDescription")
        Me.TransTimeTable_TabPage.AccessibleName = resources.GetString("TransTimeTable_TabPage.AccessibleName")
        Me.TransTimeTable_TabPage.Anchor = CType(resources.GetObject("TransTimeTable_TabPage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TransTimeTable_TabPage.AutoScroll = CType(resources.GetObject("TransTimeTable_TabPage.AutoScroll"), Boolean)
        Me.TransTimeTable_TabPage.AutoScrollMargin = CType(resources.GetObject("TransTimeTable_TabPage.AutoScrollMargin"), System.Drawing.Size)
        Me.TransTimeTable_TabPage.AutoScrollMinSize = CType(resources.GetObject("TransTimeTable_TabPage.AutoScrollMinSize"), System.Drawing.Size)
        Me.TransTimeTable_TabPage.BackgroundImage = CType(resources.GetObject("TransTimeTable_TabPage.BackgroundImage"), System.Drawing.Image)
        Me.TransTimeTable_TabPage.Controls.Add(Me.tbTransstation_Name)
        Me.TransTimeTable_TabPage.Controls.Add(Me.deTtt_ArriveTime)
        Me.TransTimeTable_TabPage.Controls.Add(Me.deTttdet_DepartureTime)
        Me.TransTimeTable_TabPage.Controls.Add(Me.deTttdet_AppointmentTime)
        Me.TransTimeTable_TabPage.Controls.Add(Me.Label13)
        Me.TransTimeTable_TabPage.Controls.Add(Me.Label12)
        Me.TransTimeTable_TabPage.Controls.Add(Me.Label11)
        Me.TransTimeTable_TabPage.Controls.Add(Me.Label6)
        Me.TransTimeTable_TabPage.Controls.Add(Me.Label2)
        Me.TransTimeTable_TabPage.Controls.Add(Me.tbTtt_Name)
        Me.TransTimeTable_TabPage.Controls.Add(Me.dgTimeTableDetail)
        Me.TransTimeTable_TabPage.Controls.Add(Me.lbTtt_UniId)
        Me.TransTimeTable_TabPage.Controls.Add(Me.TransTimeTable_ModifyBTN)
        Me.TransTimeTable_TabPage.Controls.Add(Me.TransTimeTable_AddNewBTN)
        Me.TransTimeTable_TabPage.Controls.Add(Me.TransTimeTable_SaveBTN)
        Me.TransTimeTable_TabPage.Controls.Add(Me.TransTimeTable_DeleteBTN)
        Me.TransTimeTable_TabPage.Controls.Add(Me.TransTimeTable_CancelBTN)
        Me.TransTimeTable_TabPage.Dock = CType(resources.GetObject("TransTimeTable_TabPage.Dock"), System.Windows.Forms.DockStyle)
        Me.TransTimeTable_TabPage.Enabled = CType(resources.GetObject("TransTimeTable_TabPage.Enabled"), Boolean)
        Me.TransTimeTable_TabPage.Font = CType(resources.GetObject("TransTimeTable_TabPage.Font"), System.Drawing.Font)
        Me.TransTimeTable_TabPage.ImageIndex = CType(resources.GetObject("TransTimeTable_TabPage.ImageIndex"), Integer)
        Me.TransTimeTable_TabPage.ImeMode = CType(resources.GetObject("TransTimeTable_TabPage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TransTimeTable_TabPage.Location = CType(resources.GetObject("TransTimeTable_TabPage.Location"), System.Drawing.Point)
        Me.TransTimeTable_TabPage.Name = "TransTimeTable_TabPage"
        Me.TransTimeTable_TabPage.RightToLeft = CType(resources.GetObject("TransTimeTable_TabPage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TransTimeTable_TabPage.Size = CType(resources.GetObject("TransTimeTable_TabPage.Size"), System.Drawing.Size)
        Me.TransTimeTable_TabPage.TabIndex = CType(resources.GetObject("TransTimeTable_TabPage.TabIndex"), Integer)
        Me.TransTimeTable_TabPage.Text = resources.GetString("TransTimeTable_TabPage.Text")
        Me.TransTimeTable_TabPage.ToolTipText = resources.GetString("TransTimeTable_TabPage.ToolTipText")
        Me.TransTimeTable_TabPage.Visible = CType(resources.GetObject("TransTimeTable_TabPage.Visible"), Boolean)
        '
        'tbTransstation_Name
        '
        Me.tbTransstation_Name.AccessibleDescription = resources.GetString("tbTransstation_Name.AccessibleDescription")
        Me.tbTransstation_Name.AccessibleName = resources.GetString("tbTransstation_Name.AccessibleName")
        Me.tbTransstation_Name.Anchor = CType(resources.GetObject("tbTransstation_Name.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tbTransstation_Name.AutoSize = CType(resources.GetObject("tbTransstation_Name.AutoSize"), Boolean)
        Me.tbTransstation_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.tbTransstation_Name.BackgroundImage = CType(resources.GetObject("tbTransstation_Name.BackgroundImage"), System.Drawing.Image)
        Me.tbTransstation_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransTimeTableDetailView, "transstation_Name"))
        Me.tbTransstation_Name.Dock = CType(resources.GetObject("tbTransstation_Name.Dock"), System.Windows.Forms.DockStyle)
        Me.tbTransstation_Name.Enabled = CType(resources.GetObject("tbTransstation_Name.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.tbTransstation_Name, resources.GetString("tbTransstation_Name.Error"))
        Me.tbTransstation_Name.Font = CType(resources.GetObject("tbTransstation_Name.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.tbTransstation_Name, CType(resources.GetObject("tbTransstation_Name.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.tbTransstation_Name, CType(resources.GetObject("tbTransstation_Name.IconPadding"), Integer))
        Me.tbTransstation_Name.ImeMode = CType(resources.GetObject("tbTransstation_Name.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tbTransstation_Name.Location = CType(resources.GetObject("tbTransstation_Name.Location"), System.Drawing.Point)
        Me.tbTransstation_Name.MaxLength = CType(resources.GetObject("tbTransstation_Name.MaxLength"), Integer)
        Me.tbTransstation_Name.Multiline = CType(resources.GetObject("tbTransstation_Name.Multiline"), Boolean)
        Me.tbTransstation_Name.Name = "tbTransstation_Name"
        Me.tbTransstation_Name.PasswordChar = CType(resources.GetObject("tbTransstation_Name.PasswordChar"), Char)

        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
    End Sub

End Class
