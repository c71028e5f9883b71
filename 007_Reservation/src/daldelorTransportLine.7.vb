Partial Public Class daldelorTransportLine
    Inherits CaltaVik.DataForm
#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorTransportLine))
        '
        'n_transstation_country_UniId
        '
        n_transstation_country_UniId.RightToLeft = CType(resources.GetObject("n_transstation_country_UniId.RightToLeft"), System.Windows.Forms.RightToLeft)
        n_transstation_country_UniId.Size = CType(resources.GetObject("n_transstation_country_UniId.Size"), System.Drawing.Size)
        n_transstation_country_UniId.TabIndex = CType(resources.GetObject("n_transstation_country_UniId.TabIndex"), Integer)
        n_transstation_country_UniId.Tag = "INPUT"
        n_transstation_country_UniId.Text = resources.GetString("n_transstation_country_UniId.Text")
        n_transstation_country_UniId.ValueMember = "country_UniId"
        n_transstation_country_UniId.Visible = CType(resources.GetObject("n_transstation_country_UniId.Visible"), Boolean)
        TransStation_CountryView.Table = Me.TransportLineDS.istCountry
        '
        'Label15
        '
        Label15.AccessibleDescription = resources.GetString("Label15.AccessibleDescription")
        Label15.AccessibleName = resources.GetString("Label15.AccessibleName")
        Label15.Anchor = CType(resources.GetObject("Label15.Anchor"), System.Windows.Forms.AnchorStyles)
        Label15.AutoSize = CType(resources.GetObject("Label15.AutoSize"), Boolean)
        Label15.Dock = CType(resources.GetObject("Label15.Dock"), System.Windows.Forms.DockStyle)
        Label15.Enabled = CType(resources.GetObject("Label15.Enabled"), Boolean)
        ErrorProvider.SetError(Label15, resources.GetString("Label15.Error"))
        Label15.Font = CType(resources.GetObject("Label15.Font"), System.Drawing.Font)
        ErrorProvider.SetIconAlignment(Label15, CType(resources.GetObject("Label15.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        ErrorProvider.SetIconPadding(Label15, CType(resources.GetObject("Label15.IconPadding"), Integer))
        Label15.Image = CType(resources.GetObject("Label15.Image"), System.Drawing.Image)
        Label15.ImageAlign = CType(resources.GetObject("Label15.ImageAlign"), System.Drawing.ContentAlignment)
        Label15.ImageIndex = CType(resources.GetObject("Label15.ImageIndex"), Integer)
        Label15.ImeMode = CType(resources.GetObject("Label15.ImeMode"), System.Windows.Forms.ImeMode)
        Label15.Location = CType(resources.GetObject("Label15.Location"), System.Drawing.Point)
        Label15.Name = "Label15"
        Label15.RightToLeft = CType(resources.GetObject("Label15.RightToLeft"), System.Windows.Forms.RightToLeft)
        Label15.Size = CType(resources.GetObject("Label15.Size"), System.Drawing.Size)
        Label15.TabIndex = CType(resources.GetObject("Label15.TabIndex"), Integer)
        Label15.Text = resources.GetString("Label15.Text")
        Label15.TextAlign = CType(resources.GetObject("Label15.TextAlign"), System.Drawing.ContentAlignment)
        Label15.Visible = CType(resources.GetObject("Label15.Visible"), Boolean)
        '
        'n_transstation_city_UniId
        '
        n_transstation_city_UniId.AccessibleDescription = resources.GetString("n_transstation_city_UniId.AccessibleDescription")
        n_transstation_city_UniId.AccessibleName = resources.GetString("n_transstation_city_UniId.AccessibleName")
        n_transstation_city_UniId.Anchor = CType(resources.GetObject("n_transstation_city_UniId.Anchor"), System.Windows.Forms.AnchorStyles)
        n_transstation_city_UniId.BackColor = System.Drawing.SystemColors.Info
        n_transstation_city_UniId.BackgroundImage = CType(resources.GetObject("n_transstation_city_UniId.BackgroundImage"), System.Drawing.Image)
        n_transstation_city_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TransStationView, "transstation_city_UniId"))
        n_transstation_city_UniId.DataSource = Me.TransStation_CityView
        n_transstation_city_UniId.DisplayMember = "city_Name"
        n_transstation_city_UniId.Dock = CType(resources.GetObject("n_transstation_city_UniId.Dock"), System.Windows.Forms.DockStyle)
        n_transstation_city_UniId.Enabled = CType(resources.GetObject("n_transstation_city_UniId.Enabled"), Boolean)
        ErrorProvider.SetError(n_transstation_city_UniId, resources.GetString("n_transstation_city_UniId.Error"))
        n_transstation_city_UniId.Font = CType(resources.GetObject("n_transstation_city_UniId.Font"), System.Drawing.Font)
        ErrorProvider.SetIconAlignment(n_transstation_city_UniId, CType(resources.GetObject("n_transstation_city_UniId.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        ErrorProvider.SetIconPadding(n_transstation_city_UniId, CType(resources.GetObject("n_transstation_city_UniId.IconPadding"), Integer))
        n_transstation_city_UniId.ImeMode = CType(resources.GetObject("n_transstation_city_UniId.ImeMode"), System.Windows.Forms.ImeMode)
        n_transstation_city_UniId.IntegralHeight = CType(resources.GetObject("n_transstation_city_UniId.IntegralHeight"), Boolean)
        n_transstation_city_UniId.ItemHeight = CType(resources.GetObject("n_transstation_city_UniId.ItemHeight"), Integer)
        n_transstation_city_UniId.Location = CType(resources.GetObject("n_transstation_city_UniId.Location"), System.Drawing.Point)
        n_transstation_city_UniId.MaxDropDownItems = CType(resources.GetObject("n_transstation_city_UniId.MaxDropDownItems"), Integer)
        n_transstation_city_UniId.MaxLength = CType(resources.GetObject("n_transstation_city_UniId.MaxLength"), Integer)
        n_transstation_city_UniId.Name = "n_transstation_city_UniId"
        n_transstation_city_UniId.RightToLeft = CType(resources.GetObject("n_transstation_city_UniId.RightToLeft"), System.Windows.Forms.RightToLeft)
        n_transstation_city_UniId.Size = CType(resources.GetObject("n_transstation_city_UniId.Size"), System.Drawing.Size)
        n_transstation_city_UniId.TabIndex = CType(resources.GetObject("n_transstation_city_UniId.TabIndex"), Integer)
        n_transstation_city_UniId.Tag = "INPUT"
        n_transstation_city_UniId.Text = resources.GetString("n_transstation_city_UniId.Text")
        n_transstation_city_UniId.ValueMember = "city_UniId"
        n_transstation_city_UniId.Visible = CType(resources.GetObject("n_transstation_city_UniId.Visible"), Boolean)
        TransStation_CityView.Table = Me.TransportLineDS.istCity
        '
        'Label26
        '
        Label26.AccessibleDescription = resources.GetString("Label26.AccessibleDescription")
        Label26.AccessibleName = resources.GetString("Label26.AccessibleName")
        Label26.Anchor = CType(resources.GetObject("Label26.Anchor"), System.Windows.Forms.AnchorStyles)
        Label26.AutoSize = CType(resources.GetObject("Label26.AutoSize"), Boolean)
        Label26.Dock = CType(resources.GetObject("Label26.Dock"), System.Windows.Forms.DockStyle)
        Label26.Enabled = CType(resources.GetObject("Label26.Enabled"), Boolean)
        ErrorProvider.SetError(Label26, resources.GetString("Label26.Error"))
        Label26.Font = CType(resources.GetObject("Label26.Font"), System.Drawing.Font)
        ErrorProvider.SetIconAlignment(Label26, CType(resources.GetObject("Label26.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        ErrorProvider.SetIconPadding(Label26, CType(resources.GetObject("Label26.IconPadding"), Integer))
        Label26.Image = CType(resources.GetObject("Label26.Image"), System.Drawing.Image)
        Label26.ImageAlign = CType(resources.GetObject("Label26.ImageAlign"), System.Drawing.ContentAlignment)
        Label26.ImageIndex = CType(resources.GetObject("Label26.ImageIndex"), Integer)
        Label26.ImeMode = CType(resources.GetObject("Label26.ImeMode"), System.Windows.Forms.ImeMode)
        Label26.Location = CType(resources.GetObject("Label26.Location"), System.Drawing.Point)
        Label26.Name = "Label26"
        Label26.RightToLeft = CType(resources.GetObject("Label26.RightToLeft"), System.Windows.Forms.RightToLeft)
        Label26.Size = CType(resources.GetObject("Label26.Size"), System.Drawing.Size)
        Label26.TabIndex = CType(resources.GetObject("Label26.TabIndex"), Integer)
        Label26.Text = resources.GetString("Label26.Text")
        Label26.TextAlign = CType(resources.GetObject("Label26.TextAlign"), System.Drawing.ContentAlignment)
        Label26.Visible = CType(resources.GetObject("Label26.Visible"), Boolean)
        '
        'n_transstation_region_UniId
        '
        n_transstation_region_UniId.AccessibleDescription = resources.GetString("n_transstation_region_UniId.AccessibleDescription")
        n_transstation_region_UniId.AccessibleName = resources.GetString("n_transstation_region_UniId.AccessibleName")
        n_transstation_region_UniId.Anchor = CType(resources.GetObject("n_transstation_region_UniId.Anchor"), System.Windows.Forms.AnchorStyles)
        n_transstation_region_UniId.BackColor = System.Drawing.SystemColors.Info
        n_transstation_region_UniId.BackgroundImage = CType(resources.GetObject("n_transstation_region_UniId.BackgroundImage"), System.Drawing.Image)
        n_transstation_region_UniId.DataSource = Me.TransStation_RegionView
        n_transstation_region_UniId.DisplayMember = "region_Name"
        n_transstation_region_UniId.Dock = CType(resources.GetObject("n_transstation_region_UniId.Dock"), System.Windows.Forms.DockStyle)
        n_transstation_region_UniId.Enabled = CType(resources.GetObject("n_transstation_region_UniId.Enabled"), Boolean)
        ErrorProvider.SetError(n_transstation_region_UniId, resources.GetString("n_transstation_region_UniId.Error"))
        n_transstation_region_UniId.Font = CType(resources.GetObject("n_transstation_region_UniId.Font"), System.Drawing.Font)
        ErrorProvider.SetIconAlignment(n_transstation_region_UniId, CType(resources.GetObject("n_transstation_region_UniId.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        ErrorProvider.SetIconPadding(n_transstation_region_UniId, CType(resources.GetObject("n_transstation_region_UniId.IconPadding"), Integer))
        n_transstation_region_UniId.ImeMode = CType(resources.GetObject("n_transstation_region_UniId.ImeMode"), System.Windows.Forms.ImeMode)
        n_transstation_region_UniId.IntegralHeight = CType(resources.GetObject("n_transstation_region_UniId.IntegralHeight"), Boolean)
        n_transstation_region_UniId.ItemHeight = CType(resources.GetObject("n_transstation_region_UniId.ItemHeight"), Integer)
        n_transstation_region_UniId.Location = CType(resources.GetObject("n_transstation_region_UniId.Location"), System.Drawing.Point)
        n_transstation_region_UniId.MaxDropDownItems = CType(resources.GetObject("n_transstation_region_UniId.MaxDropDownItems"), Integer)
        n_transstation_region_UniId.MaxLength = CType(resources.GetObject("n_transstation_region_UniId.MaxLength"), Integer)
        n_transstation_region_UniId.Name = "n_transstation_region_UniId"
        n_transstation_region_UniId.RightToLeft = CType(resources.GetObject("n_transstation_region_UniId.RightToLeft"), System.Windows.Forms.RightToLeft)
        n_transstation_region_UniId.Size = CType(resources.GetObject("n_transstation_region_UniId.Size"), System.Drawing.Size)
        n_transstation_region_UniId.TabIndex = CType(resources.GetObject("n_transstation_region_UniId.TabIndex"), Integer)
        n_transstation_region_UniId.Tag = "INPUT"
        n_transstation_region_UniId.Text = resources.GetString("n_transstation_region_UniId.Text")
        n_transstation_region_UniId.ValueMember = "region_UniId"
        n_transstation_region_UniId.Visible = CType(resources.GetObject("n_transstation_region_UniId.Visible"), Boolean)
        TransStation_RegionView.Table = Me.TransportLineDS.istRegion
        '
        'Label27
        '
        Label27.AccessibleDescription = resources.GetString("Label27.AccessibleDescription")
        Label27.AccessibleName = resources.GetString("Label27.AccessibleName")
        Label27.Anchor = CType(resources.GetObject("Label27.Anchor"), System.Windows.Forms.AnchorStyles)
        Label27.AutoSize = CType(resources.GetObject("Label27.AutoSize"), Boolean)
        Label27.Dock = CType(resources.GetObject("Label27.Dock"), System.Windows.Forms.DockStyle)
        Label27.Enabled = CType(resources.GetObject("Label27.Enabled"), Boolean)
        ErrorProvider.SetError(Label27, resources.GetString("Label27.Error"))
        Label27.Font = CType(resources.GetObject("Label27.Font"), System.Drawing.Font)
        ErrorProvider.SetIconAlignment(Label27, CType(resources.GetObject("Label27.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        ErrorProvider.SetIconPadding(Label27, CType(resources.GetObject("Label27.IconPadding"), Integer))
        Label27.Image = CType(resources.GetObject("Label27.Image"), System.Drawing.Image)
        Label27.ImageAlign = CType(resources.GetObject("Label27.ImageAlign"), System.Drawing.ContentAlignment)
        Label27.ImageIndex = CType(resources.GetObject("Label27.ImageIndex"), Integer)
        Label27.ImeMode = CType(resources.GetObject("Label27.ImeMode"), System.Windows.Forms.ImeMode)
        Label27.Location = CType(resources.GetObject("Label27.Location"), System.Drawing.Point)
        Label27.Name = "Label27"
        Label27.RightToLeft = CType(resources.GetObject("Label27.RightToLeft"), System.Windows.Forms.RightToLeft)
        Label27.Size = CType(resources.GetObject("Label27.Size"), System.Drawing.Size)
        Label27.TabIndex = CType(resources.GetObject("Label27.TabIndex"), Integer)
        Label27.Text = resources.GetString("Label27.Text")
        Label27.TextAlign = CType(resources.GetObject("Label27.TextAlign"), System.Drawing.ContentAlignment)
        Label27.Visible = CType(resources.GetObject("Label27.Visible"), Boolean)
        '
        'Label28
        '
        Label28.AccessibleDescription = resources.GetString("Label28.AccessibleDescription")
        Label28.AccessibleName = resources.GetString("Label28.AccessibleName")
        Label28.Anchor = CType(resources.GetObject("Label28.Anchor"), System.Windows.Forms.AnchorStyles)
        Label28.AutoSize = CType(resources.GetObject("Label28.AutoSize"), Boolean)
        Label28.Dock = CType(resources.GetObject("Label28.Dock"), System.Windows.Forms.DockStyle)
        Label28.Enabled = CType(resources.GetObject("Label28.Enabled"), Boolean)
        ErrorProvider.SetError(Label28, resources.GetString("Label28.Error"))
        Label28.Font = CType(resources.GetObject("Label28.Font"), System.Drawing.Font)
        ErrorProvider.SetIconAlignment(Label28, CType(resources.GetObject("Label28.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        ErrorProvider.SetIconPadding(Label28, CType(resources.GetObject("Label28.IconPadding"), Integer))
        Label28.Image = CType(resources.GetObject("Label28.Image"), System.Drawing.Image)
        Label28.ImageAlign = CType(resources.GetObject("Label28.ImageAlign"), System.Drawing.ContentAlignment)
        Label28.ImageIndex = CType(resources.GetObject("Label28.ImageIndex"), Integer)
        Label28.ImeMode = CType(resources.GetObject("Label28.ImeMode"), System.Windows.Forms.ImeMode)
        Label28.Location = CType(resources.GetObject("Label28.Location"), System.Drawing.Point)
        Label28.Name = "Label28"
        Label28.RightToLeft = CType(resources.GetObject("Label28.RightToLeft"), System.Windows.Forms.RightToLeft)
        Label28.Size = CType(resources.GetObject("Label28.Size"), System.Drawing.Size)
        Label28.TabIndex = CType(resources.GetObject("Label28.TabIndex"), Integer)
        Label28.Text = resources.GetString("Label28.Text")
        Label28.TextAlign = CType(resources.GetObject("Label28.TextAlign"), System.Drawing.ContentAlignment)
        Label28.Visible = CType(resources.GetObject("Label28.Visible"), Boolean)
        '
        'c_transstation_Name
        '
        c_transstation_Name.AccessibleDescription = resources.GetString("c_transstation_Name.AccessibleDescription")
        c_transstation_Name.AccessibleName = resources.GetString("c_transstation_Name.AccessibleName")
        c_transstation_Name.Anchor = CType(resources.GetObject("c_transstation_Name.Anchor"), System.Windows.Forms.AnchorStyles)
        c_transstation_Name.AutoSize = CType(resources.GetObject("c_transstation_Name.AutoSize"), Boolean)
        c_transstation_Name.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        c_transstation_Name.BackgroundImage = CType(resources.GetObject("c_transstation_Name.BackgroundImage"), System.Drawing.Image)
        c_transstation_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransStationView, "transstation_Name"))
        c_transstation_Name.Dock = CType(resources.GetObject("c_transstation_Name.Dock"), System.Windows.Forms.DockStyle)
        c_transstation_Name.Enabled = CType(resources.GetObject("c_transstation_Name.Enabled"), Boolean)
        ErrorProvider.SetError(c_transstation_Name, resources.GetString("c_transstation_Name.Error"))
        c_transstation_Name.Font = CType(resources.GetObject("c_transstation_Name.Font"), System.Drawing.Font)
        ErrorProvider.SetIconAlignment(c_transstation_Name, CType(resources.GetObject("c_transstation_Name.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        ErrorProvider.SetIconPadding(c_transstation_Name, CType(resources.GetObject("c_transstation_Name.IconPadding"), Integer))
        c_transstation_Name.ImeMode = CType(resources.GetObject("c_transstation_Name.ImeMode"), System.Windows.Forms.ImeMode)
        c_transstation_Name.Location = CType(resources.GetObject("c_transstation_Name.Location"), System.Drawing.Point)
        c_transstation_Name.MaxLength = CType(resources.GetObject("c_transstation_Name.MaxLength"), Integer)
        c_transstation_Name.Multiline = CType(resources.GetObject("c_transstation_Name.Multiline"), Boolean)
        c_transstation_Name.Name = "c_transstation_Name"
        c_transstation_Name.PasswordChar = CType(resources.GetObject("c_transstation_Name.PasswordChar"), Char)
        c_transstation_Name.RightToLeft = CType(resources.GetObject("c_transstation_Name.RightToLeft"), System.Windows.Forms.RightToLeft)
        c_transstation_Name.ScrollBars = CType(resources.GetObject("c_transstation_Name.ScrollBars"), System.Windows.Forms.ScrollBars)
        c_transstation_Name.Size = CType(resources.GetObject("c_transstation_Name.Size"), System.Drawing.Size)
        c_transstation_Name.TabIndex = CType(resources.GetObject("c_transstation_Name.TabIndex"), Integer)
        c_transstation_Name.Tag = "INPUT"
        c_transstation_Name.Text = resources.GetString("c_transstation_Name.Text")
        c_transstation_Name.TextAlign = CType(resources.GetObject("c_transstation_Name.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        c_transstation_Name.Visible = CType(resources.GetObject("c_transstation_Name.Visible"), Boolean)
        c_transstation_Name.WordWrap = CType(resources.GetObject("c_transstation_Name.WordWrap"), Boolean)
        '
        'TransStationGrid
        '
        TransStationGrid.AccessibleDescription = resources.GetString("TransStationGrid.AccessibleDescription")
        TransStationGrid.AccessibleName = resources.GetString("TransStationGrid.AccessibleName")
        TransStationGrid.AllowNavigation = False
        TransStationGrid.AllowSorting = False
        TransStationGrid.Anchor = CType(resources.GetObject("TransStationGrid.Anchor"), System.Windows.Forms.AnchorStyles)
        TransStationGrid.BackgroundImage = CType(resources.GetObject("TransStationGrid.BackgroundImage"), System.Drawing.Image)
        TransStationGrid.CaptionFont = CType(resources.GetObject("TransStationGrid.CaptionFont"), System.Drawing.Font)
        TransStationGrid.CaptionForeColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        TransStationGrid.CaptionText = resources.GetString("TransStationGrid.CaptionText")
        TransStationGrid.CaptionVisible = False
        TransStationGrid.DataMember = ""
        TransStationGrid.DataSource = Me.TransStationView
        TransStationGrid.Dock = CType(resources.GetObject("TransStationGrid.Dock"), System.Windows.Forms.DockStyle)
        TransStationGrid.Enabled = CType(resources.GetObject("TransStationGrid.Enabled"), Boolean)
        ErrorProvider.SetError(TransStationGrid, resources.GetString("TransStationGrid.Error"))
        TransStationGrid.Font = CType(resources.GetObject("TransStationGrid.Font"), System.Drawing.Font)
        TransStationGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        ErrorProvider.SetIconAlignment(TransStationGrid, CType(resources.GetObject("TransStationGrid.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        ErrorProvider.SetIconPadding(TransStationGrid, CType(resources.GetObject("TransStationGrid.IconPadding"), Integer))
        TransStationGrid.ImeMode = CType(resources.GetObject("TransStationGrid.ImeMode"), System.Windows.Forms.ImeMode)
        TransStationGrid.Location = CType(resources.GetObject("TransStationGrid.Location"), System.Drawing.Point)
        TransStationGrid.Name = "TransStationGrid"
        TransStationGrid.PreferredColumnWidth = 100
        TransStationGrid.ReadOnly = True
        TransStationGrid.RightToLeft = CType(resources.GetObject("TransStationGrid.RightToLeft"), System.Windows.Forms.RightToLeft)
        TransStationGrid.RowHeaderWidth = 15
        TransStationGrid.Size = CType(resources.GetObject("TransStationGrid.Size"), System.Drawing.Size)
        TransStationGrid.TabIndex = CType(resources.GetObject("TransStationGrid.TabIndex"), Integer)
        TransStationGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        TransStationGrid.Tag = "CONTROL"
        TransStationGrid.Visible = CType(resources.GetObject("TransStationGrid.Visible"), Boolean)
        '
        'DataGridTableStyle1
        '
        DataGridTableStyle1.AllowSorting = False
        DataGridTableStyle1.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        DataGridTableStyle1.DataGrid = Me.TransStationGrid
        DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn11, Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn6, Me.DataGridTextBoxColumn5, Me.DataGridTextBoxColumn4})
        DataGridTableStyle1.HeaderFont = CType(resources.GetObject("DataGridTableStyle1.HeaderFont"), System.Drawing.Font)
        DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        DataGridTableStyle1.MappingName = "istTransportStation"
        DataGridTableStyle1.PreferredColumnWidth = CType(resources.GetObject("DataGridTableStyle1.PreferredColumnWidth"), Integer)
        DataGridTableStyle1.PreferredRowHeight = CType(resources.GetObject("DataGridTableStyle1.PreferredRowHeight"), Integer)
        DataGridTableStyle1.ReadOnly = True
        DataGridTableStyle1.RowHeaderWidth = CType(resources.GetObject("DataGridTableStyle1.RowHeaderWidth"), Integer)
        '
        'DataGridTextBoxColumn11
        '
        DataGridTextBoxColumn11.Alignment = CType(resources.GetObject("DataGridTextBoxColumn11.Alignment"), System.Windows.Forms.HorizontalAlignment)
        DataGridTextBoxColumn11.Format = "00"
        DataGridTextBoxColumn11.FormatInfo = Nothing
        DataGridTextBoxColumn11.HeaderText = resources.GetString("DataGridTextBoxColumn11.HeaderText")
        DataGridTextBoxColumn11.MappingName = resources.GetString("DataGridTextBoxColumn11.MappingName")
        DataGridTextBoxColumn11.NullText = resources.GetString("DataGridTextBoxColumn11.NullText")
        DataGridTextBoxColumn11.ReadOnly = True
        DataGridTextBoxColumn11.Width = CType(resources.GetObject("DataGridTextBoxColumn11.Width"), Integer)
        '
        'DataGridTextBoxColumn1
        '
        DataGridTextBoxColumn1.Alignment = CType(resources.GetObject("DataGridTextBoxColumn1.Alignment"), System.Windows.Forms.HorizontalAlignment)
        DataGridTextBoxColumn1.Format = ""
        DataGridTextBoxColumn1.FormatInfo = Nothing
        DataGridTextBoxColumn1.HeaderText = resources.GetString("DataGridTextBoxColumn1.HeaderText")
        DataGridTextBoxColumn1.MappingName = resources.GetString("DataGridTextBoxColumn1.MappingName")
        DataGridTextBoxColumn1.NullText = resources.GetString("DataGridTextBoxColumn1.NullText")
        DataGridTextBoxColumn1.ReadOnly = True
        DataGridTextBoxColumn1.Width = CType(resources.GetObject("DataGridTextBoxColumn1.Width"), Integer)
        '
        'DataGridTextBoxColumn6
        '
        DataGridTextBoxColumn6.Alignment = CType(resources.GetObject("DataGridTextBoxColumn6.Alignment"), System.Windows.Forms.HorizontalAlignment)
        DataGridTextBoxColumn6.Format = ""
        DataGridTextBoxColumn6.FormatInfo = Nothing
        DataGridTextBoxColumn6.HeaderText = resources.GetString("DataGridTextBoxColumn6.HeaderText")
        DataGridTextBoxColumn6.MappingName = resources.GetString("DataGridTextBoxColumn6.MappingName")
        DataGridTextBoxColumn6.NullText = resources.GetString("DataGridTextBoxColumn6.NullText")
        DataGridTextBoxColumn6.Width = CType(resources.GetObject("DataGridTextBoxColumn6.Width"), Integer)
        '
        'DataGridTextBoxColumn5
        '
        DataGridTextBoxColumn5.Alignment = CType(resources.GetObject("DataGridTextBoxColumn5.Alignment"), System.Windows.Forms.HorizontalAlignment)
        DataGridTextBoxColumn5.Format = ""
        DataGridTextBoxColumn5.FormatInfo = Nothing
        DataGridTextBoxColumn5.HeaderText = resources.GetString("DataGridTextBoxColumn5.HeaderText")
        DataGridTextBoxColumn5.MappingName = resources.GetString("DataGridTextBoxColumn5.MappingName")
        DataGridTextBoxColumn5.NullText = resources.GetString("DataGridTextBoxColumn5.NullText")
        DataGridTextBoxColumn5.Width = CType(resources.GetObject("DataGridTextBoxColumn5.Width"), Integer)
        '
        'DataGridTextBoxColumn4
        '
        DataGridTextBoxColumn4.Alignment = CType(resources.GetObject("DataGridTextBoxColumn4.Alignment"), System.Windows.Forms.HorizontalAlignment)
        DataGridTextBoxColumn4.Format = "HH:mm"
        DataGridTextBoxColumn4.FormatInfo = Nothing
        DataGridTextBoxColumn4.HeaderText = resources.GetString("DataGridTextBoxColumn4.HeaderText")
        DataGridTextBoxColumn4.MappingName = resources.GetString("DataGridTextBoxColumn4.MappingName")
        DataGridTextBoxColumn4.NullText = resources.GetString("DataGridTextBoxColumn4.NullText")
        DataGridTextBoxColumn4.ReadOnly = True
        DataGridTextBoxColumn4.Width = CType(resources.GetObject("DataGridTextBoxColumn4.Width"), Integer)
        '
        'TransStation_DeleteBTN
        '
        TransStation_DeleteBTN.AccessibleDescription = resources.GetString("TransStation_DeleteBTN.AccessibleDescription")
        TransStation_DeleteBTN.AccessibleName = resources.GetString("TransStation_DeleteBTN.AccessibleName")
        TransStation_DeleteBTN.Anchor = CType(resources.GetObject("TransStation_DeleteBTN.Anchor"), System.Windows.Forms.AnchorStyles)
        TransStation_DeleteBTN.BackgroundImage = CType(resources.GetObject("TransStation_DeleteBTN.BackgroundImage"), System.Drawing.Image)
        TransStation_DeleteBTN.Dock = CType(resources.GetObject("TransStation_DeleteBTN.Dock"), System.Windows.Forms.DockStyle)
        TransStation_DeleteBTN.Enabled = CType(resources.GetObject("TransStation_DeleteBTN.Enabled"), Boolean)
        ErrorProvider.SetError(TransStation_DeleteBTN, resources.GetString("TransStation_DeleteBTN.Error"))
        TransStation_DeleteBTN.FlatStyle = CType(resources.GetObject("TransStation_DeleteBTN.FlatStyle"), System.Windows.Forms.FlatStyle)
        TransStation_DeleteBTN.Font = CType(resources.GetObject("TransStation_DeleteBTN.Font"), System.Drawing.Font)
        ErrorProvider.SetIconAlignment(TransStation_DeleteBTN, CType(resources.GetObject("TransStation_DeleteBTN.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        ErrorProvider.SetIconPadding(TransStation_DeleteBTN, CType(resources.GetObject("TransStation_DeleteBTN.IconPadding"), Integer))
        TransStation_DeleteBTN.Image = CType(resources.GetObject("TransStation_DeleteBTN.Image"), System.Drawing.Image)
        TransStation_DeleteBTN.ImageAlign = CType(resources.GetObject("TransStation_DeleteBTN.ImageAlign"), System.Drawing.ContentAlignment)
        TransStation_DeleteBTN.ImageIndex = CType(resources.GetObject("TransStation_DeleteBTN.ImageIndex"), Integer)
        TransStation_DeleteBTN.ImageList = Me.ImageList
        TransStation_DeleteBTN.ImeMode = CType(resources.GetObject("TransStation_DeleteBTN.ImeMode"), System.Windows.Forms.ImeMode)
        TransStation_DeleteBTN.Location = CType(resources.GetObject("TransStation_DeleteBTN.Location"), System.Drawing.Point)
        TransStation_DeleteBTN.Name = "TransStation_DeleteBTN"
        TransStation_DeleteBTN.RightToLeft = CType(resources.GetObject("TransStation_DeleteBTN.RightToLeft"), System.Windows.Forms.RightToLeft)
        TransStation_DeleteBTN.Size = CType(resources.GetObject("TransStation_DeleteBTN.Size"), System.Drawing.Size)
        TransStation_DeleteBTN.TabIndex = CType(resources.GetObject("TransStation_DeleteBTN.TabIndex"), Integer)
        TransStation_DeleteBTN.Tag = ""
        TransStation_DeleteBTN.Text = resources.GetString("TransStation_DeleteBTN.Text")
        TransStation_DeleteBTN.TextAlign = CType(resources.GetObject("TransStation_DeleteBTN.TextAlign"), System.Drawing.ContentAlignment)
        TransStation_DeleteBTN.Visible = CType(resources.GetObject("TransStation_DeleteBTN.Visible"), Boolean)
        '
        'TransStation_CancelBTN
        '
        TransStation_CancelBTN.AccessibleDescription = resources.GetString("TransStation_CancelBTN.AccessibleDescription")
        TransStation_CancelBTN.AccessibleName = resources.GetString("TransStation_CancelBTN.AccessibleName")
        TransStation_CancelBTN.Anchor = CType(resources.GetObject("TransStation_CancelBTN.Anchor"), System.Windows.Forms.AnchorStyles)
        TransStation_CancelBTN.BackgroundImage = CType(resources.GetObject("TransStation_CancelBTN.BackgroundImage"), System.Drawing.Image)
        TransStation_CancelBTN.Dock = CType(resources.GetObject("TransStation_CancelBTN.Dock"), System.Windows.Forms.DockStyle)
        TransStation_CancelBTN.Enabled = CType(resources.GetObject("TransStation_CancelBTN.Enabled"), Boolean)
        ErrorProvider.SetError(TransStation_CancelBTN, resources.GetString("TransStation_CancelBTN.Error"))
        TransStation_CancelBTN.FlatStyle = CType(resources.GetObject("TransStation_CancelBTN.FlatStyle"), System.Windows.Forms.FlatStyle)
        TransStation_CancelBTN.Font = CType(resources.GetObject("TransStation_CancelBTN.Font"), System.Drawing.Font)
        ErrorProvider.SetIconAlignment(TransStation_CancelBTN, CType(resources.GetObject("TransStation_CancelBTN.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        ErrorProvider.SetIconPadding(TransStation_CancelBTN, CType(resources.GetObject("TransStation_CancelBTN.IconPadding"), Integer))
        TransStation_CancelBTN.Image = CType(resources.GetObject("TransStation_CancelBTN.Image"), System.Drawing.Image)
        TransStation_CancelBTN.ImageAlign = CType(resources.GetObject("TransStation_CancelBTN.ImageAlign"), System.Drawing.ContentAlignment)
        TransStation_CancelBTN.ImageIndex = CType(resources.GetObject("TransStation_CancelBTN.ImageIndex"), Integer)
        TransStation_CancelBTN.ImageList = Me.ImageList
        TransStation_CancelBTN.ImeMode = CType(resources.GetObject("TransStation_CancelBTN.ImeMode"), System.Windows.Forms.ImeMode)
        TransStation_CancelBTN.Location = CType(resources.GetObject("TransStation_CancelBTN.Location"), System.Drawing.Point)
        TransStation_CancelBTN.Name = "TransStation_CancelBTN"
        TransStation_CancelBTN.RightToLeft = CType(resources.GetObject("TransStation_CancelBTN.RightToLeft"), System.Windows.Forms.RightToLeft)
        TransStation_CancelBTN.Size = CType(resources.GetObject("TransStation_CancelBTN.Size"), System.Drawing.Size)
        TransStation_CancelBTN.TabIndex = CType(resources.GetObject("TransStation_CancelBTN.TabIndex"), Integer)
        TransStation_CancelBTN.Tag = ""
        TransStation_CancelBTN.Text = resources.GetString("TransStation_CancelBTN.Text")
        TransStation_CancelBTN.TextAlign = CType(resources.GetObject("TransStation_CancelBTN.TextAlign"), System.Drawing.ContentAlignment)
        TransStation_CancelBTN.Visible = CType(resources.GetObject("TransStation_CancelBTN.Visible"), Boolean)
        '
        'TransCont_TabPage
        '
        TransCont_TabPage.AccessibleDescription = resources.GetString("TransCont_TabPage.AccessibleDescription")
        TransCont_TabPage.AccessibleName = resources.GetString("TransCont_TabPage.AccessibleName")
        TransCont_TabPage.Anchor = CType(resources.GetObject("TransCont_TabPage.Anchor"), System.Windows.Forms.AnchorStyles)
        TransCont_TabPage.AutoScroll = CType(resources.GetObject("TransCont_TabPage.AutoScroll"), Boolean)
        TransCont_TabPage.AutoScrollMargin = CType(resources.GetObject("TransCont_TabPage.AutoScrollMargin"), System.Drawing.Size)
        TransCont_TabPage.AutoScrollMinSize = CType(resources.GetObject("TransCont_TabPage.AutoScrollMinSize"), System.Drawing.Size)
        TransCont_TabPage.BackgroundImage = CType(resources.GetObject("TransCont_TabPage.BackgroundImage"), System.Drawing.Image)
        TransCont_TabPage.Controls.Add(Me.GroupBox2)
        TransCont_TabPage.Controls.Add(Me.transcont_Active)
        TransCont_TabPage.Controls.Add(Me.GroupBox6)
        TransCont_TabPage.Controls.Add(Me.GroupBox5)
        TransCont_TabPage.Controls.Add(Me.GroupBox4)
        TransCont_TabPage.Controls.Add(Me.TransCont_MultipleBTN)
        TransCont_TabPage.Controls.Add(Me.TransCont_ModifyBTN)
        TransCont_TabPage.Controls.Add(Me.TransCont_AddNewBTN)
        TransCont_TabPage.Controls.Add(Me.TransCont_SaveBTN)
        TransCont_TabPage.Controls.Add(Me.TransContGrid)
        TransCont_TabPage.Controls.Add(Me.TransCont_DeleteBTN)
        TransCont_TabPage.Controls.Add(Me.TransCont_CancelBTN)
        TransCont_TabPage.Dock = CType(resources.GetObject("TransCont_TabPage.Dock"), System.Windows.Forms.DockStyle)
        TransCont_TabPage.Enabled = CType(resources.GetObject("TransCont_TabPage.Enabled"), Boolean)
        TransCont_TabPage.Font = CType(resources.GetObject("TransCont_TabPage.Font"), System.Drawing.Font)
        TransCont_TabPage.ImageIndex = CType(resources.GetObject("TransCont_TabPage.ImageIndex"), Integer)
        TransCont_TabPage.ImeMode = CType(resources.GetObject("TransCont_TabPage.ImeMode"), System.Windows.Forms.ImeMode)
        TransCont_TabPage.Location = CType(resources.GetObject("TransCont_TabPage.Location"), System.Drawing.Point)
        TransCont_TabPage.Name = "TransCont_TabPage"
        TransCont_TabPage.RightToLeft = CType(resources.GetObject("TransCont_TabPage.RightToLeft"), System.Windows.Forms.RightToLeft)
        TransCont_TabPage.Size = CType(resources.GetObject("TransCont_TabPage.Size"), System.Drawing.Size)
        TransCont_TabPage.TabIndex = CType(resources.GetObject("TransCont_TabPage.TabIndex"), Integer)
        TransCont_TabPage.Text = resources.GetString("TransCont_TabPage.Text")
        TransCont_TabPage.ToolTipText = resources.GetString("TransCont_TabPage.ToolTipText")
        TransCont_TabPage.Visible = CType(resources.GetObject("TransCont_TabPage.Visible"), Boolean)
        '
        'GroupBox2
        '
        GroupBox2.AccessibleDescription = resources.GetString("GroupBox2.AccessibleDescription")
        GroupBox2.AccessibleName = resources.GetString("GroupBox2.AccessibleName")
        GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        GroupBox2.Controls.Add(Me.cbTtt_UniId)
        GroupBox2.Dock = CType(resources.GetObject("GroupBox2.Dock"), System.Windows.Forms.DockStyle)
        GroupBox2.Enabled = CType(resources.GetObject("GroupBox2.Enabled"), Boolean)
        ErrorProvider.SetError(GroupBox2, resources.GetString("GroupBox2.Error"))
        GroupBox2.Font = CType(resources.GetObject("GroupBox2.Font"), System.Drawing.Font)
        ErrorProvider.SetIconAlignment(GroupBox2, CType(resources.GetObject("GroupBox2.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        ErrorProvider.SetIconPadding(GroupBox2, CType(resources.GetObject("GroupBox2.IconPadding"), Integer))
        GroupBox2.ImeMode = CType(resources.GetObject("GroupBox2.ImeMode"), System.Windows.Forms.ImeMode)
        GroupBox2.Location = CType(resources.GetObject("GroupBox2.Location"), System.Drawing.Point)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.RightToLeft = CType(resources.GetObject("GroupBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        GroupBox2.Size = CType(resources.GetObject("GroupBox2.Size"), System.Drawing.Size)
        GroupBox2.TabIndex = CType(resources.GetObject("GroupBox2.TabIndex"), Integer)
        GroupBox2.TabStop = False
        GroupBox2.Tag = "CONTAINER"
        GroupBox2.Text = resources.GetString("GroupBox2.Text")
        GroupBox2.Visible = CType(resources.GetObject("GroupBox2.Visible"), Boolean)
        '
        'cbTtt_UniId
        '
        cbTtt_UniId.AccessibleDescription = resources.GetString("cbTtt_UniId.AccessibleDescription")
        cbTtt_UniId.AccessibleName = resources.GetString("cbTtt_UniId.AccessibleName")
        cbTtt_UniId.Anchor = CType(resources.GetObject("cbTtt_UniId.Anchor"), System.Windows.Forms.AnchorStyles)
        cbTtt_UniId.BackColor = System.Drawing.SystemColors.Info
        cbTtt_UniId.BackgroundImage = CType(resources.GetObject("cbTtt_UniId.BackgroundImage"), System.Drawing.Image)
        cbTtt_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TransContView, "transcont_ttt_UniId"))
        cbTtt_UniId.DataSource = Me.TransTimeTableView2
        cbTtt_UniId.DisplayMember = "ttt_Name"
    End Sub

#End Region

End Class
