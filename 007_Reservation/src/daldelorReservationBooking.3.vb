Imports Base.Screen.Contract.Class
Imports Finance.Screen.Currencies.Class
Imports Base.Screen.Countries.Class
Imports Reservation.SystemTables
Imports Reservation.SystemTables.Class
Imports Reservation.Booking.Class

Partial Public Class daldelorReservationBooking
    Inherits CaltaVik.DataForm


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorReservationBooking))
        '
        'Region_UniId
        '
        Me.Region_UniId.AccessibleDescription = resources.GetString("Region_UniId.AccessibleDescription")
        Me.Region_UniId.AccessibleName = resources.GetString("Region_UniId.AccessibleName")
        Me.Region_UniId.Anchor = CType(resources.GetObject("Region_UniId.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Region_UniId.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.Region_UniId.BackgroundImage = CType(resources.GetObject("Region_UniId.BackgroundImage"), System.Drawing.Image)
        Me.Region_UniId.DataSource = Me.RegionView
        Me.Region_UniId.DisplayMember = "region_Name"
        Me.Region_UniId.Dock = CType(resources.GetObject("Region_UniId.Dock"), System.Windows.Forms.DockStyle)
        Me.Region_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Region_UniId.Enabled = CType(resources.GetObject("Region_UniId.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Region_UniId, resources.GetString("Region_UniId.Error"))
        Me.Region_UniId.Font = CType(resources.GetObject("Region_UniId.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Region_UniId, CType(resources.GetObject("Region_UniId.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Region_UniId, CType(resources.GetObject("Region_UniId.IconPadding"), Integer))
        Me.Region_UniId.ImeMode = CType(resources.GetObject("Region_UniId.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Region_UniId.IntegralHeight = CType(resources.GetObject("Region_UniId.IntegralHeight"), Boolean)
        Me.Region_UniId.ItemHeight = CType(resources.GetObject("Region_UniId.ItemHeight"), Integer)
        Me.Region_UniId.Location = CType(resources.GetObject("Region_UniId.Location"), System.Drawing.Point)
        Me.Region_UniId.MaxDropDownItems = CType(resources.GetObject("Region_UniId.MaxDropDownItems"), Integer)
        Me.Region_UniId.MaxLength = CType(resources.GetObject("Region_UniId.MaxLength"), Integer)
        Me.Region_UniId.Name = "Region_UniId"
        Me.Region_UniId.RightToLeft = CType(resources.GetObject("Region_UniId.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Region_UniId.Size = CType(resources.GetObject("Region_UniId.Size"), System.Drawing.Size)
        Me.Region_UniId.TabIndex = CType(resources.GetObject("Region_UniId.TabIndex"), Integer)
        Me.Region_UniId.Tag = ""
        Me.Region_UniId.Text = resources.GetString("Region_UniId.Text")
        Me.Region_UniId.ValueMember = "region_UniId"
        Me.Region_UniId.Visible = CType(resources.GetObject("Region_UniId.Visible"), Boolean)
        '
        'RegionView
        '
        Me.RegionView.Table = Me.ReservationBookingDS.istRegion
        '
        'Infants
        '
        Me.Infants.AccessibleDescription = resources.GetString("Infants.AccessibleDescription")
        Me.Infants.AccessibleName = resources.GetString("Infants.AccessibleName")
        Me.Infants.Anchor = CType(resources.GetObject("Infants.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Infants.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.Infants.Dock = CType(resources.GetObject("Infants.Dock"), System.Windows.Forms.DockStyle)
        Me.Infants.Enabled = CType(resources.GetObject("Infants.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Infants, resources.GetString("Infants.Error"))
        Me.Infants.Font = CType(resources.GetObject("Infants.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Infants, CType(resources.GetObject("Infants.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Infants, CType(resources.GetObject("Infants.IconPadding"), Integer))
        Me.Infants.ImeMode = CType(resources.GetObject("Infants.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Infants.Location = CType(resources.GetObject("Infants.Location"), System.Drawing.Point)
        Me.Infants.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.Infants.Name = "Infants"
        Me.Infants.RightToLeft = CType(resources.GetObject("Infants.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Infants.Size = CType(resources.GetObject("Infants.Size"), System.Drawing.Size)
        Me.Infants.TabIndex = CType(resources.GetObject("Infants.TabIndex"), Integer)
        Me.Infants.TextAlign = CType(resources.GetObject("Infants.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.Infants.ThousandsSeparator = CType(resources.GetObject("Infants.ThousandsSeparator"), Boolean)
        Me.Infants.UpDownAlign = CType(resources.GetObject("Infants.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.Infants.Visible = CType(resources.GetObject("Infants.Visible"), Boolean)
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
        'Children
        '
        Me.Children.AccessibleDescription = resources.GetString("Children.AccessibleDescription")
        Me.Children.AccessibleName = resources.GetString("Children.AccessibleName")
        Me.Children.Anchor = CType(resources.GetObject("Children.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Children.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.Children.Dock = CType(resources.GetObject("Children.Dock"), System.Windows.Forms.DockStyle)
        Me.Children.Enabled = CType(resources.GetObject("Children.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Children, resources.GetString("Children.Error"))
        Me.Children.Font = CType(resources.GetObject("Children.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Children, CType(resources.GetObject("Children.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Children, CType(resources.GetObject("Children.IconPadding"), Integer))
        Me.Children.ImeMode = CType(resources.GetObject("Children.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Children.Location = CType(resources.GetObject("Children.Location"), System.Drawing.Point)
        Me.Children.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.Children.Name = "Children"
        Me.Children.RightToLeft = CType(resources.GetObject("Children.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Children.Size = CType(resources.GetObject("Children.Size"), System.Drawing.Size)
        Me.Children.TabIndex = CType(resources.GetObject("Children.TabIndex"), Integer)
        Me.Children.TextAlign = CType(resources.GetObject("Children.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.Children.ThousandsSeparator = CType(resources.GetObject("Children.ThousandsSeparator"), Boolean)
        Me.Children.UpDownAlign = CType(resources.GetObject("Children.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.Children.Visible = CType(resources.GetObject("Children.Visible"), Boolean)
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = resources.GetString("Label9.AccessibleDescription")
        Me.Label9.AccessibleName = resources.GetString("Label9.AccessibleName")
        Me.Label9.Anchor = CType(resources.GetObject("Label9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = CType(resources.GetObject("Label9.AutoSize"), Boolean)
        Me.Label9.Dock = CType(resources.GetObject("Label9.Dock"), System.Windows.Forms.DockStyle)
        Me.Label9.Enabled = CType(resources.GetObject("Label9.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label9, resources.GetString("Label9.Error"))
        Me.Label9.Font = CType(resources.GetObject("Label9.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label9, CType(resources.GetObject("Label9.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label9, CType(resources.GetObject("Label9.IconPadding"), Integer))
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.ImageAlign = CType(resources.GetObject("Label9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label9.ImageIndex = CType(resources.GetObject("Label9.ImageIndex"), Integer)
        Me.Label9.ImeMode = CType(resources.GetObject("Label9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label9.Location = CType(resources.GetObject("Label9.Location"), System.Drawing.Point)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = CType(resources.GetObject("Label9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label9.Size = CType(resources.GetObject("Label9.Size"), System.Drawing.Size)
        Me.Label9.TabIndex = CType(resources.GetObject("Label9.TabIndex"), Integer)
        Me.Label9.Text = resources.GetString("Label9.Text")
        Me.Label9.TextAlign = CType(resources.GetObject("Label9.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label9.Visible = CType(resources.GetObject("Label9.Visible"), Boolean)
        '
        'Adults
        '
        Me.Adults.AccessibleDescription = resources.GetString("Adults.AccessibleDescription")
        Me.Adults.AccessibleName = resources.GetString("Adults.AccessibleName")
        Me.Adults.Anchor = CType(resources.GetObject("Adults.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Adults.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.Adults.Dock = CType(resources.GetObject("Adults.Dock"), System.Windows.Forms.DockStyle)
        Me.Adults.Enabled = CType(resources.GetObject("Adults.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Adults, resources.GetString("Adults.Error"))
        Me.Adults.Font = CType(resources.GetObject("Adults.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Adults, CType(resources.GetObject("Adults.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Adults, CType(resources.GetObject("Adults.IconPadding"), Integer))
        Me.Adults.ImeMode = CType(resources.GetObject("Adults.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Adults.Location = CType(resources.GetObject("Adults.Location"), System.Drawing.Point)
        Me.Adults.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.Adults.Name = "Adults"
        Me.Adults.RightToLeft = CType(resources.GetObject("Adults.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Adults.Size = CType(resources.GetObject("Adults.Size"), System.Drawing.Size)
        Me.Adults.TabIndex = CType(resources.GetObject("Adults.TabIndex"), Integer)
        Me.Adults.TextAlign = CType(resources.GetObject("Adults.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.Adults.ThousandsSeparator = CType(resources.GetObject("Adults.ThousandsSeparator"), Boolean)
        Me.Adults.UpDownAlign = CType(resources.GetObject("Adults.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.Adults.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Adults.Visible = CType(resources.GetObject("Adults.Visible"), Boolean)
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
        'Label11
        '
        Me.Label11.AccessibleDescription = resources.GetString("Label11.AccessibleDescription")
        Me.Label11.AccessibleName = resources.GetString("Label11.AccessibleName")
        Me.Label11.Anchor = CType(resources.GetObject("Label11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = CType(resources.GetObject("Label11.AutoSize"), Boolean)
        Me.Label11.Dock = CType(resources.GetObject("Label11.Dock"), System.Windows.Forms.DockStyle)
        Me.Label11.Enabled = CType(resources.GetObject("Label11.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label11, resources.GetString("Label11.Error"))
        Me.Label11.Font = CType(resources.GetObject("Label11.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label11, CType(resources.GetObject("Label11.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label11, CType(resources.GetObject("Label11.IconPadding"), Integer))
        Me.Label11.Image = CType(resources.GetObject("Label11.Image"), System.Drawing.Image)
        Me.Label11.ImageAlign = CType(resources.GetObject("Label11.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label11.ImageIndex = CType(resources.GetObject("Label11.ImageIndex"), Integer)
        Me.Label11.ImeMode = CType(resources.GetObject("Label11.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label11.Location = CType(resources.GetObject("Label11.Location"), System.Drawing.Point)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = CType(resources.GetObject("Label11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label11.Size = CType(resources.GetObject("Label11.Size"), System.Drawing.Size)
        Me.Label11.TabIndex = CType(resources.GetObject("Label11.TabIndex"), Integer)
        Me.Label11.Text = resources.GetString("Label11.Text")
        Me.Label11.TextAlign = CType(resources.GetObject("Label11.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label11.Visible = CType(resources.GetObject("Label11.Visible"), Boolean)
        '
        'DiffrenceTo
        '
        Me.DiffrenceTo.AccessibleDescription = resources.GetString("DiffrenceTo.AccessibleDescription")
        Me.DiffrenceTo.AccessibleName = resources.GetString("DiffrenceTo.AccessibleName")
        Me.DiffrenceTo.Anchor = CType(resources.GetObject("DiffrenceTo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DiffrenceTo.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.DiffrenceTo.Dock = CType(resources.GetObject("DiffrenceTo.Dock"), System.Windows.Forms.DockStyle)
        Me.DiffrenceTo.Enabled = CType(resources.GetObject("DiffrenceTo.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.DiffrenceTo, resources.GetString("DiffrenceTo.Error"))
        Me.DiffrenceTo.Font = CType(resources.GetObject("DiffrenceTo.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.DiffrenceTo, CType(resources.GetObject("DiffrenceTo.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.DiffrenceTo, CType(resources.GetObject("DiffrenceTo.IconPadding"), Integer))
        Me.DiffrenceTo.ImeMode = CType(resources.GetObject("DiffrenceTo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DiffrenceTo.Location = CType(resources.GetObject("DiffrenceTo.Location"), System.Drawing.Point)
        Me.DiffrenceTo.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.DiffrenceTo.Name = "DiffrenceTo"
        Me.DiffrenceTo.RightToLeft = CType(resources.GetObject("DiffrenceTo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DiffrenceTo.Size = CType(resources.GetObject("DiffrenceTo.Size"), System.Drawing.Size)
        Me.DiffrenceTo.TabIndex = CType(resources.GetObject("DiffrenceTo.TabIndex"), Integer)
        Me.DiffrenceTo.TextAlign = CType(resources.GetObject("DiffrenceTo.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.DiffrenceTo.ThousandsSeparator = CType(resources.GetObject("DiffrenceTo.ThousandsSeparator"), Boolean)
        Me.DiffrenceTo.UpDownAlign = CType(resources.GetObject("DiffrenceTo.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.DiffrenceTo.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DiffrenceTo.Visible = CType(resources.GetObject("DiffrenceTo.Visible"), Boolean)
        '
        'Search_Days
        '
        Me.Search_Days.AccessibleDescription = resources.GetString("Search_Days.AccessibleDescription")
        Me.Search_Days.AccessibleName = resources.GetString("Search_Days.AccessibleName")
        Me.Search_Days.Anchor = CType(resources.GetObject("Search_Days.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Search_Days.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.Search_Days.Dock = CType(resources.GetObject("Search_Days.Dock"), System.Windows.Forms.DockStyle)
        Me.Search_Days.Enabled = CType(resources.GetObject("Search_Days.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Search_Days, resources.GetString("Search_Days.Error"))
        Me.Search_Days.Font = CType(resources.GetObject("Search_Days.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Search_Days, CType(resources.GetObject("Search_Days.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Search_Days, CType(resources.GetObject("Search_Days.IconPadding"), Integer))
        Me.Search_Days.ImeMode = CType(resources.GetObject("Search_Days.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Search_Days.Location = CType(resources.GetObject("Search_Days.Location"), System.Drawing.Point)
        Me.Search_Days.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.Search_Days.Name = "Search_Days"
        Me.Search_Days.RightToLeft = CType(resources.GetObject("Search_Days.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Search_Days.Size = CType(resources.GetObject("Search_Days.Size"), System.Drawing.Size)
        Me.Search_Days.TabIndex = CType(resources.GetObject("Search_Days.TabIndex"), Integer)
        Me.Search_Days.TextAlign = CType(resources.GetObject("Search_Days.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.Search_Days.ThousandsSeparator = CType(resources.GetObject("Search_Days.ThousandsSeparator"), Boolean)
        Me.Search_Days.UpDownAlign = CType(resources.GetObject("Search_Days.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.Search_Days.Value = New Decimal(New Integer() {7, 0, 0, 0})
        Me.Search_Days.Visible = CType(resources.GetObject("Search_Days.Visible"), Boolean)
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
        'DiffrenceFrom
        '
        Me.DiffrenceFrom.AccessibleDescription = resources.GetString("DiffrenceFrom.AccessibleDescription")
        Me.DiffrenceFrom.AccessibleName = resources.GetString("DiffrenceFrom.AccessibleName")
        Me.DiffrenceFrom.Anchor = CType(resources.GetObject("DiffrenceFrom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DiffrenceFrom.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.DiffrenceFrom.Cursor = System.Windows.Forms.Cursors.Default
        Me.DiffrenceFrom.Dock = CType(resources.GetObject("DiffrenceFrom.Dock"), System.Windows.Forms.DockStyle)
        Me.DiffrenceFrom.Enabled = CType(resources.GetObject("DiffrenceFrom.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.DiffrenceFrom, resources.GetString("DiffrenceFrom.Error"))
        Me.DiffrenceFrom.Font = CType(resources.GetObject("DiffrenceFrom.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.DiffrenceFrom, CType(resources.GetObject("DiffrenceFrom.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.DiffrenceFrom, CType(resources.GetObject("DiffrenceFrom.IconPadding"), Integer))
        Me.DiffrenceFrom.ImeMode = CType(resources.GetObject("DiffrenceFrom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DiffrenceFrom.Location = CType(resources.GetObject("DiffrenceFrom.Location"), System.Drawing.Point)
        Me.DiffrenceFrom.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.DiffrenceFrom.Name = "DiffrenceFrom"
        Me.DiffrenceFrom.RightToLeft = CType(resources.GetObject("DiffrenceFrom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DiffrenceFrom.Size = CType(resources.GetObject("DiffrenceFrom.Size"), System.Drawing.Size)
        Me.DiffrenceFrom.TabIndex = CType(resources.GetObject("DiffrenceFrom.TabIndex"), Integer)
        Me.DiffrenceFrom.TextAlign = CType(resources.GetObject("DiffrenceFrom.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.DiffrenceFrom.ThousandsSeparator = CType(resources.GetObject("DiffrenceFrom.ThousandsSeparator"), Boolean)
        Me.DiffrenceFrom.UpDownAlign = CType(resources.GetObject("DiffrenceFrom.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.DiffrenceFrom.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DiffrenceFrom.Visible = CType(resources.GetObject("DiffrenceFrom.Visible"), Boolean)
        '
        'Label20
        '
        Me.Label20.AccessibleDescription = resources.GetString("Label20.AccessibleDescription")
        Me.Label20.AccessibleName = resources.GetString("Label20.AccessibleName")
        Me.Label20.Anchor = CType(resources.GetObject("Label20.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = CType(resources.GetObject("Label20.AutoSize"), Boolean)
        Me.Label20.Dock = CType(resources.GetObject("Label20.Dock"), System.Windows.Forms.DockStyle)
        Me.Label20.Enabled = CType(resources.GetObject("Label20.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label20, resources.GetString("Label20.Error"))
        Me.Label20.Font = CType(resources.GetObject("Label20.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label20, CType(resources.GetObject("Label20.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label20, CType(resources.GetObject("Label20.IconPadding"), Integer))
        Me.Label20.Image = CType(resources.GetObject("Label20.Image"), System.Drawing.Image)
        Me.Label20.ImageAlign = CType(resources.GetObject("Label20.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label20.ImageIndex = CType(resources.GetObject("Label20.ImageIndex"), Integer)
        Me.Label20.ImeMode = CType(resources.GetObject("Label20.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label20.Location = CType(resources.GetObject("Label20.Location"), System.Drawing.Point)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = CType(resources.GetObject("Label20.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label20.Size = CType(resources.GetObject("Label20.Size"), System.Drawing.Size)
        Me.Label20.TabIndex = CType(resources.GetObject("Label20.TabIndex"), Integer)
        Me.Label20.Text = resources.GetString("Label20.Text")
        Me.Label20.TextAlign = CType(resources.GetObject("Label20.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label20.Visible = CType(resources.GetObject("Label20.Visible"), Boolean)
        '
        'Label31
        '
        Me.Label31.AccessibleDescription = resources.GetString("Label31.AccessibleDescription")
        Me.Label31.AccessibleName = resources.GetString("Label31.AccessibleName")
        Me.Label31.Anchor = CType(resources.GetObject("Label31.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label31.AutoSize = CType(resources.GetObject("Label31.AutoSize"), Boolean)
        Me.Label31.Dock = CType(resources.GetObject("Label31.Dock"), System.Windows.Forms.DockStyle)
        Me.Label31.Enabled = CType(resources.GetObject("Label31.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label31, resources.GetString("Label31.Error"))
        Me.Label31.Font = CType(resources.GetObject("Label31.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label31, CType(resources.GetObject("Label31.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label31, CType(resources.GetObject("Label31.IconPadding"), Integer))
        Me.Label31.Image = CType(resources.GetObject("Label31.Image"), System.Drawing.Image)
        Me.Label31.ImageAlign = CType(resources.GetObject("Label31.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label31.ImageIndex = CType(resources.GetObject("Label31.ImageIndex"), Integer)
        Me.Label31.ImeMode = CType(resources.GetObject("Label31.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label31.Location = CType(resources.GetObject("Label31.Location"), System.Drawing.Point)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = CType(resources.GetObject("Label31.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label31.Size = CType(resources.GetObject("Label31.Size"), System.Drawing.Size)
        Me.Label31.TabIndex = CType(resources.GetObject("Label31.TabIndex"), Integer)
        Me.Label31.Text = resources.GetString("Label31.Text")
        Me.Label31.TextAlign = CType(resources.GetObject("Label31.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label31.Visible = CType(resources.GetObject("Label31.Visible"), Boolean)
        '
        'NextBTN
        '
        Me.NextBTN.AccessibleDescription = resources.GetString("NextBTN.AccessibleDescription")
        Me.NextBTN.AccessibleName = resources.GetString("NextBTN.AccessibleName")
        Me.NextBTN.Anchor = CType(resources.GetObject("NextBTN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NextBTN.BackgroundImage = CType(resources.GetObject("NextBTN.BackgroundImage"), System.Drawing.Image)
        Me.NextBTN.Dock = CType(resources.GetObject("NextBTN.Dock"), System.Windows.Forms.DockStyle)
        Me.NextBTN.Enabled = CType(resources.GetObject("NextBTN.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.NextBTN, resources.GetString("NextBTN.Error"))
        Me.NextBTN.FlatStyle = CType(resources.GetObject("NextBTN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.NextBTN.Font = CType(resources.GetObject("NextBTN.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.NextBTN, CType(resources.GetObject("NextBTN.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.NextBTN, CType(resources.GetObject("NextBTN.IconPadding"), Integer))
        Me.NextBTN.Image = CType(resources.GetObject("NextBTN.Image"), System.Drawing.Image)
        Me.NextBTN.ImageAlign = CType(resources.GetObject("NextBTN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.NextBTN.ImageIndex = CType(resources.GetObject("NextBTN.ImageIndex"), Integer)
        Me.NextBTN.ImageList = Me.ImageList
        Me.NextBTN.ImeMode = CType(resources.GetObject("NextBTN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NextBTN.Location = CType(resources.GetObject("NextBTN.Location"), System.Drawing.Point)
        Me.NextBTN.Name = "NextBTN"
        Me.NextBTN.RightToLeft = CType(resources.GetObject("NextBTN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NextBTN.Size = CType(resources.GetObject("NextBTN.Size"), System.Drawing.Size)
        Me.NextBTN.TabIndex = CType(resources.GetObject("NextBTN.TabIndex"), Integer)
        Me.NextBTN.Text = resources.GetString("NextBTN.Text")
        Me.NextBTN.TextAlign = CType(resources.GetObject("NextBTN.TextAlign"), System.Drawing.ContentAlignment)
        Me.NextBTN.Visible = CType(resources.GetObject("NextBTN.Visible"), Boolean)
        '
        'SearchPNL
        '
        Me.SearchPNL.AccessibleDescription = resources.GetString("SearchPNL.AccessibleDescription")
        Me.SearchPNL.AccessibleName = resources.GetString("SearchPNL.AccessibleName")
        Me.SearchPNL.Anchor = CType(resources.GetObject("SearchPNL.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SearchPNL.AutoScroll = CType(resources.GetObject("SearchPNL.AutoScroll"), Boolean)
        Me.SearchPNL.AutoScrollMargin = CType(resources.GetObject("SearchPNL.AutoScrollMargin"), System.Drawing.Size)
        Me.SearchPNL.AutoScrollMinSize = CType(resources.GetObject("SearchPNL.AutoScrollMinSize"), System.Drawing.Size)
        Me.SearchPNL.BackgroundImage = CType(resources.GetObject("SearchPNL.BackgroundImage"), System.Drawing.Image)
        Me.SearchPNL.Controls.Add(Me.GroupBox2)
        Me.SearchPNL.Controls.Add(Me.GroupBox1)
        Me.SearchPNL.Controls.Add(Me.Label24)
        Me.SearchPNL.Controls.Add(Me.Currency_UniId)
        Me.SearchPNL.Controls.Add(Me.ReSeller_TechId)
    End Sub

End Class
