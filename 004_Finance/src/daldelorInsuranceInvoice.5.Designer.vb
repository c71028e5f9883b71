Partial Public Class daldelorInsuranceInvoice
    Inherits CaltaVik.DataForm

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorInsuranceInvoice))
        Me.DeleteDetailBTN.ImageIndex = CType(resources.GetObject("DeleteDetailBTN.ImageIndex"), Integer)
        Me.DeleteDetailBTN.ImageList = Me.ImageList
        Me.DeleteDetailBTN.ImeMode = CType(resources.GetObject("DeleteDetailBTN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DeleteDetailBTN.Location = CType(resources.GetObject("DeleteDetailBTN.Location"), System.Drawing.Point)
        Me.DeleteDetailBTN.Name = "DeleteDetailBTN"
        Me.DeleteDetailBTN.RightToLeft = CType(resources.GetObject("DeleteDetailBTN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DeleteDetailBTN.Size = CType(resources.GetObject("DeleteDetailBTN.Size"), System.Drawing.Size)
        Me.DeleteDetailBTN.TabIndex = CType(resources.GetObject("DeleteDetailBTN.TabIndex"), Integer)
        Me.DeleteDetailBTN.Tag = ""
        Me.DeleteDetailBTN.Text = resources.GetString("DeleteDetailBTN.Text")
        Me.DeleteDetailBTN.TextAlign = CType(resources.GetObject("DeleteDetailBTN.TextAlign"), System.Drawing.ContentAlignment)
        Me.DeleteDetailBTN.Visible = CType(resources.GetObject("DeleteDetailBTN.Visible"), Boolean)
        '
        'DetailGrid
        '
        Me.DetailGrid.AccessibleDescription = resources.GetString("DetailGrid.AccessibleDescription")
        Me.DetailGrid.AccessibleName = resources.GetString("DetailGrid.AccessibleName")
        Me.DetailGrid.Anchor = CType(resources.GetObject("DetailGrid.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DetailGrid.BackColor = System.Drawing.Color.LightYellow
        Me.DetailGrid.BackgroundImage = CType(resources.GetObject("DetailGrid.BackgroundImage"), System.Drawing.Image)
        Me.DetailGrid.CaptionFont = CType(resources.GetObject("DetailGrid.CaptionFont"), System.Drawing.Font)
        Me.DetailGrid.CaptionText = resources.GetString("DetailGrid.CaptionText")
        Me.DetailGrid.CaptionVisible = False
        Me.DetailGrid.DataMember = ""
        Me.DetailGrid.DataSource = Me.DetailView
        Me.DetailGrid.Dock = CType(resources.GetObject("DetailGrid.Dock"), System.Windows.Forms.DockStyle)
        Me.DetailGrid.Enabled = CType(resources.GetObject("DetailGrid.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.DetailGrid, resources.GetString("DetailGrid.Error"))
        Me.DetailGrid.Font = CType(resources.GetObject("DetailGrid.Font"), System.Drawing.Font)
        Me.DetailGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ErrorProvider.SetIconAlignment(Me.DetailGrid, CType(resources.GetObject("DetailGrid.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.DetailGrid, CType(resources.GetObject("DetailGrid.IconPadding"), Integer))
        Me.DetailGrid.ImeMode = CType(resources.GetObject("DetailGrid.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DetailGrid.Location = CType(resources.GetObject("DetailGrid.Location"), System.Drawing.Point)
        Me.DetailGrid.Name = "DetailGrid"
        Me.DetailGrid.ReadOnly = True
        Me.DetailGrid.RightToLeft = CType(resources.GetObject("DetailGrid.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DetailGrid.RowHeaderWidth = 15
        Me.DetailGrid.Size = CType(resources.GetObject("DetailGrid.Size"), System.Drawing.Size)
        Me.DetailGrid.TabIndex = CType(resources.GetObject("DetailGrid.TabIndex"), Integer)
        Me.DetailGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        Me.DetailGrid.Tag = "CONTROL"
        Me.DetailGrid.Visible = CType(resources.GetObject("DetailGrid.Visible"), Boolean)
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridTableStyle1.DataGrid = Me.DetailGrid
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn5, Me.DataGridTextBoxColumn3, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn4})
        Me.DataGridTableStyle1.HeaderFont = CType(resources.GetObject("DataGridTableStyle1.HeaderFont"), System.Drawing.Font)
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "istInsuranceInvoiceDetail"
        Me.DataGridTableStyle1.PreferredColumnWidth = CType(resources.GetObject("DataGridTableStyle1.PreferredColumnWidth"), Integer)
        Me.DataGridTableStyle1.PreferredRowHeight = CType(resources.GetObject("DataGridTableStyle1.PreferredRowHeight"), Integer)
        Me.DataGridTableStyle1.ReadOnly = True
        Me.DataGridTableStyle1.RowHeaderWidth = CType(resources.GetObject("DataGridTableStyle1.RowHeaderWidth"), Integer)
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Alignment = CType(resources.GetObject("DataGridTextBoxColumn1.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = resources.GetString("DataGridTextBoxColumn1.HeaderText")
        Me.DataGridTextBoxColumn1.MappingName = resources.GetString("DataGridTextBoxColumn1.MappingName")
        Me.DataGridTextBoxColumn1.NullText = resources.GetString("DataGridTextBoxColumn1.NullText")
        Me.DataGridTextBoxColumn1.Width = CType(resources.GetObject("DataGridTextBoxColumn1.Width"), Integer)
        '
        'DataGridTextBoxColumn5
        '
        Me.DataGridTextBoxColumn5.Alignment = CType(resources.GetObject("DataGridTextBoxColumn5.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn5.Format = ""
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.HeaderText = resources.GetString("DataGridTextBoxColumn5.HeaderText")
        Me.DataGridTextBoxColumn5.MappingName = resources.GetString("DataGridTextBoxColumn5.MappingName")
        Me.DataGridTextBoxColumn5.NullText = resources.GetString("DataGridTextBoxColumn5.NullText")
        Me.DataGridTextBoxColumn5.Width = CType(resources.GetObject("DataGridTextBoxColumn5.Width"), Integer)
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Alignment = CType(resources.GetObject("DataGridTextBoxColumn3.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn3.Format = "#####,####0.#0"
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = resources.GetString("DataGridTextBoxColumn3.HeaderText")
        Me.DataGridTextBoxColumn3.MappingName = resources.GetString("DataGridTextBoxColumn3.MappingName")
        Me.DataGridTextBoxColumn3.NullText = resources.GetString("DataGridTextBoxColumn3.NullText")
        Me.DataGridTextBoxColumn3.Width = CType(resources.GetObject("DataGridTextBoxColumn3.Width"), Integer)
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Alignment = CType(resources.GetObject("DataGridTextBoxColumn2.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = resources.GetString("DataGridTextBoxColumn2.HeaderText")
        Me.DataGridTextBoxColumn2.MappingName = resources.GetString("DataGridTextBoxColumn2.MappingName")
        Me.DataGridTextBoxColumn2.NullText = resources.GetString("DataGridTextBoxColumn2.NullText")
        Me.DataGridTextBoxColumn2.Width = CType(resources.GetObject("DataGridTextBoxColumn2.Width"), Integer)
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Alignment = CType(resources.GetObject("DataGridTextBoxColumn4.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn4.Format = "#####,####0.#0"
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = resources.GetString("DataGridTextBoxColumn4.HeaderText")
        Me.DataGridTextBoxColumn4.MappingName = resources.GetString("DataGridTextBoxColumn4.MappingName")
        Me.DataGridTextBoxColumn4.NullText = resources.GetString("DataGridTextBoxColumn4.NullText")
        Me.DataGridTextBoxColumn4.Width = CType(resources.GetObject("DataGridTextBoxColumn4.Width"), Integer)
        '
        'insinvdet_InsNumber
        '
        Me.insinvdet_InsNumber.AccessibleDescription = resources.GetString("insinvdet_InsNumber.AccessibleDescription")
        Me.insinvdet_InsNumber.AccessibleName = resources.GetString("insinvdet_InsNumber.AccessibleName")
        Me.insinvdet_InsNumber.Anchor = CType(resources.GetObject("insinvdet_InsNumber.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.insinvdet_InsNumber.AutoSize = CType(resources.GetObject("insinvdet_InsNumber.AutoSize"), Boolean)
        Me.insinvdet_InsNumber.BackColor = System.Drawing.Color.LightYellow
        Me.insinvdet_InsNumber.BackgroundImage = CType(resources.GetObject("insinvdet_InsNumber.BackgroundImage"), System.Drawing.Image)
        Me.insinvdet_InsNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailView, "insinvdet_InsNumber"))
        Me.insinvdet_InsNumber.Dock = CType(resources.GetObject("insinvdet_InsNumber.Dock"), System.Windows.Forms.DockStyle)
        Me.insinvdet_InsNumber.Enabled = CType(resources.GetObject("insinvdet_InsNumber.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.insinvdet_InsNumber, resources.GetString("insinvdet_InsNumber.Error"))
        Me.insinvdet_InsNumber.Font = CType(resources.GetObject("insinvdet_InsNumber.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.insinvdet_InsNumber, CType(resources.GetObject("insinvdet_InsNumber.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.insinvdet_InsNumber, CType(resources.GetObject("insinvdet_InsNumber.IconPadding"), Integer))
        Me.insinvdet_InsNumber.ImeMode = CType(resources.GetObject("insinvdet_InsNumber.ImeMode"), System.Windows.Forms.ImeMode)
        Me.insinvdet_InsNumber.Location = CType(resources.GetObject("insinvdet_InsNumber.Location"), System.Drawing.Point)
        Me.insinvdet_InsNumber.MaxLength = CType(resources.GetObject("insinvdet_InsNumber.MaxLength"), Integer)
        Me.insinvdet_InsNumber.Multiline = CType(resources.GetObject("insinvdet_InsNumber.Multiline"), Boolean)
        Me.insinvdet_InsNumber.Name = "insinvdet_InsNumber"
        Me.insinvdet_InsNumber.PasswordChar = CType(resources.GetObject("insinvdet_InsNumber.PasswordChar"), Char)
        Me.insinvdet_InsNumber.RightToLeft = CType(resources.GetObject("insinvdet_InsNumber.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.insinvdet_InsNumber.ScrollBars = CType(resources.GetObject("insinvdet_InsNumber.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.insinvdet_InsNumber.Size = CType(resources.GetObject("insinvdet_InsNumber.Size"), System.Drawing.Size)
        Me.insinvdet_InsNumber.TabIndex = CType(resources.GetObject("insinvdet_InsNumber.TabIndex"), Integer)
        Me.insinvdet_InsNumber.Tag = "INPUT"
        Me.insinvdet_InsNumber.Text = resources.GetString("insinvdet_InsNumber.Text")
        Me.insinvdet_InsNumber.TextAlign = CType(resources.GetObject("insinvdet_InsNumber.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.insinvdet_InsNumber.Visible = CType(resources.GetObject("insinvdet_InsNumber.Visible"), Boolean)
        Me.insinvdet_InsNumber.WordWrap = CType(resources.GetObject("insinvdet_InsNumber.WordWrap"), Boolean)
        '
        'insinvdet_Name
        '
        Me.insinvdet_Name.AccessibleDescription = resources.GetString("insinvdet_Name.AccessibleDescription")
        Me.insinvdet_Name.AccessibleName = resources.GetString("insinvdet_Name.AccessibleName")
        Me.insinvdet_Name.Anchor = CType(resources.GetObject("insinvdet_Name.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.insinvdet_Name.AutoSize = CType(resources.GetObject("insinvdet_Name.AutoSize"), Boolean)
        Me.insinvdet_Name.BackColor = System.Drawing.Color.LightYellow
        Me.insinvdet_Name.BackgroundImage = CType(resources.GetObject("insinvdet_Name.BackgroundImage"), System.Drawing.Image)
        Me.insinvdet_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailView, "insinvdet_Name"))
        Me.insinvdet_Name.Dock = CType(resources.GetObject("insinvdet_Name.Dock"), System.Windows.Forms.DockStyle)
        Me.insinvdet_Name.Enabled = CType(resources.GetObject("insinvdet_Name.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.insinvdet_Name, resources.GetString("insinvdet_Name.Error"))
        Me.insinvdet_Name.Font = CType(resources.GetObject("insinvdet_Name.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.insinvdet_Name, CType(resources.GetObject("insinvdet_Name.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.insinvdet_Name, CType(resources.GetObject("insinvdet_Name.IconPadding"), Integer))
        Me.insinvdet_Name.ImeMode = CType(resources.GetObject("insinvdet_Name.ImeMode"), System.Windows.Forms.ImeMode)
        Me.insinvdet_Name.Location = CType(resources.GetObject("insinvdet_Name.Location"), System.Drawing.Point)
        Me.insinvdet_Name.MaxLength = CType(resources.GetObject("insinvdet_Name.MaxLength"), Integer)
        Me.insinvdet_Name.Multiline = CType(resources.GetObject("insinvdet_Name.Multiline"), Boolean)
        Me.insinvdet_Name.Name = "insinvdet_Name"
        Me.insinvdet_Name.PasswordChar = CType(resources.GetObject("insinvdet_Name.PasswordChar"), Char)
        Me.insinvdet_Name.RightToLeft = CType(resources.GetObject("insinvdet_Name.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.insinvdet_Name.ScrollBars = CType(resources.GetObject("insinvdet_Name.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.insinvdet_Name.Size = CType(resources.GetObject("insinvdet_Name.Size"), System.Drawing.Size)
        Me.insinvdet_Name.TabIndex = CType(resources.GetObject("insinvdet_Name.TabIndex"), Integer)
        Me.insinvdet_Name.Tag = ""
        Me.insinvdet_Name.Text = resources.GetString("insinvdet_Name.Text")
        Me.insinvdet_Name.TextAlign = CType(resources.GetObject("insinvdet_Name.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.insinvdet_Name.Visible = CType(resources.GetObject("insinvdet_Name.Visible"), Boolean)
        Me.insinvdet_Name.WordWrap = CType(resources.GetObject("insinvdet_Name.WordWrap"), Boolean)
        '
        'Label18
        '
        Me.Label18.AccessibleDescription = resources.GetString("Label18.AccessibleDescription")
        Me.Label18.AccessibleName = resources.GetString("Label18.AccessibleName")
        Me.Label18.Anchor = CType(resources.GetObject("Label18.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = CType(resources.GetObject("Label18.AutoSize"), Boolean)
        Me.Label18.Dock = CType(resources.GetObject("Label18.Dock"), System.Windows.Forms.DockStyle)
        Me.Label18.Enabled = CType(resources.GetObject("Label18.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label18, resources.GetString("Label18.Error"))
        Me.Label18.Font = CType(resources.GetObject("Label18.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label18, CType(resources.GetObject("Label18.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label18, CType(resources.GetObject("Label18.IconPadding"), Integer))
        Me.Label18.Image = CType(resources.GetObject("Label18.Image"), System.Drawing.Image)
        Me.Label18.ImageAlign = CType(resources.GetObject("Label18.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label18.ImageIndex = CType(resources.GetObject("Label18.ImageIndex"), Integer)
        Me.Label18.ImeMode = CType(resources.GetObject("Label18.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label18.Location = CType(resources.GetObject("Label18.Location"), System.Drawing.Point)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = CType(resources.GetObject("Label18.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label18.Size = CType(resources.GetObject("Label18.Size"), System.Drawing.Size)
        Me.Label18.TabIndex = CType(resources.GetObject("Label18.TabIndex"), Integer)
        Me.Label18.Text = resources.GetString("Label18.Text")
        Me.Label18.TextAlign = CType(resources.GetObject("Label18.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label18.Visible = CType(resources.GetObject("Label18.Visible"), Boolean)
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
        'Label17
        '
        Me.Label17.AccessibleDescription = resources.GetString("Label17.AccessibleDescription")
        Me.Label17.AccessibleName = resources.GetString("Label17.AccessibleName")
        Me.Label17.Anchor = CType(resources.GetObject("Label17.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = CType(resources.GetObject("Label17.AutoSize"), Boolean)
        Me.Label17.Dock = CType(resources.GetObject("Label17.Dock"), System.Windows.Forms.DockStyle)
        Me.Label17.Enabled = CType(resources.GetObject("Label17.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label17, resources.GetString("Label17.Error"))
        Me.Label17.Font = CType(resources.GetObject("Label17.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label17, CType(resources.GetObject("Label17.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label17, CType(resources.GetObject("Label17.IconPadding"), Integer))
        Me.Label17.Image = CType(resources.GetObject("Label17.Image"), System.Drawing.Image)
        Me.Label17.ImageAlign = CType(resources.GetObject("Label17.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label17.ImageIndex = CType(resources.GetObject("Label17.ImageIndex"), Integer)
        Me.Label17.ImeMode = CType(resources.GetObject("Label17.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label17.Location = CType(resources.GetObject("Label17.Location"), System.Drawing.Point)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = CType(resources.GetObject("Label17.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label17.Size = CType(resources.GetObject("Label17.Size"), System.Drawing.Size)
        Me.Label17.TabIndex = CType(resources.GetObject("Label17.TabIndex"), Integer)
        Me.Label17.Text = resources.GetString("Label17.Text")
        Me.Label17.TextAlign = CType(resources.GetObject("Label17.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label17.Visible = CType(resources.GetObject("Label17.Visible"), Boolean)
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
        'SaveDetailBTN
        '
        Me.SaveDetailBTN.AccessibleDescription = resources.GetString("SaveDetailBTN.AccessibleDescription")
        Me.SaveDetailBTN.AccessibleName = resources.GetString("SaveDetailBTN.AccessibleName")
        Me.SaveDetailBTN.Anchor = CType(resources.GetObject("SaveDetailBTN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SaveDetailBTN.BackgroundImage = CType(resources.GetObject("SaveDetailBTN.BackgroundImage"), System.Drawing.Image)
        Me.SaveDetailBTN.Dock = CType(resources.GetObject("SaveDetailBTN.Dock"), System.Windows.Forms.DockStyle)
        Me.SaveDetailBTN.Enabled = CType(resources.GetObject("SaveDetailBTN.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.SaveDetailBTN, resources.GetString("SaveDetailBTN.Error"))
        Me.SaveDetailBTN.FlatStyle = CType(resources.GetObject("SaveDetailBTN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.SaveDetailBTN.Font = CType(resources.GetObject("SaveDetailBTN.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.SaveDetailBTN, CType(resources.GetObject("SaveDetailBTN.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.SaveDetailBTN, CType(resources.GetObject("SaveDetailBTN.IconPadding"), Integer))
        Me.SaveDetailBTN.Image = CType(resources.GetObject("SaveDetailBTN.Image"), System.Drawing.Image)
        Me.SaveDetailBTN.ImageAlign = CType(resources.GetObject("SaveDetailBTN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.SaveDetailBTN.ImageIndex = CType(resources.GetObject("SaveDetailBTN.ImageIndex"), Integer)
        Me.SaveDetailBTN.ImageList = Me.ImageList
        Me.SaveDetailBTN.ImeMode = CType(resources.GetObject("SaveDetailBTN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SaveDetailBTN.Location = CType(resources.GetObject("SaveDetailBTN.Location"), System.Drawing.Point)
        Me.SaveDetailBTN.Name = "SaveDetailBTN"
        Me.SaveDetailBTN.RightToLeft = CType(resources.GetObject("SaveDetailBTN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SaveDetailBTN.Size = CType(resources.GetObject("SaveDetailBTN.Size"), System.Drawing.Size)
        Me.SaveDetailBTN.TabIndex = CType(resources.GetObject("SaveDetailBTN.TabIndex"), Integer)
        Me.SaveDetailBTN.Tag = ""
        Me.SaveDetailBTN.Text = resources.GetString("SaveDetailBTN.Text")
        Me.SaveDetailBTN.TextAlign = CType(resources.GetObject("SaveDetailBTN.TextAlign"), System.Drawing.ContentAlignment)
        Me.SaveDetailBTN.Visible = CType(resources.GetObject("SaveDetailBTN.Visible"), Boolean)
        '
        'AddNewDetailBTN
        '
        Me.AddNewDetailBTN.AccessibleDescription = resources.GetString("AddNewDetailBTN.AccessibleDescription")
        Me.AddNewDetailBTN.AccessibleName = resources.GetString("AddNewDetailBTN.AccessibleName")
        Me.AddNewDetailBTN.Anchor = CType(resources.GetObject("AddNewDetailBTN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AddNewDetailBTN.BackgroundImage = CType(resources.GetObject("AddNewDetailBTN.BackgroundImage"), System.Drawing.Image)
        Me.AddNewDetailBTN.Dock = CType(resources.GetObject("AddNewDetailBTN.Dock"), System.Windows.Forms.DockStyle)
        Me.AddNewDetailBTN.Enabled = CType(resources.GetObject("AddNewDetailBTN.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.AddNewDetailBTN, resources.GetString("AddNewDetailBTN.Error"))
        Me.AddNewDetailBTN.FlatStyle = CType(resources.GetObject("AddNewDetailBTN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.AddNewDetailBTN.Font = CType(resources.GetObject("AddNewDetailBTN.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.AddNewDetailBTN, CType(resources.GetObject("AddNewDetailBTN.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.AddNewDetailBTN, CType(resources.GetObject("AddNewDetailBTN.IconPadding"), Integer))
        Me.AddNewDetailBTN.Image = CType(resources.GetObject("AddNewDetailBTN.Image"), System.Drawing.Image)
        Me.AddNewDetailBTN.ImageAlign = CType(resources.GetObject("AddNewDetailBTN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.AddNewDetailBTN.ImageIndex = CType(resources.GetObject("AddNewDetailBTN.ImageIndex"), Integer)
        Me.AddNewDetailBTN.ImageList = Me.ImageList
        Me.AddNewDetailBTN.ImeMode = CType(resources.GetObject("AddNewDetailBTN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.AddNewDetailBTN.Location = CType(resources.GetObject("AddNewDetailBTN.Location"), System.Drawing.Point)
        Me.AddNewDetailBTN.Name = "AddNewDetailBTN"
        Me.AddNewDetailBTN.RightToLeft = CType(resources.GetObject("AddNewDetailBTN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.AddNewDetailBTN.Size = CType(resources.GetObject("AddNewDetailBTN.Size"), System.Drawing.Size)
        Me.AddNewDetailBTN.TabIndex = CType(resources.GetObject("AddNewDetailBTN.TabIndex"), Integer)
        Me.AddNewDetailBTN.Tag = ""
        Me.AddNewDetailBTN.Text = resources.GetString("AddNewDetailBTN.Text")
        Me.AddNewDetailBTN.TextAlign = CType(resources.GetObject("AddNewDetailBTN.TextAlign"), System.Drawing.ContentAlignment)
        Me.AddNewDetailBTN.Visible = CType(resources.GetObject("AddNewDetailBTN.Visible"), Boolean)
        '
        'TabPage3
        '
        Me.TabPage3.AccessibleDescription = resources.GetString("TabPage3.AccessibleDescription")
        Me.TabPage3.AccessibleName = resources.GetString("TabPage3.AccessibleName")
        Me.TabPage3.Anchor = CType(resources.GetObject("TabPage3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage3.AutoScroll = CType(resources.GetObject("TabPage3.AutoScroll"), Boolean)
        Me.TabPage3.AutoScrollMargin = CType(resources.GetObject("TabPage3.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage3.AutoScrollMinSize = CType(resources.GetObject("TabPage3.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage3.BackgroundImage = CType(resources.GetObject("TabPage3.BackgroundImage"), System.Drawing.Image)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Controls.Add(Me.FinanceInfoGridInsurance1)
        Me.TabPage3.Controls.Add(Me.PayInBTN)
        Me.TabPage3.Dock = CType(resources.GetObject("TabPage3.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage3.Enabled = CType(resources.GetObject("TabPage3.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.TabPage3, resources.GetString("TabPage3.Error"))
        Me.TabPage3.Font = CType(resources.GetObject("TabPage3.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.TabPage3, CType(resources.GetObject("TabPage3.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.TabPage3, CType(resources.GetObject("TabPage3.IconPadding"), Integer))
        Me.TabPage3.ImageIndex = CType(resources.GetObject("TabPage3.ImageIndex"), Integer)
        Me.TabPage3.ImeMode = CType(resources.GetObject("TabPage3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage3.Location = CType(resources.GetObject("TabPage3.Location"), System.Drawing.Point)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.RightToLeft = CType(resources.GetObject("TabPage3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage3.Size = CType(resources.GetObject("TabPage3.Size"), System.Drawing.Size)
        Me.TabPage3.TabIndex = CType(resources.GetObject("TabPage3.TabIndex"), Integer)
        Me.TabPage3.Tag = "CONTAINER"
        Me.TabPage3.Text = resources.GetString("TabPage3.Text")
        Me.TabPage3.ToolTipText = resources.GetString("TabPage3.ToolTipText")
        Me.TabPage3.Visible = CType(resources.GetObject("TabPage3.Visible"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.c_FoglalasSzam)
        Me.GroupBox1.Controls.Add(Me.c_PoziSzam)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Dock = CType(resources.GetObject("GroupBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox1.Enabled = CType(resources.GetObject("GroupBox1.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.GroupBox1, resources.GetString("GroupBox1.Error"))
        Me.GroupBox1.Font = CType(resources.GetObject("GroupBox1.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.GroupBox1, CType(resources.GetObject("GroupBox1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.GroupBox1, CType(resources.GetObject("GroupBox1.IconPadding"), Integer))
        Me.GroupBox1.ImeMode = CType(resources.GetObject("GroupBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox1.Location = CType(resources.GetObject("GroupBox1.Location"), System.Drawing.Point)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = CType(resources.GetObject("GroupBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox1.Size = CType(resources.GetObject("GroupBox1.Size"), System.Drawing.Size)
        Me.GroupBox1.TabIndex = CType(resources.GetObject("GroupBox1.TabIndex"), Integer)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "CONTAINER"
        Me.GroupBox1.Text = resources.GetString("GroupBox1.Text")
        Me.GroupBox1.Visible = CType(resources.GetObject("GroupBox1.Visible"), Boolean)
        '
        'c_FoglalasSzam
        '
        Me.c_FoglalasSzam.AccessibleDescription = resources.GetString("c_FoglalasSzam.AccessibleDescription")
        Me.c_FoglalasSzam.AccessibleName = resources.GetString("c_FoglalasSzam.AccessibleName")
        Me.c_FoglalasSzam.Anchor = CType(resources.GetObject("c_FoglalasSzam.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.c_FoglalasSzam.AutoSize = CType(resources.GetObject("c_FoglalasSzam.AutoSize"), Boolean)
        Me.c_FoglalasSzam.BackColor = System.Drawing.Color.LightYellow
        Me.c_FoglalasSzam.BackgroundImage = CType(resources.GetObject("c_FoglalasSzam.BackgroundImage"), System.Drawing.Image)
        Me.c_FoglalasSzam.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "FoglalasSzam"))
        Me.c_FoglalasSzam.Dock = CType(resources.GetObject("c_FoglalasSzam.Dock"), System.Windows.Forms.DockStyle)
        Me.c_FoglalasSzam.Enabled = CType(resources.GetObject("c_FoglalasSzam.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.c_FoglalasSzam, resources.GetString("c_FoglalasSzam.Error"))
        Me.c_FoglalasSzam.Font = CType(resources.GetObject("c_FoglalasSzam.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.c_FoglalasSzam, CType(resources.GetObject("c_FoglalasSzam.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.c_FoglalasSzam, CType(resources.GetObject("c_FoglalasSzam.IconPadding"), Integer))
        Me.c_FoglalasSzam.ImeMode = CType(resources.GetObject("c_FoglalasSzam.ImeMode"), System.Windows.Forms.ImeMode)
        Me.c_FoglalasSzam.Location = CType(resources.GetObject("c_FoglalasSzam.Location"), System.Drawing.Point)
        Me.c_FoglalasSzam.MaxLength = CType(resources.GetObject("c_FoglalasSzam.MaxLength"), Integer)
        Me.c_FoglalasSzam.Multiline = CType(resources.GetObject("c_FoglalasSzam.Multiline"), Boolean)
        Me.c_FoglalasSzam.Name = "c_FoglalasSzam"
        Me.c_FoglalasSzam.PasswordChar = CType(resources.GetObject("c_FoglalasSzam.PasswordChar"), Char)
        Me.c_FoglalasSzam.RightToLeft = CType(resources.GetObject("c_FoglalasSzam.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.c_FoglalasSzam.ScrollBars = CType(resources.GetObject("c_FoglalasSzam.ScrollBars"), System.Windows.Forms.ScrollBars)
    End Sub

End Class
