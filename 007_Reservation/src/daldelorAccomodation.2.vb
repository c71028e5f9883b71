Imports C1.Win.C1Input
Imports C1.Win.C1Command
Imports Base.Service
Imports Base.Page
Imports Base.Validate
Imports System.Resources
Imports Base.Resources
Imports C1.Win.C1List

Partial Public Class daldelorAccomodation
    Inherits CaltaVik.DataForm

#Region " Control-ok inicializalasa - InitializeComponent utan"
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim resources As ResourceManager = New ResourceManager(GetType(daldelorAccomodation))

        '
        'c_accom_PostCode
        '
        Me.c_accom_PostCode.ImeMode = CType(resources.GetObject("c_accom_PostCode.ImeMode"), System.Windows.Forms.ImeMode)
        Me.c_accom_PostCode.Location = CType(resources.GetObject("c_accom_PostCode.Location"), System.Drawing.Point)
        Me.c_accom_PostCode.MaxLength = CType(resources.GetObject("c_accom_PostCode.MaxLength"), Integer)
        Me.c_accom_PostCode.Multiline = CType(resources.GetObject("c_accom_PostCode.Multiline"), Boolean)
        Me.c_accom_PostCode.Name = "c_accom_PostCode"
        Me.c_accom_PostCode.PasswordChar = CType(resources.GetObject("c_accom_PostCode.PasswordChar"), Char)
        Me.c_accom_PostCode.RightToLeft = CType(resources.GetObject("c_accom_PostCode.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.c_accom_PostCode.ScrollBars = CType(resources.GetObject("c_accom_PostCode.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.c_accom_PostCode.Size = CType(resources.GetObject("c_accom_PostCode.Size"), System.Drawing.Size)
        Me.c_accom_PostCode.TabIndex = CType(resources.GetObject("c_accom_PostCode.TabIndex"), Integer)
        Me.c_accom_PostCode.Tag = "INPUT"
        Me.c_accom_PostCode.Text = resources.GetString("c_accom_PostCode.Text")
        Me.c_accom_PostCode.TextAlign = CType(resources.GetObject("c_accom_PostCode.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.c_accom_PostCode.Visible = CType(resources.GetObject("c_accom_PostCode.Visible"), Boolean)
        Me.c_accom_PostCode.WordWrap = CType(resources.GetObject("c_accom_PostCode.WordWrap"), Boolean)
        '
        'Label13
        '
        Me.Label13.AccessibleDescription = resources.GetString("Label13.AccessibleDescription")
        Me.Label13.AccessibleName = resources.GetString("Label13.AccessibleName")
        Me.Label13.Anchor = CType(resources.GetObject("Label13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = CType(resources.GetObject("Label13.AutoSize"), Boolean)
        Me.Label13.Dock = CType(resources.GetObject("Label13.Dock"), System.Windows.Forms.DockStyle)
        Me.Label13.Enabled = CType(resources.GetObject("Label13.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label13, resources.GetString("Label13.Error"))
        Me.Label13.Font = CType(resources.GetObject("Label13.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label13, CType(resources.GetObject("Label13.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label13, CType(resources.GetObject("Label13.IconPadding"), Integer))
        Me.Label13.Image = CType(resources.GetObject("Label13.Image"), System.Drawing.Image)
        Me.Label13.ImageAlign = CType(resources.GetObject("Label13.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label13.ImageIndex = CType(resources.GetObject("Label13.ImageIndex"), Integer)
        Me.Label13.ImeMode = CType(resources.GetObject("Label13.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label13.Location = CType(resources.GetObject("Label13.Location"), System.Drawing.Point)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = CType(resources.GetObject("Label13.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label13.Size = CType(resources.GetObject("Label13.Size"), System.Drawing.Size)
        Me.Label13.TabIndex = CType(resources.GetObject("Label13.TabIndex"), Integer)
        Me.Label13.Text = resources.GetString("Label13.Text")
        Me.Label13.TextAlign = CType(resources.GetObject("Label13.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label13.Visible = CType(resources.GetObject("Label13.Visible"), Boolean)
        '
        'n_accom_cont_UniId
        '
        Me.n_accom_cont_UniId.AccessibleDescription = resources.GetString("n_accom_cont_UniId.AccessibleDescription")
        Me.n_accom_cont_UniId.AccessibleName = resources.GetString("n_accom_cont_UniId.AccessibleName")
        Me.n_accom_cont_UniId.Anchor = CType(resources.GetObject("n_accom_cont_UniId.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.n_accom_cont_UniId.BackColor = System.Drawing.SystemColors.Info
        Me.n_accom_cont_UniId.BackgroundImage = CType(resources.GetObject("n_accom_cont_UniId.BackgroundImage"), System.Drawing.Image)
        Me.n_accom_cont_UniId.DataSource = Me.AccomodationDS.istContinent
        Me.n_accom_cont_UniId.DisplayMember = "cont_Name"
        Me.n_accom_cont_UniId.Dock = CType(resources.GetObject("n_accom_cont_UniId.Dock"), System.Windows.Forms.DockStyle)
        Me.n_accom_cont_UniId.Enabled = CType(resources.GetObject("n_accom_cont_UniId.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.n_accom_cont_UniId, resources.GetString("n_accom_cont_UniId.Error"))
        Me.n_accom_cont_UniId.Font = CType(resources.GetObject("n_accom_cont_UniId.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.n_accom_cont_UniId, CType(resources.GetObject("n_accom_cont_UniId.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.n_accom_cont_UniId, CType(resources.GetObject("n_accom_cont_UniId.IconPadding"), Integer))
        Me.n_accom_cont_UniId.ImeMode = CType(resources.GetObject("n_accom_cont_UniId.ImeMode"), System.Windows.Forms.ImeMode)
        Me.n_accom_cont_UniId.IntegralHeight = CType(resources.GetObject("n_accom_cont_UniId.IntegralHeight"), Boolean)
        Me.n_accom_cont_UniId.ItemHeight = CType(resources.GetObject("n_accom_cont_UniId.ItemHeight"), Integer)
        Me.n_accom_cont_UniId.Location = CType(resources.GetObject("n_accom_cont_UniId.Location"), System.Drawing.Point)
        Me.n_accom_cont_UniId.MaxDropDownItems = CType(resources.GetObject("n_accom_cont_UniId.MaxDropDownItems"), Integer)
        Me.n_accom_cont_UniId.MaxLength = CType(resources.GetObject("n_accom_cont_UniId.MaxLength"), Integer)
        Me.n_accom_cont_UniId.Name = "n_accom_cont_UniId"
        Me.n_accom_cont_UniId.RightToLeft = CType(resources.GetObject("n_accom_cont_UniId.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.n_accom_cont_UniId.Size = CType(resources.GetObject("n_accom_cont_UniId.Size"), System.Drawing.Size)
        Me.n_accom_cont_UniId.TabIndex = CType(resources.GetObject("n_accom_cont_UniId.TabIndex"), Integer)
        Me.n_accom_cont_UniId.Tag = "INPUT"
        Me.n_accom_cont_UniId.Text = resources.GetString("n_accom_cont_UniId.Text")
        Me.n_accom_cont_UniId.ValueMember = "cont_UniId"
        Me.n_accom_cont_UniId.Visible = CType(resources.GetObject("n_accom_cont_UniId.Visible"), Boolean)
        '
        'AccomodationDS
        '
        Me.AccomodationDS.DataSetName = "AccomodationDS"
        Me.AccomodationDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = resources.GetString("Label12.AccessibleDescription")
        Me.Label12.AccessibleName = resources.GetString("Label12.AccessibleName")
        Me.Label12.Anchor = CType(resources.GetObject("Label12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = CType(resources.GetObject("Label12.AutoSize"), Boolean)
        Me.Label12.Dock = CType(resources.GetObject("Label12.Dock"), System.Windows.Forms.DockStyle)
        Me.Label12.Enabled = CType(resources.GetObject("Label12.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label12, resources.GetString("Label12.Error"))
        Me.Label12.Font = CType(resources.GetObject("Label12.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label12, CType(resources.GetObject("Label12.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label12, CType(resources.GetObject("Label12.IconPadding"), Integer))
        Me.Label12.Image = CType(resources.GetObject("Label12.Image"), System.Drawing.Image)
        Me.Label12.ImageAlign = CType(resources.GetObject("Label12.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label12.ImageIndex = CType(resources.GetObject("Label12.ImageIndex"), Integer)
        Me.Label12.ImeMode = CType(resources.GetObject("Label12.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label12.Location = CType(resources.GetObject("Label12.Location"), System.Drawing.Point)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = CType(resources.GetObject("Label12.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label12.Size = CType(resources.GetObject("Label12.Size"), System.Drawing.Size)
        Me.Label12.TabIndex = CType(resources.GetObject("Label12.TabIndex"), Integer)
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.TextAlign = CType(resources.GetObject("Label12.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label12.Visible = CType(resources.GetObject("Label12.Visible"), Boolean)
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = resources.GetString("Label10.AccessibleDescription")
        Me.Label10.AccessibleName = resources.GetString("Label10.AccessibleName")
        Me.Label10.Anchor = CType(resources.GetObject("Label10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = CType(resources.GetObject("Label10.AutoSize"), Boolean)
        Me.Label10.Dock = CType(resources.GetObject("Label10.Dock"), System.Windows.Forms.DockStyle)
        Me.Label10.Enabled = CType(resources.GetObject("Label10.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label10, resources.GetString("Label10.Error"))
        Me.Label10.Font = CType(resources.GetObject("Label10.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label10, CType(resources.GetObject("Label10.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label10, CType(resources.GetObject("Label10.IconPadding"), Integer))
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.ImageAlign = CType(resources.GetObject("Label10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label10.ImageIndex = CType(resources.GetObject("Label10.ImageIndex"), Integer)
        Me.Label10.ImeMode = CType(resources.GetObject("Label10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label10.Location = CType(resources.GetObject("Label10.Location"), System.Drawing.Point)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = CType(resources.GetObject("Label10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label10.Size = CType(resources.GetObject("Label10.Size"), System.Drawing.Size)
        Me.Label10.TabIndex = CType(resources.GetObject("Label10.TabIndex"), Integer)
        Me.Label10.Text = resources.GetString("Label10.Text")
        Me.Label10.TextAlign = CType(resources.GetObject("Label10.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label10.Visible = CType(resources.GetObject("Label10.Visible"), Boolean)
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = resources.GetString("Label8.AccessibleDescription")
        Me.Label8.AccessibleName = resources.GetString("Label8.AccessibleName")
        Me.Label8.Anchor = CType(resources.GetObject("Label8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = CType(resources.GetObject("Label8.AutoSize"), Boolean)
        Me.Label8.Dock = CType(resources.GetObject("Label8.Dock"), System.Windows.Forms.DockStyle)
        Me.Label8.Enabled = CType(resources.GetObject("Label8.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label8, resources.GetString("Label8.Error"))
        Me.Label8.Font = CType(resources.GetObject("Label8.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label8, CType(resources.GetObject("Label8.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label8, CType(resources.GetObject("Label8.IconPadding"), Integer))
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.ImageAlign = CType(resources.GetObject("Label8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label8.ImageIndex = CType(resources.GetObject("Label8.ImageIndex"), Integer)
        Me.Label8.ImeMode = CType(resources.GetObject("Label8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label8.Location = CType(resources.GetObject("Label8.Location"), System.Drawing.Point)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = CType(resources.GetObject("Label8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label8.Size = CType(resources.GetObject("Label8.Size"), System.Drawing.Size)
        Me.Label8.TabIndex = CType(resources.GetObject("Label8.TabIndex"), Integer)
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = CType(resources.GetObject("Label8.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
        '
        'n_accom_city_UniId
        '
        Me.n_accom_city_UniId.AccessibleDescription = resources.GetString("n_accom_city_UniId.AccessibleDescription")
        Me.n_accom_city_UniId.AccessibleName = resources.GetString("n_accom_city_UniId.AccessibleName")
        Me.n_accom_city_UniId.Anchor = CType(resources.GetObject("n_accom_city_UniId.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.n_accom_city_UniId.BackColor = System.Drawing.SystemColors.Info
        Me.n_accom_city_UniId.BackgroundImage = CType(resources.GetObject("n_accom_city_UniId.BackgroundImage"), System.Drawing.Image)
        Me.n_accom_city_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "accom_city_UniId"))
        Me.n_accom_city_UniId.DataSource = Me.CityView
        Me.n_accom_city_UniId.DisplayMember = "city_Name"
        Me.n_accom_city_UniId.Dock = CType(resources.GetObject("n_accom_city_UniId.Dock"), System.Windows.Forms.DockStyle)
        Me.n_accom_city_UniId.Enabled = CType(resources.GetObject("n_accom_city_UniId.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.n_accom_city_UniId, resources.GetString("n_accom_city_UniId.Error"))
        Me.n_accom_city_UniId.Font = CType(resources.GetObject("n_accom_city_UniId.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.n_accom_city_UniId, CType(resources.GetObject("n_accom_city_UniId.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.n_accom_city_UniId, CType(resources.GetObject("n_accom_city_UniId.IconPadding"), Integer))
        Me.n_accom_city_UniId.ImeMode = CType(resources.GetObject("n_accom_city_UniId.ImeMode"), System.Windows.Forms.ImeMode)
        Me.n_accom_city_UniId.IntegralHeight = CType(resources.GetObject("n_accom_city_UniId.IntegralHeight"), Boolean)
        Me.n_accom_city_UniId.ItemHeight = CType(resources.GetObject("n_accom_city_UniId.ItemHeight"), Integer)
        Me.n_accom_city_UniId.Location = CType(resources.GetObject("n_accom_city_UniId.Location"), System.Drawing.Point)
        Me.n_accom_city_UniId.MaxDropDownItems = CType(resources.GetObject("n_accom_city_UniId.MaxDropDownItems"), Integer)
        Me.n_accom_city_UniId.MaxLength = CType(resources.GetObject("n_accom_city_UniId.MaxLength"), Integer)
        Me.n_accom_city_UniId.Name = "n_accom_city_UniId"
        Me.n_accom_city_UniId.RightToLeft = CType(resources.GetObject("n_accom_city_UniId.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.n_accom_city_UniId.Size = CType(resources.GetObject("n_accom_city_UniId.Size"), System.Drawing.Size)
        Me.n_accom_city_UniId.TabIndex = CType(resources.GetObject("n_accom_city_UniId.TabIndex"), Integer)
        Me.n_accom_city_UniId.Tag = "INPUT"
        Me.n_accom_city_UniId.Text = resources.GetString("n_accom_city_UniId.Text")
        Me.n_accom_city_UniId.ValueMember = "city_UniId"
        Me.n_accom_city_UniId.Visible = CType(resources.GetObject("n_accom_city_UniId.Visible"), Boolean)
        '
        'CityView
        '
        Me.CityView.Table = Me.AccomodationDS.istCity
        '
        'n_accom_region_UniId
        '
        Me.n_accom_region_UniId.AccessibleDescription = resources.GetString("n_accom_region_UniId.AccessibleDescription")
        Me.n_accom_region_UniId.AccessibleName = resources.GetString("n_accom_region_UniId.AccessibleName")
        Me.n_accom_region_UniId.Anchor = CType(resources.GetObject("n_accom_region_UniId.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.n_accom_region_UniId.BackColor = System.Drawing.SystemColors.Info
        Me.n_accom_region_UniId.BackgroundImage = CType(resources.GetObject("n_accom_region_UniId.BackgroundImage"), System.Drawing.Image)
        Me.n_accom_region_UniId.DataSource = Me.RegionView
        Me.n_accom_region_UniId.DisplayMember = "region_Name"
        Me.n_accom_region_UniId.Dock = CType(resources.GetObject("n_accom_region_UniId.Dock"), System.Windows.Forms.DockStyle)
        Me.n_accom_region_UniId.Enabled = CType(resources.GetObject("n_accom_region_UniId.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.n_accom_region_UniId, resources.GetString("n_accom_region_UniId.Error"))
        Me.n_accom_region_UniId.Font = CType(resources.GetObject("n_accom_region_UniId.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.n_accom_region_UniId, CType(resources.GetObject("n_accom_region_UniId.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.n_accom_region_UniId, CType(resources.GetObject("n_accom_region_UniId.IconPadding"), Integer))
        Me.n_accom_region_UniId.ImeMode = CType(resources.GetObject("n_accom_region_UniId.ImeMode"), System.Windows.Forms.ImeMode)
        Me.n_accom_region_UniId.IntegralHeight = CType(resources.GetObject("n_accom_region_UniId.IntegralHeight"), Boolean)
        Me.n_accom_region_UniId.ItemHeight = CType(resources.GetObject("n_accom_region_UniId.ItemHeight"), Integer)
        Me.n_accom_region_UniId.Location = CType(resources.GetObject("n_accom_region_UniId.Location"), System.Drawing.Point)
        Me.n_accom_region_UniId.MaxDropDownItems = CType(resources.GetObject("n_accom_region_UniId.MaxDropDownItems"), Integer)
        Me.n_accom_region_UniId.MaxLength = CType(resources.GetObject("n_accom_region_UniId.MaxLength"), Integer)
        Me.n_accom_region_UniId.Name = "n_accom_region_UniId"
        Me.n_accom_region_UniId.RightToLeft = CType(resources.GetObject("n_accom_region_UniId.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.n_accom_region_UniId.Size = CType(resources.GetObject("n_accom_region_UniId.Size"), System.Drawing.Size)
        Me.n_accom_region_UniId.TabIndex = CType(resources.GetObject("n_accom_region_UniId.TabIndex"), Integer)
        Me.n_accom_region_UniId.Tag = "INPUT"
        Me.n_accom_region_UniId.Text = resources.GetString("n_accom_region_UniId.Text")
        Me.n_accom_region_UniId.ValueMember = "region_UniId"
        Me.n_accom_region_UniId.Visible = CType(resources.GetObject("n_accom_region_UniId.Visible"), Boolean)
        '
        'RegionView
        '
        Me.RegionView.Table = Me.AccomodationDS.istRegion
        '
        'n_accom_country_UniId
        '
        Me.n_accom_country_UniId.AccessibleDescription = resources.GetString("n_accom_country_UniId.AccessibleDescription")
        Me.n_accom_country_UniId.AccessibleName = resources.GetString("n_accom_country_UniId.AccessibleName")
        Me.n_accom_country_UniId.Anchor = CType(resources.GetObject("n_accom_country_UniId.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.n_accom_country_UniId.BackColor = System.Drawing.SystemColors.Info
        Me.n_accom_country_UniId.BackgroundImage = CType(resources.GetObject("n_accom_country_UniId.BackgroundImage"), System.Drawing.Image)
        Me.n_accom_country_UniId.DataSource = Me.CountryView
        Me.n_accom_country_UniId.DisplayMember = "country_NameHun"
        Me.n_accom_country_UniId.Dock = CType(resources.GetObject("n_accom_country_UniId.Dock"), System.Windows.Forms.DockStyle)
        Me.n_accom_country_UniId.Enabled = CType(resources.GetObject("n_accom_country_UniId.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.n_accom_country_UniId, resources.GetString("n_accom_country_UniId.Error"))
        Me.n_accom_country_UniId.Font = CType(resources.GetObject("n_accom_country_UniId.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.n_accom_country_UniId, CType(resources.GetObject("n_accom_country_UniId.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.n_accom_country_UniId, CType(resources.GetObject("n_accom_country_UniId.IconPadding"), Integer))
        Me.n_accom_country_UniId.ImeMode = CType(resources.GetObject("n_accom_country_UniId.ImeMode"), System.Windows.Forms.ImeMode)
        Me.n_accom_country_UniId.IntegralHeight = CType(resources.GetObject("n_accom_country_UniId.IntegralHeight"), Boolean)
        Me.n_accom_country_UniId.ItemHeight = CType(resources.GetObject("n_accom_country_UniId.ItemHeight"), Integer)
        Me.n_accom_country_UniId.Location = CType(resources.GetObject("n_accom_country_UniId.Location"), System.Drawing.Point)
        Me.n_accom_country_UniId.MaxDropDownItems = CType(resources.GetObject("n_accom_country_UniId.MaxDropDownItems"), Integer)
        Me.n_accom_country_UniId.MaxLength = CType(resources.GetObject("n_accom_country_UniId.MaxLength"), Integer)
        Me.n_accom_country_UniId.Name = "n_accom_country_UniId"
        Me.n_accom_country_UniId.RightToLeft = CType(resources.GetObject("n_accom_country_UniId.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.n_accom_country_UniId.Size = CType(resources.GetObject("n_accom_country_UniId.Size"), System.Drawing.Size)
        Me.n_accom_country_UniId.TabIndex = CType(resources.GetObject("n_accom_country_UniId.TabIndex"), Integer)
        Me.n_accom_country_UniId.Tag = "INPUT"
        Me.n_accom_country_UniId.Text = resources.GetString("n_accom_country_UniId.Text")
        Me.n_accom_country_UniId.ValueMember = "country_UniId"
        Me.n_accom_country_UniId.Visible = CType(resources.GetObject("n_accom_country_UniId.Visible"), Boolean)
        '
        'CountryView
        '
        Me.CountryView.Table = Me.AccomodationDS.istCountry
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = resources.GetString("Label6.AccessibleDescription")
        Me.Label6.AccessibleName = resources.GetString("Label6.AccessibleName")
        Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
        Me.Label6.Dock = CType(resources.GetObject("Label6.Dock"), System.Windows.Forms.DockStyle)
        Me.Label6.Enabled = CType(resources.GetObject("Label6.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label6, resources.GetString("Label6.Error"))
        Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label6, CType(resources.GetObject("Label6.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label6, CType(resources.GetObject("Label6.IconPadding"), Integer))
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.ImageAlign = CType(resources.GetObject("Label6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label6.ImageIndex = CType(resources.GetObject("Label6.ImageIndex"), Integer)
        Me.Label6.ImeMode = CType(resources.GetObject("Label6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = CType(resources.GetObject("Label6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.Label6.TabIndex = CType(resources.GetObject("Label6.TabIndex"), Integer)
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = resources.GetString("Label3.AccessibleDescription")
        Me.Label3.AccessibleName = resources.GetString("Label3.AccessibleName")
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label3, resources.GetString("Label3.Error"))
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label3, CType(resources.GetObject("Label3.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label3, CType(resources.GetObject("Label3.IconPadding"), Integer))
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.ImageAlign = CType(resources.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label3.ImageIndex = CType(resources.GetObject("Label3.ImageIndex"), Integer)
        Me.Label3.ImeMode = CType(resources.GetObject("Label3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = CType(resources.GetObject("Label3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.TabIndex = CType(resources.GetObject("Label3.TabIndex"), Integer)
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
        Me.Label2.AccessibleName = resources.GetString("Label2.AccessibleName")
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label2, resources.GetString("Label2.Error"))
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label2, CType(resources.GetObject("Label2.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label2, CType(resources.GetObject("Label2.IconPadding"), Integer))
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = CType(resources.GetObject("Label2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2.ImageIndex = CType(resources.GetObject("Label2.ImageIndex"), Integer)
        Me.Label2.ImeMode = CType(resources.GetObject("Label2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = CType(resources.GetObject("Label2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.TabIndex = CType(resources.GetObject("Label2.TabIndex"), Integer)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'c_accom_Comment
        '
        Me.c_accom_Comment.AcceptsReturn = True
        Me.c_accom_Comment.AcceptsTab = True
        Me.c_accom_Comment.AccessibleDescription = resources.GetString("c_accom_Comment.AccessibleDescription")
        Me.c_accom_Comment.AccessibleName = resources.GetString("c_accom_Comment.AccessibleName")
        Me.c_accom_Comment.Anchor = CType(resources.GetObject("c_accom_Comment.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.c_accom_Comment.AutoSize = CType(resources.GetObject("c_accom_Comment.AutoSize"), Boolean)
        Me.c_accom_Comment.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_accom_Comment.BackgroundImage = CType(resources.GetObject("c_accom_Comment.BackgroundImage"), System.Drawing.Image)
        Me.c_accom_Comment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "accom_Comment"))
        Me.c_accom_Comment.Dock = CType(resources.GetObject("c_accom_Comment.Dock"), System.Windows.Forms.DockStyle)
        Me.c_accom_Comment.Enabled = CType(resources.GetObject("c_accom_Comment.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.c_accom_Comment, resources.GetString("c_accom_Comment.Error"))
        Me.c_accom_Comment.Font = CType(resources.GetObject("c_accom_Comment.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.c_accom_Comment, CType(resources.GetObject("c_accom_Comment.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.c_accom_Comment, CType(resources.GetObject("c_accom_Comment.IconPadding"), Integer))
        Me.c_accom_Comment.ImeMode = CType(resources.GetObject("c_accom_Comment.ImeMode"), System.Windows.Forms.ImeMode)
        Me.c_accom_Comment.Location = CType(resources.GetObject("c_accom_Comment.Location"), System.Drawing.Point)
        Me.c_accom_Comment.MaxLength = CType(resources.GetObject("c_accom_Comment.MaxLength"), Integer)
        Me.c_accom_Comment.Multiline = CType(resources.GetObject("c_accom_Comment.Multiline"), Boolean)
        Me.c_accom_Comment.Name = "c_accom_Comment"
        Me.c_accom_Comment.PasswordChar = CType(resources.GetObject("c_accom_Comment.PasswordChar"), Char)
        Me.c_accom_Comment.RightToLeft = CType(resources.GetObject("c_accom_Comment.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.c_accom_Comment.ScrollBars = CType(resources.GetObject("c_accom_Comment.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.c_accom_Comment.Size = CType(resources.GetObject("c_accom_Comment.Size"), System.Drawing.Size)
        Me.c_accom_Comment.TabIndex = CType(resources.GetObject("c_accom_Comment.TabIndex"), Integer)
        Me.c_accom_Comment.Tag = "INPUT"
        Me.c_accom_Comment.Text = resources.GetString("c_accom_Comment.Text")
        Me.c_accom_Comment.TextAlign = CType(resources.GetObject("c_accom_Comment.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.c_accom_Comment.Visible = CType(resources.GetObject("c_accom_Comment.Visible"), Boolean)
        Me.c_accom_Comment.WordWrap = CType(resources.GetObject("c_accom_Comment.WordWrap"), Boolean)
        '
        'n_accom_accomtype_UniId
        '
        Me.n_accom_accomtype_UniId.AccessibleDescription = resources.GetString("n_accom_accomtype_UniId.AccessibleDescription")
        Me.n_accom_accomtype_UniId.AccessibleName = resources.GetString("n_accom_accomtype_UniId.AccessibleName")
        Me.n_accom_accomtype_UniId.Anchor = CType(resources.GetObject("n_accom_accomtype_UniId.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.n_accom_accomtype_UniId.BackColor = System.Drawing.SystemColors.Info
        Me.n_accom_accomtype_UniId.BackgroundImage = CType(resources.GetObject("n_accom_accomtype_UniId.BackgroundImage"), System.Drawing.Image)
        Me.n_accom_accomtype_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "accom_accomtype_UniId"))
        Me.n_accom_accomtype_UniId.DataSource = Me.AccomodationDS.istAccomType
        Me.n_accom_accomtype_UniId.DisplayMember = "acctype_Name"
        Me.n_accom_accomtype_UniId.Dock = CType(resources.GetObject("n_accom_accomtype_UniId.Dock"), System.Windows.Forms.DockStyle)
        Me.n_accom_accomtype_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_accom_accomtype_UniId.Enabled = CType(resources.GetObject("n_accom_accomtype_UniId.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.n_accom_accomtype_UniId, resources.GetString("n_accom_accomtype_UniId.Error"))
        Me.n_accom_accomtype_UniId.Font = CType(resources.GetObject("n_accom_accomtype_UniId.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.n_accom_accomtype_UniId, CType(resources.GetObject("n_accom_accomtype_UniId.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.n_accom_accomtype_UniId, CType(resources.GetObject("n_accom_accomtype_UniId.IconPadding"), Integer))
        Me.n_accom_accomtype_UniId.ImeMode = CType(resources.GetObject("n_accom_accomtype_UniId.ImeMode"), System.Windows.Forms.ImeMode)
        Me.n_accom_accomtype_UniId.IntegralHeight = CType(resources.GetObject("n_accom_accomtype_UniId.IntegralHeight"), Boolean)
        Me.n_accom_accomtype_UniId.ItemHeight = CType(resources.GetObject("n_accom_accomtype_UniId.ItemHeight"), Integer)
        Me.n_accom_accomtype_UniId.Location = CType(resources.GetObject("n_accom_accomtype_UniId.Location"), System.Drawing.Point)
        Me.n_accom_accomtype_UniId.MaxDropDownItems = CType(resources.GetObject("n_accom_accomtype_UniId.MaxDropDownItems"), Integer)
        Me.n_accom_accomtype_UniId.MaxLength = CType(resources.GetObject("n_accom_accomtype_UniId.MaxLength"), Integer)
        Me.n_accom_accomtype_UniId.Name = "n_accom_accomtype_UniId"
        Me.n_accom_accomtype_UniId.RightToLeft = CType(resources.GetObject("n_accom_accomtype_UniId.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.n_accom_accomtype_UniId.Size = CType(resources.GetObject("n_accom_accomtype_UniId.Size"), System.Drawing.Size)
        Me.n_accom_accomtype_UniId.TabIndex = CType(resources.GetObject("n_accom_accomtype_UniId.TabIndex"), Integer)
        Me.n_accom_accomtype_UniId.Tag = "INPUT"
        Me.n_accom_accomtype_UniId.Text = resources.GetString("n_accom_accomtype_UniId.Text")
        Me.n_accom_accomtype_UniId.ValueMember = "acctype_UniId"
        Me.n_accom_accomtype_UniId.Visible = CType(resources.GetObject("n_accom_accomtype_UniId.Visible"), Boolean)
        '
        'n_accom_accomcat_UniId
        '
        Me.n_accom_accomcat_UniId.AccessibleDescription = resources.GetString("n_accom_accomcat_UniId.AccessibleDescription")
        Me.n_accom_accomcat_UniId.AccessibleName = resources.GetString("n_accom_accomcat_UniId.AccessibleName")
        Me.n_accom_accomcat_UniId.Anchor = CType(resources.GetObject("n_accom_accomcat_UniId.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.n_accom_accomcat_UniId.BackColor = System.Drawing.SystemColors.Info
        Me.n_accom_accomcat_UniId.BackgroundImage = CType(resources.GetObject("n_accom_accomcat_UniId.BackgroundImage"), System.Drawing.Image)
        Me.n_accom_accomcat_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "accom_accomcat_UniId"))
        Me.n_accom_accomcat_UniId.DataSource = Me.AccomodationDS.istAccomCategory
        Me.n_accom_accomcat_UniId.DisplayMember = "acccat_Name"
        Me.n_accom_accomcat_UniId.Dock = CType(resources.GetObject("n_accom_accomcat_UniId.Dock"), System.Windows.Forms.DockStyle)
        Me.n_accom_accomcat_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_accom_accomcat_UniId.Enabled = CType(resources.GetObject("n_accom_accomcat_UniId.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.n_accom_accomcat_UniId, resources.GetString("n_accom_accomcat_UniId.Error"))
        Me.n_accom_accomcat_UniId.Font = CType(resources.GetObject("n_accom_accomcat_UniId.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.n_accom_accomcat_UniId, CType(resources.GetObject("n_accom_accomcat_UniId.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.n_accom_accomcat_UniId, CType(resources.GetObject("n_accom_accomcat_UniId.IconPadding"), Integer))
        Me.n_accom_accomcat_UniId.ImeMode = CType(resources.GetObject("n_accom_accomcat_UniId.ImeMode"), System.Windows.Forms.ImeMode)
        Me.n_accom_accomcat_UniId.IntegralHeight = CType(resources.GetObject("n_accom_accomcat_UniId.IntegralHeight"), Boolean)
        Me.n_accom_accomcat_UniId.ItemHeight = CType(resources.GetObject("n_accom_accomcat_UniId.ItemHeight"), Integer)
        Me.n_accom_accomcat_UniId.Location = CType(resources.GetObject("n_accom_accomcat_UniId.Location"), System.Drawing.Point)
        Me.n_accom_accomcat_UniId.MaxDropDownItems = CType(resources.GetObject("n_accom_accomcat_UniId.MaxDropDownItems"), Integer)
        Me.n_accom_accomcat_UniId.MaxLength = CType(resources.GetObject("n_accom_accomcat_UniId.MaxLength"), Integer)
        Me.n_accom_accomcat_UniId.Name = "n_accom_accomcat_UniId"
        Me.n_accom_accomcat_UniId.RightToLeft = CType(resources.GetObject("n_accom_accomcat_UniId.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.n_accom_accomcat_UniId.Size = CType(resources.GetObject("n_accom_accomcat_UniId.Size"), System.Drawing.Size)
        Me.n_accom_accomcat_UniId.TabIndex = CType(resources.GetObject("n_accom_accomcat_UniId.TabIndex"), Integer)
        Me.n_accom_accomcat_UniId.Tag = "INPUT"
        Me.n_accom_accomcat_UniId.Text = resources.GetString("n_accom_accomcat_UniId.Text")
        Me.n_accom_accomcat_UniId.ValueMember = "acccat_UniId"
        Me.n_accom_accomcat_UniId.Visible = CType(resources.GetObject("n_accom_accomcat_UniId.Visible"), Boolean)
        '
        'Label16
        '
        Me.Label16.AccessibleDescription = resources.GetString("Label16.AccessibleDescription")
        Me.Label16.AccessibleName = resources.GetString("Label16.AccessibleName")
        Me.Label16.Anchor = CType(resources.GetObject("Label16.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = CType(resources.GetObject("Label16.AutoSize"), Boolean)
        Me.Label16.Dock = CType(resources.GetObject("Label16.Dock"), System.Windows.Forms.DockStyle)

    End Sub
#End Region
End Class
