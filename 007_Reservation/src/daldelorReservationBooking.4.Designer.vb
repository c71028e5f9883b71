Partial Public Class daldelorReservationBooking
    Inherits CaltaVik.DataForm

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorReservationBooking))
        Me.TransportPNL.Controls.Add(Me.DateFromInterval)
        Me.TransportPNL.Controls.Add(Me.Label19)
        Me.TransportPNL.Controls.Add(Me.TransportDirection_UniId_Info)
        Me.TransportPNL.Controls.Add(Me.ComboBox2)
        Me.TransportPNL.Controls.Add(Me.Label21)
        Me.TransportPNL.Controls.Add(Me.Label13)
        Me.TransportPNL.Controls.Add(Me.DataGrid2)
        Me.TransportPNL.Controls.Add(Me.DataGrid1)
        Me.TransportPNL.Controls.Add(Me.ComboBox3)
        '
        'TransportPNL
        '
        Me.TransportPNL.Dock = CType(resources.GetObject("TransportPNL.Dock"), System.Windows.Forms.DockStyle)
        Me.TransportPNL.Enabled = CType(resources.GetObject("TransportPNL.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.TransportPNL, resources.GetString("TransportPNL.Error"))
        Me.TransportPNL.Font = CType(resources.GetObject("TransportPNL.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.TransportPNL, CType(resources.GetObject("TransportPNL.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.TransportPNL, CType(resources.GetObject("TransportPNL.IconPadding"), Integer))
        Me.TransportPNL.ImeMode = CType(resources.GetObject("TransportPNL.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TransportPNL.Location = CType(resources.GetObject("TransportPNL.Location"), System.Drawing.Point)
        Me.TransportPNL.Name = "TransportPNL"
        Me.TransportPNL.RightToLeft = CType(resources.GetObject("TransportPNL.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TransportPNL.Size = CType(resources.GetObject("TransportPNL.Size"), System.Drawing.Size)
        Me.TransportPNL.TabIndex = CType(resources.GetObject("TransportPNL.TabIndex"), Integer)
        Me.TransportPNL.Text = resources.GetString("TransportPNL.Text")
        Me.TransportPNL.Visible = CType(resources.GetObject("TransportPNL.Visible"), Boolean)
        '
        'DateToInterval
        '
        Me.DateToInterval.AccessibleDescription = resources.GetString("DateToInterval.AccessibleDescription")
        Me.DateToInterval.AccessibleName = resources.GetString("DateToInterval.AccessibleName")
        Me.DateToInterval.Anchor = CType(resources.GetObject("DateToInterval.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DateToInterval.AutoSize = CType(resources.GetObject("DateToInterval.AutoSize"), Boolean)
        Me.DateToInterval.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.DateToInterval.BackgroundImage = CType(resources.GetObject("DateToInterval.BackgroundImage"), System.Drawing.Image)
        Me.DateToInterval.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DateToInterval.Dock = CType(resources.GetObject("DateToInterval.Dock"), System.Windows.Forms.DockStyle)
        Me.DateToInterval.Enabled = CType(resources.GetObject("DateToInterval.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.DateToInterval, resources.GetString("DateToInterval.Error"))
        Me.DateToInterval.Font = CType(resources.GetObject("DateToInterval.Font"), System.Drawing.Font)
        Me.DateToInterval.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ErrorProvider.SetIconAlignment(Me.DateToInterval, CType(resources.GetObject("DateToInterval.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.DateToInterval, CType(resources.GetObject("DateToInterval.IconPadding"), Integer))
        Me.DateToInterval.ImeMode = CType(resources.GetObject("DateToInterval.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DateToInterval.Location = CType(resources.GetObject("DateToInterval.Location"), System.Drawing.Point)
        Me.DateToInterval.MaxLength = CType(resources.GetObject("DateToInterval.MaxLength"), Integer)
        Me.DateToInterval.Multiline = CType(resources.GetObject("DateToInterval.Multiline"), Boolean)
        Me.DateToInterval.Name = "DateToInterval"
        Me.DateToInterval.PasswordChar = CType(resources.GetObject("DateToInterval.PasswordChar"), Char)
        Me.DateToInterval.ReadOnly = True
        Me.DateToInterval.RightToLeft = CType(resources.GetObject("DateToInterval.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DateToInterval.ScrollBars = CType(resources.GetObject("DateToInterval.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.DateToInterval.Size = CType(resources.GetObject("DateToInterval.Size"), System.Drawing.Size)
        Me.DateToInterval.TabIndex = CType(resources.GetObject("DateToInterval.TabIndex"), Integer)
        Me.DateToInterval.Text = resources.GetString("DateToInterval.Text")
        Me.DateToInterval.TextAlign = CType(resources.GetObject("DateToInterval.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.DateToInterval.Visible = CType(resources.GetObject("DateToInterval.Visible"), Boolean)
        Me.DateToInterval.WordWrap = CType(resources.GetObject("DateToInterval.WordWrap"), Boolean)
        '
        'DateFromInterval
        '
        Me.DateFromInterval.AccessibleDescription = resources.GetString("DateFromInterval.AccessibleDescription")
        Me.DateFromInterval.AccessibleName = resources.GetString("DateFromInterval.AccessibleName")
        Me.DateFromInterval.Anchor = CType(resources.GetObject("DateFromInterval.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DateFromInterval.AutoSize = CType(resources.GetObject("DateFromInterval.AutoSize"), Boolean)
        Me.DateFromInterval.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.DateFromInterval.BackgroundImage = CType(resources.GetObject("DateFromInterval.BackgroundImage"), System.Drawing.Image)
        Me.DateFromInterval.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DateFromInterval.Dock = CType(resources.GetObject("DateFromInterval.Dock"), System.Windows.Forms.DockStyle)
        Me.DateFromInterval.Enabled = CType(resources.GetObject("DateFromInterval.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.DateFromInterval, resources.GetString("DateFromInterval.Error"))
        Me.DateFromInterval.Font = CType(resources.GetObject("DateFromInterval.Font"), System.Drawing.Font)
        Me.DateFromInterval.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ErrorProvider.SetIconAlignment(Me.DateFromInterval, CType(resources.GetObject("DateFromInterval.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.DateFromInterval, CType(resources.GetObject("DateFromInterval.IconPadding"), Integer))
        Me.DateFromInterval.ImeMode = CType(resources.GetObject("DateFromInterval.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DateFromInterval.Location = CType(resources.GetObject("DateFromInterval.Location"), System.Drawing.Point)
        Me.DateFromInterval.MaxLength = CType(resources.GetObject("DateFromInterval.MaxLength"), Integer)
        Me.DateFromInterval.Multiline = CType(resources.GetObject("DateFromInterval.Multiline"), Boolean)
        Me.DateFromInterval.Name = "DateFromInterval"
        Me.DateFromInterval.PasswordChar = CType(resources.GetObject("DateFromInterval.PasswordChar"), Char)
        Me.DateFromInterval.ReadOnly = True
        Me.DateFromInterval.RightToLeft = CType(resources.GetObject("DateFromInterval.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DateFromInterval.ScrollBars = CType(resources.GetObject("DateFromInterval.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.DateFromInterval.Size = CType(resources.GetObject("DateFromInterval.Size"), System.Drawing.Size)
        Me.DateFromInterval.TabIndex = CType(resources.GetObject("DateFromInterval.TabIndex"), Integer)
        Me.DateFromInterval.Text = resources.GetString("DateFromInterval.Text")
        Me.DateFromInterval.TextAlign = CType(resources.GetObject("DateFromInterval.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.DateFromInterval.Visible = CType(resources.GetObject("DateFromInterval.Visible"), Boolean)
        Me.DateFromInterval.WordWrap = CType(resources.GetObject("DateFromInterval.WordWrap"), Boolean)
        '
        'Label19
        '
        Me.Label19.AccessibleDescription = resources.GetString("Label19.AccessibleDescription")
        Me.Label19.AccessibleName = resources.GetString("Label19.AccessibleName")
        Me.Label19.Anchor = CType(resources.GetObject("Label19.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = CType(resources.GetObject("Label19.AutoSize"), Boolean)
        Me.Label19.Dock = CType(resources.GetObject("Label19.Dock"), System.Windows.Forms.DockStyle)
        Me.Label19.Enabled = CType(resources.GetObject("Label19.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label19, resources.GetString("Label19.Error"))
        Me.Label19.Font = CType(resources.GetObject("Label19.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label19, CType(resources.GetObject("Label19.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label19, CType(resources.GetObject("Label19.IconPadding"), Integer))
        Me.Label19.Image = CType(resources.GetObject("Label19.Image"), System.Drawing.Image)
        Me.Label19.ImageAlign = CType(resources.GetObject("Label19.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label19.ImageIndex = CType(resources.GetObject("Label19.ImageIndex"), Integer)
        Me.Label19.ImeMode = CType(resources.GetObject("Label19.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label19.Location = CType(resources.GetObject("Label19.Location"), System.Drawing.Point)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = CType(resources.GetObject("Label19.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label19.Size = CType(resources.GetObject("Label19.Size"), System.Drawing.Size)
        Me.Label19.TabIndex = CType(resources.GetObject("Label19.TabIndex"), Integer)
        Me.Label19.Text = resources.GetString("Label19.Text")
        Me.Label19.TextAlign = CType(resources.GetObject("Label19.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label19.Visible = CType(resources.GetObject("Label19.Visible"), Boolean)
        '
        'TransportDirection_UniId_Info
        '
        Me.TransportDirection_UniId_Info.AccessibleDescription = resources.GetString("TransportDirection_UniId_Info.AccessibleDescription")
        Me.TransportDirection_UniId_Info.AccessibleName = resources.GetString("TransportDirection_UniId_Info.AccessibleName")
        Me.TransportDirection_UniId_Info.Anchor = CType(resources.GetObject("TransportDirection_UniId_Info.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TransportDirection_UniId_Info.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.TransportDirection_UniId_Info.BackgroundImage = CType(resources.GetObject("TransportDirection_UniId_Info.BackgroundImage"), System.Drawing.Image)
        Me.TransportDirection_UniId_Info.Dock = CType(resources.GetObject("TransportDirection_UniId_Info.Dock"), System.Windows.Forms.DockStyle)
        Me.TransportDirection_UniId_Info.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TransportDirection_UniId_Info.Enabled = CType(resources.GetObject("TransportDirection_UniId_Info.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.TransportDirection_UniId_Info, resources.GetString("TransportDirection_UniId_Info.Error"))
        Me.TransportDirection_UniId_Info.Font = CType(resources.GetObject("TransportDirection_UniId_Info.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.TransportDirection_UniId_Info, CType(resources.GetObject("TransportDirection_UniId_Info.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.TransportDirection_UniId_Info, CType(resources.GetObject("TransportDirection_UniId_Info.IconPadding"), Integer))
        Me.TransportDirection_UniId_Info.ImeMode = CType(resources.GetObject("TransportDirection_UniId_Info.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TransportDirection_UniId_Info.IntegralHeight = CType(resources.GetObject("TransportDirection_UniId_Info.IntegralHeight"), Boolean)
        Me.TransportDirection_UniId_Info.ItemHeight = CType(resources.GetObject("TransportDirection_UniId_Info.ItemHeight"), Integer)
        Me.TransportDirection_UniId_Info.Items.AddRange(New Object() {resources.GetString("TransportDirection_UniId_Info.Items"), resources.GetString("TransportDirection_UniId_Info.Items1"), resources.GetString("TransportDirection_UniId_Info.Items2"), resources.GetString("TransportDirection_UniId_Info.Items3")})
        Me.TransportDirection_UniId_Info.Location = CType(resources.GetObject("TransportDirection_UniId_Info.Location"), System.Drawing.Point)
        Me.TransportDirection_UniId_Info.MaxDropDownItems = CType(resources.GetObject("TransportDirection_UniId_Info.MaxDropDownItems"), Integer)
        Me.TransportDirection_UniId_Info.MaxLength = CType(resources.GetObject("TransportDirection_UniId_Info.MaxLength"), Integer)
        Me.TransportDirection_UniId_Info.Name = "TransportDirection_UniId_Info"
        Me.TransportDirection_UniId_Info.RightToLeft = CType(resources.GetObject("TransportDirection_UniId_Info.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TransportDirection_UniId_Info.Size = CType(resources.GetObject("TransportDirection_UniId_Info.Size"), System.Drawing.Size)
        Me.TransportDirection_UniId_Info.TabIndex = CType(resources.GetObject("TransportDirection_UniId_Info.TabIndex"), Integer)
        Me.TransportDirection_UniId_Info.Tag = ""
        Me.TransportDirection_UniId_Info.Text = resources.GetString("TransportDirection_UniId_Info.Text")
        Me.TransportDirection_UniId_Info.Visible = CType(resources.GetObject("TransportDirection_UniId_Info.Visible"), Boolean)
        '
        'ComboBox2
        '
        Me.ComboBox2.AccessibleDescription = resources.GetString("ComboBox2.AccessibleDescription")
        Me.ComboBox2.AccessibleName = resources.GetString("ComboBox2.AccessibleName")
        Me.ComboBox2.Anchor = CType(resources.GetObject("ComboBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ComboBox2.BackgroundImage = CType(resources.GetObject("ComboBox2.BackgroundImage"), System.Drawing.Image)
        Me.ComboBox2.DataSource = Me.ReservationBookingDS.istTransportType
        Me.ComboBox2.DisplayMember = "transtype_Name"
        Me.ComboBox2.Dock = CType(resources.GetObject("ComboBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Enabled = CType(resources.GetObject("ComboBox2.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.ComboBox2, resources.GetString("ComboBox2.Error"))
        Me.ComboBox2.Font = CType(resources.GetObject("ComboBox2.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.ComboBox2, CType(resources.GetObject("ComboBox2.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.ComboBox2, CType(resources.GetObject("ComboBox2.IconPadding"), Integer))
        Me.ComboBox2.ImeMode = CType(resources.GetObject("ComboBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBox2.IntegralHeight = CType(resources.GetObject("ComboBox2.IntegralHeight"), Boolean)
        Me.ComboBox2.ItemHeight = CType(resources.GetObject("ComboBox2.ItemHeight"), Integer)
        Me.ComboBox2.Location = CType(resources.GetObject("ComboBox2.Location"), System.Drawing.Point)
        Me.ComboBox2.MaxDropDownItems = CType(resources.GetObject("ComboBox2.MaxDropDownItems"), Integer)
        Me.ComboBox2.MaxLength = CType(resources.GetObject("ComboBox2.MaxLength"), Integer)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.RightToLeft = CType(resources.GetObject("ComboBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboBox2.Size = CType(resources.GetObject("ComboBox2.Size"), System.Drawing.Size)
        Me.ComboBox2.TabIndex = CType(resources.GetObject("ComboBox2.TabIndex"), Integer)
        Me.ComboBox2.Tag = ""
        Me.ComboBox2.Text = resources.GetString("ComboBox2.Text")
        Me.ComboBox2.ValueMember = "transtype_UniId"
        Me.ComboBox2.Visible = CType(resources.GetObject("ComboBox2.Visible"), Boolean)
        '
        'Label21
        '
        Me.Label21.AccessibleDescription = resources.GetString("Label21.AccessibleDescription")
        Me.Label21.AccessibleName = resources.GetString("Label21.AccessibleName")
        Me.Label21.Anchor = CType(resources.GetObject("Label21.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = CType(resources.GetObject("Label21.AutoSize"), Boolean)
        Me.Label21.Dock = CType(resources.GetObject("Label21.Dock"), System.Windows.Forms.DockStyle)
        Me.Label21.Enabled = CType(resources.GetObject("Label21.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label21, resources.GetString("Label21.Error"))
        Me.Label21.Font = CType(resources.GetObject("Label21.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label21, CType(resources.GetObject("Label21.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label21, CType(resources.GetObject("Label21.IconPadding"), Integer))
        Me.Label21.Image = CType(resources.GetObject("Label21.Image"), System.Drawing.Image)
        Me.Label21.ImageAlign = CType(resources.GetObject("Label21.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label21.ImageIndex = CType(resources.GetObject("Label21.ImageIndex"), Integer)
        Me.Label21.ImeMode = CType(resources.GetObject("Label21.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label21.Location = CType(resources.GetObject("Label21.Location"), System.Drawing.Point)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = CType(resources.GetObject("Label21.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label21.Size = CType(resources.GetObject("Label21.Size"), System.Drawing.Size)
        Me.Label21.TabIndex = CType(resources.GetObject("Label21.TabIndex"), Integer)
        Me.Label21.Text = resources.GetString("Label21.Text")
        Me.Label21.TextAlign = CType(resources.GetObject("Label21.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label21.Visible = CType(resources.GetObject("Label21.Visible"), Boolean)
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
        'ComboBox3
        '
        Me.ComboBox3.AccessibleDescription = resources.GetString("ComboBox3.AccessibleDescription")
        Me.ComboBox3.AccessibleName = resources.GetString("ComboBox3.AccessibleName")
        Me.ComboBox3.Anchor = CType(resources.GetObject("ComboBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ComboBox3.BackgroundImage = CType(resources.GetObject("ComboBox3.BackgroundImage"), System.Drawing.Image)
        Me.ComboBox3.DataSource = Me.ProgramView
        Me.ComboBox3.DisplayMember = "prog_Name"
        Me.ComboBox3.Dock = CType(resources.GetObject("ComboBox3.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Enabled = CType(resources.GetObject("ComboBox3.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.ComboBox3, resources.GetString("ComboBox3.Error"))
        Me.ComboBox3.Font = CType(resources.GetObject("ComboBox3.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.ComboBox3, CType(resources.GetObject("ComboBox3.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.ComboBox3, CType(resources.GetObject("ComboBox3.IconPadding"), Integer))
        Me.ComboBox3.ImeMode = CType(resources.GetObject("ComboBox3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBox3.IntegralHeight = CType(resources.GetObject("ComboBox3.IntegralHeight"), Boolean)
        Me.ComboBox3.ItemHeight = CType(resources.GetObject("ComboBox3.ItemHeight"), Integer)
        Me.ComboBox3.Location = CType(resources.GetObject("ComboBox3.Location"), System.Drawing.Point)
        Me.ComboBox3.MaxDropDownItems = CType(resources.GetObject("ComboBox3.MaxDropDownItems"), Integer)
        Me.ComboBox3.MaxLength = CType(resources.GetObject("ComboBox3.MaxLength"), Integer)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.RightToLeft = CType(resources.GetObject("ComboBox3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboBox3.Size = CType(resources.GetObject("ComboBox3.Size"), System.Drawing.Size)
        Me.ComboBox3.TabIndex = CType(resources.GetObject("ComboBox3.TabIndex"), Integer)
        Me.ComboBox3.Tag = ""
        Me.ComboBox3.Text = resources.GetString("ComboBox3.Text")
        Me.ComboBox3.ValueMember = "prog_UniId"
        Me.ComboBox3.Visible = CType(resources.GetObject("ComboBox3.Visible"), Boolean)
        '
        'AccomodationPNL
        '
        Me.AccomodationPNL.AccessibleDescription = resources.GetString("AccomodationPNL.AccessibleDescription")
        Me.AccomodationPNL.AccessibleName = resources.GetString("AccomodationPNL.AccessibleName")
        Me.AccomodationPNL.Anchor = CType(resources.GetObject("AccomodationPNL.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AccomodationPNL.AutoScroll = CType(resources.GetObject("AccomodationPNL.AutoScroll"), Boolean)
        Me.AccomodationPNL.AutoScrollMargin = CType(resources.GetObject("AccomodationPNL.AutoScrollMargin"), System.Drawing.Size)
        Me.AccomodationPNL.AutoScrollMinSize = CType(resources.GetObject("AccomodationPNL.AutoScrollMinSize"), System.Drawing.Size)
        Me.AccomodationPNL.BackgroundImage = CType(resources.GetObject("AccomodationPNL.BackgroundImage"), System.Drawing.Image)
        Me.AccomodationPNL.Controls.Add(Me.Label22)
        Me.AccomodationPNL.Controls.Add(Me.Accom_Days)
        Me.AccomodationPNL.Controls.Add(Me.Label58)
        Me.AccomodationPNL.Controls.Add(Me.AccomodationGrid)
        Me.AccomodationPNL.Controls.Add(Me.ComboBox5)
        Me.AccomodationPNL.Controls.Add(Me.Label14)
        Me.AccomodationPNL.Controls.Add(Me.Category)
        Me.AccomodationPNL.Controls.Add(Me.Accom_DateFrom)
        Me.AccomodationPNL.Controls.Add(Me.Accom_DateTo)
        Me.AccomodationPNL.Controls.Add(Me.AccomContGrid)
        Me.AccomodationPNL.Controls.Add(Me.Label41)
        Me.AccomodationPNL.Controls.Add(Me.AccomodationType_UniId)
        Me.AccomodationPNL.Controls.Add(Me.Label5)
        Me.AccomodationPNL.Dock = CType(resources.GetObject("AccomodationPNL.Dock"), System.Windows.Forms.DockStyle)
        Me.AccomodationPNL.Enabled = CType(resources.GetObject("AccomodationPNL.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.AccomodationPNL, resources.GetString("AccomodationPNL.Error"))
        Me.AccomodationPNL.Font = CType(resources.GetObject("AccomodationPNL.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.AccomodationPNL, CType(resources.GetObject("AccomodationPNL.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.AccomodationPNL, CType(resources.GetObject("AccomodationPNL.IconPadding"), Integer))
        Me.AccomodationPNL.ImeMode = CType(resources.GetObject("AccomodationPNL.ImeMode"), System.Windows.Forms.ImeMode)
        Me.AccomodationPNL.Location = CType(resources.GetObject("AccomodationPNL.Location"), System.Drawing.Point)
        Me.AccomodationPNL.Name = "AccomodationPNL"
        Me.AccomodationPNL.RightToLeft = CType(resources.GetObject("AccomodationPNL.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.AccomodationPNL.Size = CType(resources.GetObject("AccomodationPNL.Size"), System.Drawing.Size)
        Me.AccomodationPNL.TabIndex = CType(resources.GetObject("AccomodationPNL.TabIndex"), Integer)
        Me.AccomodationPNL.Text = resources.GetString("AccomodationPNL.Text")
        Me.AccomodationPNL.Visible = CType(resources.GetObject("AccomodationPNL.Visible"), Boolean)
        '
        'Label22
        '
        Me.Label22.AccessibleDescription = resources.GetString("Label22.AccessibleDescription")
        Me.Label22.AccessibleName = resources.GetString("Label22.AccessibleName")
        Me.Label22.Anchor = CType(resources.GetObject("Label22.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = CType(resources.GetObject("Label22.AutoSize"), Boolean)
        Me.Label22.Dock = CType(resources.GetObject("Label22.Dock"), System.Windows.Forms.DockStyle)
        Me.Label22.Enabled = CType(resources.GetObject("Label22.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label22, resources.GetString("Label22.Error"))
        Me.Label22.Font = CType(resources.GetObject("Label22.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label22, CType(resources.GetObject("Label22.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label22, CType(resources.GetObject("Label22.IconPadding"), Integer))
        Me.Label22.Image = CType(resources.GetObject("Label22.Image"), System.Drawing.Image)
        Me.Label22.ImageAlign = CType(resources.GetObject("Label22.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label22.ImageIndex = CType(resources.GetObject("Label22.ImageIndex"), Integer)
        Me.Label22.ImeMode = CType(resources.GetObject("Label22.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label22.Location = CType(resources.GetObject("Label22.Location"), System.Drawing.Point)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = CType(resources.GetObject("Label22.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label22.Size = CType(resources.GetObject("Label22.Size"), System.Drawing.Size)
        Me.Label22.TabIndex = CType(resources.GetObject("Label22.TabIndex"), Integer)
        Me.Label22.Text = resources.GetString("Label22.Text")
        Me.Label22.TextAlign = CType(resources.GetObject("Label22.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label22.Visible = CType(resources.GetObject("Label22.Visible"), Boolean)
        '
        'Accom_Days
        '
        Me.Accom_Days.AccessibleDescription = resources.GetString("Accom_Days.AccessibleDescription")
        Me.Accom_Days.AccessibleName = resources.GetString("Accom_Days.AccessibleName")
        Me.Accom_Days.Anchor = CType(resources.GetObject("Accom_Days.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Accom_Days.AutoSize = CType(resources.GetObject("Accom_Days.AutoSize"), Boolean)
        Me.Accom_Days.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Accom_Days.BackgroundImage = CType(resources.GetObject("Accom_Days.BackgroundImage"), System.Drawing.Image)
        Me.Accom_Days.Dock = CType(resources.GetObject("Accom_Days.Dock"), System.Windows.Forms.DockStyle)
        Me.Accom_Days.Enabled = CType(resources.GetObject("Accom_Days.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Accom_Days, resources.GetString("Accom_Days.Error"))
        Me.Accom_Days.Font = CType(resources.GetObject("Accom_Days.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Accom_Days, CType(resources.GetObject("Accom_Days.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Accom_Days, CType(resources.GetObject("Accom_Days.IconPadding"), Integer))
        Me.Accom_Days.ImeMode = CType(resources.GetObject("Accom_Days.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Accom_Days.Location = CType(resources.GetObject("Accom_Days.Location"), System.Drawing.Point)
        Me.Accom_Days.MaxLength = CType(resources.GetObject("Accom_Days.MaxLength"), Integer)
        Me.Accom_Days.Multiline = CType(resources.GetObject("Accom_Days.Multiline"), Boolean)
        Me.Accom_Days.Name = "Accom_Days"
        Me.Accom_Days.PasswordChar = CType(resources.GetObject("Accom_Days.PasswordChar"), Char)
        Me.Accom_Days.RightToLeft = CType(resources.GetObject("Accom_Days.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Accom_Days.ScrollBars = CType(resources.GetObject("Accom_Days.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.Accom_Days.Size = CType(resources.GetObject("Accom_Days.Size"), System.Drawing.Size)
        Me.Accom_Days.TabIndex = CType(resources.GetObject("Accom_Days.TabIndex"), Integer)
        Me.Accom_Days.Text = resources.GetString("Accom_Days.Text")
        Me.Accom_Days.TextAlign = CType(resources.GetObject("Accom_Days.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.Accom_Days.Visible = CType(resources.GetObject("Accom_Days.Visible"), Boolean)
        Me.Accom_Days.WordWrap = CType(resources.GetObject("Accom_Days.WordWrap"), Boolean)
        '
        'Label58
        '
        Me.Label58.AccessibleDescription = resources.GetString("Label58.AccessibleDescription")
        Me.Label58.AccessibleName = resources.GetString("Label58.AccessibleName")
        Me.Label58.Anchor = CType(resources.GetObject("Label58.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label58.AutoSize = CType(resources.GetObject("Label58.AutoSize"), Boolean)
        Me.Label58.Dock = CType(resources.GetObject("Label58.Dock"), System.Windows.Forms.DockStyle)
        Me.Label58.Enabled = CType(resources.GetObject("Label58.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label58, resources.GetString("Label58.Error"))
        Me.Label58.Font = CType(resources.GetObject("Label58.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label58, CType(resources.GetObject("Label58.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label58, CType(resources.GetObject("Label58.IconPadding"), Integer))
        Me.Label58.Image = CType(resources.GetObject("Label58.Image"), System.Drawing.Image)
        Me.Label58.ImageAlign = CType(resources.GetObject("Label58.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label58.ImageIndex = CType(resources.GetObject("Label58.ImageIndex"), Integer)
        Me.Label58.ImeMode = CType(resources.GetObject("Label58.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label58.Location = CType(resources.GetObject("Label58.Location"), System.Drawing.Point)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = CType(resources.GetObject("Label58.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label58.Size = CType(resources.GetObject("Label58.Size"), System.Drawing.Size)
        Me.Label58.TabIndex = CType(resources.GetObject("Label58.TabIndex"), Integer)
        Me.Label58.Text = resources.GetString("Label58.Text")
        Me.Label58.TextAlign = CType(resources.GetObject("Label58.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label58.Visible = CType(resources.GetObject("Label58.Visible"), Boolean)
        '
        'AccomodationGrid
        '
        Me.AccomodationGrid.AccessibleDescription = resources.GetString("AccomodationGrid.AccessibleDescription")
        Me.AccomodationGrid.AccessibleName = resources.GetString("AccomodationGrid.AccessibleName")
        Me.AccomodationGrid.AllowSorting = False
        Me.AccomodationGrid.Anchor = CType(resources.GetObject("AccomodationGrid.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AccomodationGrid.BackgroundImage = CType(resources.GetObject("AccomodationGrid.BackgroundImage"), System.Drawing.Image)
        Me.AccomodationGrid.CaptionFont = CType(resources.GetObject("AccomodationGrid.CaptionFont"), System.Drawing.Font)
        Me.AccomodationGrid.CaptionForeColor = System.Drawing.SystemColors.Info
        Me.AccomodationGrid.CaptionText = resources.GetString("AccomodationGrid.CaptionText")
        Me.AccomodationGrid.DataMember = ""
        Me.AccomodationGrid.DataSource = Me.AccomView
        Me.AccomodationGrid.Dock = CType(resources.GetObject("AccomodationGrid.Dock"), System.Windows.Forms.DockStyle)
        Me.AccomodationGrid.Enabled = CType(resources.GetObject("AccomodationGrid.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.AccomodationGrid, resources.GetString("AccomodationGrid.Error"))
        Me.AccomodationGrid.Font = CType(resources.GetObject("AccomodationGrid.Font"), System.Drawing.Font)
        Me.AccomodationGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ErrorProvider.SetIconAlignment(Me.AccomodationGrid, CType(resources.GetObject("AccomodationGrid.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.AccomodationGrid, CType(resources.GetObject("AccomodationGrid.IconPadding"), Integer))
        Me.AccomodationGrid.ImeMode = CType(resources.GetObject("AccomodationGrid.ImeMode"), System.Windows.Forms.ImeMode)
        Me.AccomodationGrid.Location = CType(resources.GetObject("AccomodationGrid.Location"), System.Drawing.Point)
        Me.AccomodationGrid.Name = "AccomodationGrid"
        Me.AccomodationGrid.RightToLeft = CType(resources.GetObject("AccomodationGrid.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.AccomodationGrid.RowHeaderWidth = 15
        Me.AccomodationGrid.Size = CType(resources.GetObject("AccomodationGrid.Size"), System.Drawing.Size)
        Me.AccomodationGrid.TabIndex = CType(resources.GetObject("AccomodationGrid.TabIndex"), Integer)
        Me.AccomodationGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle3})
        Me.AccomodationGrid.Visible = CType(resources.GetObject("AccomodationGrid.Visible"), Boolean)
        '
        'DataGridTableStyle3
        '
        Me.DataGridTableStyle3.AllowSorting = False
        Me.DataGridTableStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DataGridTableStyle3.DataGrid = Me.AccomodationGrid
        Me.DataGridTableStyle3.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridBoolColumn3, Me.DataGridTextBoxColumn6, Me.DataGridTextBoxColumn11, Me.DataGridTextBoxColumn13, Me.DataGridTextBoxColumn14})
        Me.DataGridTableStyle3.HeaderFont = CType(resources.GetObject("DataGridTableStyle3.HeaderFont"), System.Drawing.Font)
        Me.DataGridTableStyle3.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle3.MappingName = "istAccomodation"
        Me.DataGridTableStyle3.PreferredColumnWidth = CType(resources.GetObject("DataGridTableStyle3.PreferredColumnWidth"), Integer)
        Me.DataGridTableStyle3.PreferredRowHeight = CType(resources.GetObject("DataGridTableStyle3.PreferredRowHeight"), Integer)
        Me.DataGridTableStyle3.RowHeaderWidth = CType(resources.GetObject("DataGridTableStyle3.RowHeaderWidth"), Integer)
        '
        'DataGridBoolColumn3
        '
        Me.DataGridBoolColumn3.Alignment = CType(resources.GetObject("DataGridBoolColumn3.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridBoolColumn3.AllowNull = False
        Me.DataGridBoolColumn3.FalseValue = False
        Me.DataGridBoolColumn3.HeaderText = resources.GetString("DataGridBoolColumn3.HeaderText")
        Me.DataGridBoolColumn3.MappingName = resources.GetString("DataGridBoolColumn3.MappingName")
        Me.DataGridBoolColumn3.NullText = resources.GetString("DataGridBoolColumn3.NullText")
        Me.DataGridBoolColumn3.NullValue = CType(resources.GetObject("DataGridBoolColumn3.NullValue"), Object)
        Me.DataGridBoolColumn3.TrueValue = True
        Me.DataGridBoolColumn3.Width = CType(resources.GetObject("DataGridBoolColumn3.Width"), Integer)
        '
        'DataGridTextBoxColumn6
        '
        Me.DataGridTextBoxColumn6.Alignment = CType(resources.GetObject("DataGridTextBoxColumn6.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn6.Format = ""
        Me.DataGridTextBoxColumn6.FormatInfo = Nothing
        Me.DataGridTextBoxColumn6.HeaderText = resources.GetString("DataGridTextBoxColumn6.HeaderText")
    End Sub

End Class
