Partial Public Class daldelorAccomodation
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorAccomodation))
        '
        'Label16
        '
        Me.Label16.Enabled = CType(resources.GetObject("Label16.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label16, resources.GetString("Label16.Error"))
        Me.Label16.Font = CType(resources.GetObject("Label16.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label16, CType(resources.GetObject("Label16.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label16, CType(resources.GetObject("Label16.IconPadding"), Integer))
        Me.Label16.Image = CType(resources.GetObject("Label16.Image"), System.Drawing.Image)
        Me.Label16.ImageAlign = CType(resources.GetObject("Label16.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label16.ImageIndex = CType(resources.GetObject("Label16.ImageIndex"), Integer)
        Me.Label16.ImeMode = CType(resources.GetObject("Label16.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label16.Location = CType(resources.GetObject("Label16.Location"), System.Drawing.Point)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = CType(resources.GetObject("Label16.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label16.Size = CType(resources.GetObject("Label16.Size"), System.Drawing.Size)
        Me.Label16.TabIndex = CType(resources.GetObject("Label16.TabIndex"), Integer)
        Me.Label16.Text = resources.GetString("Label16.Text")
        Me.Label16.TextAlign = CType(resources.GetObject("Label16.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label16.Visible = CType(resources.GetObject("Label16.Visible"), Boolean)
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
        'AccomRoomType_TabPage
        '
        Me.AccomRoomType_TabPage.AccessibleDescription = resources.GetString("AccomRoomType_TabPage.AccessibleDescription")
        Me.AccomRoomType_TabPage.AccessibleName = resources.GetString("AccomRoomType_TabPage.AccessibleName")
        Me.AccomRoomType_TabPage.Anchor = CType(resources.GetObject("AccomRoomType_TabPage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AccomRoomType_TabPage.AutoScroll = CType(resources.GetObject("AccomRoomType_TabPage.AutoScroll"), Boolean)
        Me.AccomRoomType_TabPage.AutoScrollMargin = CType(resources.GetObject("AccomRoomType_TabPage.AutoScrollMargin"), System.Drawing.Size)
        Me.AccomRoomType_TabPage.AutoScrollMinSize = CType(resources.GetObject("AccomRoomType_TabPage.AutoScrollMinSize"), System.Drawing.Size)
        Me.AccomRoomType_TabPage.BackgroundImage = CType(resources.GetObject("AccomRoomType_TabPage.BackgroundImage"), System.Drawing.Image)
        Me.AccomRoomType_TabPage.Controls.Add(Me.c_accomroomtype_ForeignAttribute)
        Me.AccomRoomType_TabPage.Controls.Add(Me.Label18)
        Me.AccomRoomType_TabPage.Controls.Add(Me.accomroomtype_DateHandler)
        Me.AccomRoomType_TabPage.Controls.Add(Me.AccomRoomTypeGrid)
        Me.AccomRoomType_TabPage.Controls.Add(Me.n_accroomtype_ExtraBed)
        Me.AccomRoomType_TabPage.Controls.Add(Me.n_accroomtype_Bed)
        Me.AccomRoomType_TabPage.Controls.Add(Me.Label15)
        Me.AccomRoomType_TabPage.Controls.Add(Me.Label14)
        Me.AccomRoomType_TabPage.Controls.Add(Me.c_accomroomtype_Attribute)
        Me.AccomRoomType_TabPage.Controls.Add(Me.Label11)
        Me.AccomRoomType_TabPage.Controls.Add(Me.ModifyRoomTypeBTN)
        Me.AccomRoomType_TabPage.Controls.Add(Me.AddNewRoomTypeBTN)
        Me.AccomRoomType_TabPage.Controls.Add(Me.Label7)
        Me.AccomRoomType_TabPage.Controls.Add(Me.n_accroomtype_roomtype_UniId)
        Me.AccomRoomType_TabPage.Controls.Add(Me.SaveRoomTypeBTN)
        Me.AccomRoomType_TabPage.Controls.Add(Me.DeleteRoomTypeBTN)
        Me.AccomRoomType_TabPage.Controls.Add(Me.CancelRoomTypeBTN)
        Me.AccomRoomType_TabPage.Dock = CType(resources.GetObject("AccomRoomType_TabPage.Dock"), System.Windows.Forms.DockStyle)
        Me.AccomRoomType_TabPage.Enabled = CType(resources.GetObject("AccomRoomType_TabPage.Enabled"), Boolean)
        Me.AccomRoomType_TabPage.Font = CType(resources.GetObject("AccomRoomType_TabPage.Font"), System.Drawing.Font)
        Me.AccomRoomType_TabPage.ImageIndex = CType(resources.GetObject("AccomRoomType_TabPage.ImageIndex"), Integer)
        Me.AccomRoomType_TabPage.ImeMode = CType(resources.GetObject("AccomRoomType_TabPage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.AccomRoomType_TabPage.Location = CType(resources.GetObject("AccomRoomType_TabPage.Location"), System.Drawing.Point)
        Me.AccomRoomType_TabPage.Name = "AccomRoomType_TabPage"
        Me.AccomRoomType_TabPage.RightToLeft = CType(resources.GetObject("AccomRoomType_TabPage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.AccomRoomType_TabPage.Size = CType(resources.GetObject("AccomRoomType_TabPage.Size"), System.Drawing.Size)
        Me.AccomRoomType_TabPage.TabIndex = CType(resources.GetObject("AccomRoomType_TabPage.TabIndex"), Integer)
        Me.AccomRoomType_TabPage.Tag = ""
        Me.AccomRoomType_TabPage.Text = resources.GetString("AccomRoomType_TabPage.Text")
        Me.AccomRoomType_TabPage.ToolTipText = resources.GetString("AccomRoomType_TabPage.ToolTipText")
        Me.AccomRoomType_TabPage.Visible = CType(resources.GetObject("AccomRoomType_TabPage.Visible"), Boolean)
        '
        'c_accomroomtype_ForeignAttribute
        '
        Me.c_accomroomtype_ForeignAttribute.AccessibleDescription = resources.GetString("c_accomroomtype_ForeignAttribute.AccessibleDescription")
        Me.c_accomroomtype_ForeignAttribute.AccessibleName = resources.GetString("c_accomroomtype_ForeignAttribute.AccessibleName")
        Me.c_accomroomtype_ForeignAttribute.Anchor = CType(resources.GetObject("c_accomroomtype_ForeignAttribute.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.c_accomroomtype_ForeignAttribute.AutoSize = CType(resources.GetObject("c_accomroomtype_ForeignAttribute.AutoSize"), Boolean)
        Me.c_accomroomtype_ForeignAttribute.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_accomroomtype_ForeignAttribute.BackgroundImage = CType(resources.GetObject("c_accomroomtype_ForeignAttribute.BackgroundImage"), System.Drawing.Image)
        Me.c_accomroomtype_ForeignAttribute.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RoomTypeView, "accomroomtype_ForeignAttribute"))
        Me.c_accomroomtype_ForeignAttribute.Dock = CType(resources.GetObject("c_accomroomtype_ForeignAttribute.Dock"), System.Windows.Forms.DockStyle)
        Me.c_accomroomtype_ForeignAttribute.Enabled = CType(resources.GetObject("c_accomroomtype_ForeignAttribute.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.c_accomroomtype_ForeignAttribute, resources.GetString("c_accomroomtype_ForeignAttribute.Error"))
        Me.c_accomroomtype_ForeignAttribute.Font = CType(resources.GetObject("c_accomroomtype_ForeignAttribute.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.c_accomroomtype_ForeignAttribute, CType(resources.GetObject("c_accomroomtype_ForeignAttribute.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.c_accomroomtype_ForeignAttribute, CType(resources.GetObject("c_accomroomtype_ForeignAttribute.IconPadding"), Integer))
        Me.c_accomroomtype_ForeignAttribute.ImeMode = CType(resources.GetObject("c_accomroomtype_ForeignAttribute.ImeMode"), System.Windows.Forms.ImeMode)
        Me.c_accomroomtype_ForeignAttribute.Location = CType(resources.GetObject("c_accomroomtype_ForeignAttribute.Location"), System.Drawing.Point)
        Me.c_accomroomtype_ForeignAttribute.MaxLength = CType(resources.GetObject("c_accomroomtype_ForeignAttribute.MaxLength"), Integer)
        Me.c_accomroomtype_ForeignAttribute.Multiline = CType(resources.GetObject("c_accomroomtype_ForeignAttribute.Multiline"), Boolean)
        Me.c_accomroomtype_ForeignAttribute.Name = "c_accomroomtype_ForeignAttribute"
        Me.c_accomroomtype_ForeignAttribute.PasswordChar = CType(resources.GetObject("c_accomroomtype_ForeignAttribute.PasswordChar"), Char)
        Me.c_accomroomtype_ForeignAttribute.RightToLeft = CType(resources.GetObject("c_accomroomtype_ForeignAttribute.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.c_accomroomtype_ForeignAttribute.ScrollBars = CType(resources.GetObject("c_accomroomtype_ForeignAttribute.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.c_accomroomtype_ForeignAttribute.Size = CType(resources.GetObject("c_accomroomtype_ForeignAttribute.Size"), System.Drawing.Size)
        Me.c_accomroomtype_ForeignAttribute.TabIndex = CType(resources.GetObject("c_accomroomtype_ForeignAttribute.TabIndex"), Integer)
        Me.c_accomroomtype_ForeignAttribute.Tag = "INPUT"
        Me.c_accomroomtype_ForeignAttribute.Text = resources.GetString("c_accomroomtype_ForeignAttribute.Text")
        Me.c_accomroomtype_ForeignAttribute.TextAlign = CType(resources.GetObject("c_accomroomtype_ForeignAttribute.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.c_accomroomtype_ForeignAttribute.Visible = CType(resources.GetObject("c_accomroomtype_ForeignAttribute.Visible"), Boolean)
        Me.c_accomroomtype_ForeignAttribute.WordWrap = CType(resources.GetObject("c_accomroomtype_ForeignAttribute.WordWrap"), Boolean)
        '
        'RoomTypeView
        '
        Me.RoomTypeView.Table = Me.AccomodationDS.istAccomRoomType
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
        'accomroomtype_DateHandler
        '
        Me.accomroomtype_DateHandler.AccessibleDescription = resources.GetString("accomroomtype_DateHandler.AccessibleDescription")
        Me.accomroomtype_DateHandler.AccessibleName = resources.GetString("accomroomtype_DateHandler.AccessibleName")
        Me.accomroomtype_DateHandler.Anchor = CType(resources.GetObject("accomroomtype_DateHandler.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.accomroomtype_DateHandler.Appearance = CType(resources.GetObject("accomroomtype_DateHandler.Appearance"), System.Windows.Forms.Appearance)
        Me.accomroomtype_DateHandler.BackgroundImage = CType(resources.GetObject("accomroomtype_DateHandler.BackgroundImage"), System.Drawing.Image)
        Me.accomroomtype_DateHandler.CheckAlign = CType(resources.GetObject("accomroomtype_DateHandler.CheckAlign"), System.Drawing.ContentAlignment)
        Me.accomroomtype_DateHandler.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.RoomTypeView, "accomroomtype_DateHandler"))
        Me.accomroomtype_DateHandler.Dock = CType(resources.GetObject("accomroomtype_DateHandler.Dock"), System.Windows.Forms.DockStyle)
        Me.accomroomtype_DateHandler.Enabled = CType(resources.GetObject("accomroomtype_DateHandler.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.accomroomtype_DateHandler, resources.GetString("accomroomtype_DateHandler.Error"))
        Me.accomroomtype_DateHandler.FlatStyle = CType(resources.GetObject("accomroomtype_DateHandler.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.accomroomtype_DateHandler.Font = CType(resources.GetObject("accomroomtype_DateHandler.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.accomroomtype_DateHandler, CType(resources.GetObject("accomroomtype_DateHandler.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.accomroomtype_DateHandler, CType(resources.GetObject("accomroomtype_DateHandler.IconPadding"), Integer))
        Me.accomroomtype_DateHandler.Image = CType(resources.GetObject("accomroomtype_DateHandler.Image"), System.Drawing.Image)
        Me.accomroomtype_DateHandler.ImageAlign = CType(resources.GetObject("accomroomtype_DateHandler.ImageAlign"), System.Drawing.ContentAlignment)
        Me.accomroomtype_DateHandler.ImageIndex = CType(resources.GetObject("accomroomtype_DateHandler.ImageIndex"), Integer)
        Me.accomroomtype_DateHandler.ImeMode = CType(resources.GetObject("accomroomtype_DateHandler.ImeMode"), System.Windows.Forms.ImeMode)
        Me.accomroomtype_DateHandler.Location = CType(resources.GetObject("accomroomtype_DateHandler.Location"), System.Drawing.Point)
        Me.accomroomtype_DateHandler.Name = "accomroomtype_DateHandler"
        Me.accomroomtype_DateHandler.RightToLeft = CType(resources.GetObject("accomroomtype_DateHandler.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.accomroomtype_DateHandler.Size = CType(resources.GetObject("accomroomtype_DateHandler.Size"), System.Drawing.Size)
        Me.accomroomtype_DateHandler.TabIndex = CType(resources.GetObject("accomroomtype_DateHandler.TabIndex"), Integer)
        Me.accomroomtype_DateHandler.Tag = "INPUT"
        Me.accomroomtype_DateHandler.Text = resources.GetString("accomroomtype_DateHandler.Text")
        Me.accomroomtype_DateHandler.TextAlign = CType(resources.GetObject("accomroomtype_DateHandler.TextAlign"), System.Drawing.ContentAlignment)
        Me.accomroomtype_DateHandler.Visible = CType(resources.GetObject("accomroomtype_DateHandler.Visible"), Boolean)
        '
        'AccomRoomTypeGrid
        '
        Me.AccomRoomTypeGrid.AccessibleDescription = resources.GetString("AccomRoomTypeGrid.AccessibleDescription")
        Me.AccomRoomTypeGrid.AccessibleName = resources.GetString("AccomRoomTypeGrid.AccessibleName")
        Me.AccomRoomTypeGrid.Anchor = CType(resources.GetObject("AccomRoomTypeGrid.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AccomRoomTypeGrid.BackgroundImage = CType(resources.GetObject("AccomRoomTypeGrid.BackgroundImage"), System.Drawing.Image)
        Me.AccomRoomTypeGrid.CaptionFont = CType(resources.GetObject("AccomRoomTypeGrid.CaptionFont"), System.Drawing.Font)
        Me.AccomRoomTypeGrid.CaptionText = resources.GetString("AccomRoomTypeGrid.CaptionText")
        Me.AccomRoomTypeGrid.CaptionVisible = False
        Me.AccomRoomTypeGrid.DataMember = ""
        Me.AccomRoomTypeGrid.DataSource = Me.RoomTypeView
        Me.AccomRoomTypeGrid.Dock = CType(resources.GetObject("AccomRoomTypeGrid.Dock"), System.Windows.Forms.DockStyle)
        Me.AccomRoomTypeGrid.Enabled = CType(resources.GetObject("AccomRoomTypeGrid.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.AccomRoomTypeGrid, resources.GetString("AccomRoomTypeGrid.Error"))
        Me.AccomRoomTypeGrid.Font = CType(resources.GetObject("AccomRoomTypeGrid.Font"), System.Drawing.Font)
        Me.AccomRoomTypeGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ErrorProvider.SetIconAlignment(Me.AccomRoomTypeGrid, CType(resources.GetObject("AccomRoomTypeGrid.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.AccomRoomTypeGrid, CType(resources.GetObject("AccomRoomTypeGrid.IconPadding"), Integer))
        Me.AccomRoomTypeGrid.ImeMode = CType(resources.GetObject("AccomRoomTypeGrid.ImeMode"), System.Windows.Forms.ImeMode)
        Me.AccomRoomTypeGrid.Location = CType(resources.GetObject("AccomRoomTypeGrid.Location"), System.Drawing.Point)
        Me.AccomRoomTypeGrid.Name = "AccomRoomTypeGrid"
        Me.AccomRoomTypeGrid.ReadOnly = True
        Me.AccomRoomTypeGrid.RightToLeft = CType(resources.GetObject("AccomRoomTypeGrid.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.AccomRoomTypeGrid.RowHeaderWidth = 15
        Me.AccomRoomTypeGrid.Size = CType(resources.GetObject("AccomRoomTypeGrid.Size"), System.Drawing.Size)
        Me.AccomRoomTypeGrid.TabIndex = CType(resources.GetObject("AccomRoomTypeGrid.TabIndex"), Integer)
        Me.AccomRoomTypeGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        Me.AccomRoomTypeGrid.Tag = "CONTROL"
        Me.AccomRoomTypeGrid.Visible = CType(resources.GetObject("AccomRoomTypeGrid.Visible"), Boolean)
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.AllowSorting = False
        Me.DataGridTableStyle1.BackColor = System.Drawing.SystemColors.Info
        Me.DataGridTableStyle1.DataGrid = Me.AccomRoomTypeGrid
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn3, Me.DataGridTextBoxColumn4})
        Me.DataGridTableStyle1.HeaderFont = CType(resources.GetObject("DataGridTableStyle1.HeaderFont"), System.Drawing.Font)
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "istAccomRoomType"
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
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Alignment = CType(resources.GetObject("DataGridTextBoxColumn3.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = resources.GetString("DataGridTextBoxColumn3.HeaderText")
        Me.DataGridTextBoxColumn3.MappingName = resources.GetString("DataGridTextBoxColumn3.MappingName")
        Me.DataGridTextBoxColumn3.NullText = resources.GetString("DataGridTextBoxColumn3.NullText")
        Me.DataGridTextBoxColumn3.Width = CType(resources.GetObject("DataGridTextBoxColumn3.Width"), Integer)
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Alignment = CType(resources.GetObject("DataGridTextBoxColumn4.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn4.Format = ""
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = resources.GetString("DataGridTextBoxColumn4.HeaderText")
        Me.DataGridTextBoxColumn4.MappingName = resources.GetString("DataGridTextBoxColumn4.MappingName")
        Me.DataGridTextBoxColumn4.NullText = resources.GetString("DataGridTextBoxColumn4.NullText")
        Me.DataGridTextBoxColumn4.Width = CType(resources.GetObject("DataGridTextBoxColumn4.Width"), Integer)
        '
        'n_accroomtype_ExtraBed
        '
        Me.n_accroomtype_ExtraBed.AcceptsEscape = CType(resources.GetObject("n_accroomtype_ExtraBed.AcceptsEscape"), Boolean)
        Me.n_accroomtype_ExtraBed.AccessibleDescription = resources.GetString("n_accroomtype_ExtraBed.AccessibleDescription")
        Me.n_accroomtype_ExtraBed.AccessibleName = resources.GetString("n_accroomtype_ExtraBed.AccessibleName")
        Me.n_accroomtype_ExtraBed.AllowDbNull = False
        Me.n_accroomtype_ExtraBed.Anchor = CType(resources.GetObject("n_accroomtype_ExtraBed.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.n_accroomtype_ExtraBed.AutoSize = CType(resources.GetObject("n_accroomtype_ExtraBed.AutoSize"), Boolean)
        Me.n_accroomtype_ExtraBed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_accroomtype_ExtraBed.BackgroundImage = CType(resources.GetObject("n_accroomtype_ExtraBed.BackgroundImage"), System.Drawing.Image)
        Me.n_accroomtype_ExtraBed.BorderStyle = CType(resources.GetObject("n_accroomtype_ExtraBed.BorderStyle"), System.Windows.Forms.BorderStyle)
        Me.n_accroomtype_ExtraBed.CaseSensitive = CType(resources.GetObject("n_accroomtype_ExtraBed.CaseSensitive"), Boolean)
        Me.n_accroomtype_ExtraBed.CopyWithLiterals = CType(resources.GetObject("n_accroomtype_ExtraBed.CopyWithLiterals"), Boolean)
        Me.n_accroomtype_ExtraBed.Culture = CType(resources.GetObject("n_accroomtype_ExtraBed.Culture"), Integer)
        Me.n_accroomtype_ExtraBed.CurrentTimeZone = CType(resources.GetObject("n_accroomtype_ExtraBed.CurrentTimeZone"), Boolean)
        Me.n_accroomtype_ExtraBed.CustomFormat = resources.GetString("n_accroomtype_ExtraBed.CustomFormat")
        Me.n_accroomtype_ExtraBed.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RoomTypeView, "accomroomtype_ExtraBed"))
        Me.n_accroomtype_ExtraBed.DataType = GetType(Integer)
        Me.n_accroomtype_ExtraBed.DaylightTimeAdjustment = CType(resources.GetObject("n_accroomtype_ExtraBed.DaylightTimeAdjustment"), C1.Win.C1Input.DaylightTimeAdjustmentEnum)
        Me.n_accroomtype_ExtraBed.DisplayFormat.CustomFormat = resources.GetString("n_accroomtype_ExtraBed.DisplayFormat.CustomFormat")
        Me.n_accroomtype_ExtraBed.DisplayFormat.FormatType = CType(resources.GetObject("n_accroomtype_ExtraBed.DisplayFormat.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.n_accroomtype_ExtraBed.DisplayFormat.Inherit = CType(resources.GetObject("n_accroomtype_ExtraBed.DisplayFormat.Inherit"), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.n_accroomtype_ExtraBed.DisplayFormat.NullText = resources.GetString("n_accroomtype_ExtraBed.DisplayFormat.NullText")
        Me.n_accroomtype_ExtraBed.DisplayFormat.TrimEnd = CType(resources.GetObject("n_accroomtype_ExtraBed.DisplayFormat.TrimEnd"), Boolean)
        Me.n_accroomtype_ExtraBed.DisplayFormat.TrimStart = CType(resources.GetObject("n_accroomtype_ExtraBed.DisplayFormat.TrimStart"), Boolean)
        Me.n_accroomtype_ExtraBed.Dock = CType(resources.GetObject("n_accroomtype_ExtraBed.Dock"), System.Windows.Forms.DockStyle)
        Me.n_accroomtype_ExtraBed.EditFormat.CustomFormat = resources.GetString("n_accroomtype_ExtraBed.EditFormat.CustomFormat")
        Me.n_accroomtype_ExtraBed.EditFormat.FormatType = CType(resources.GetObject("n_accroomtype_ExtraBed.EditFormat.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.n_accroomtype_ExtraBed.EditFormat.Inherit = CType(resources.GetObject("n_accroomtype_ExtraBed.EditFormat.Inherit"), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.n_accroomtype_ExtraBed.EditFormat.NullText = resources.GetString("n_accroomtype_ExtraBed.EditFormat.NullText")
        Me.n_accroomtype_ExtraBed.EditFormat.TrimEnd = CType(resources.GetObject("n_accroomtype_ExtraBed.EditFormat.TrimEnd"), Boolean)
        Me.n_accroomtype_ExtraBed.EditFormat.TrimStart = CType(resources.GetObject("n_accroomtype_ExtraBed.EditFormat.TrimStart"), Boolean)
        Me.n_accroomtype_ExtraBed.EditMask = resources.GetString("n_accroomtype_ExtraBed.EditMask")
        Me.n_accroomtype_ExtraBed.EmptyAsNull = CType(resources.GetObject("n_accroomtype_ExtraBed.EmptyAsNull"), Boolean)
        Me.n_accroomtype_ExtraBed.Enabled = CType(resources.GetObject("n_accroomtype_ExtraBed.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.n_accroomtype_ExtraBed, resources.GetString("n_accroomtype_ExtraBed.Error"))
        Me.n_accroomtype_ExtraBed.ErrorInfo.BeepOnError = CType(resources.GetObject("n_accroomtype_ExtraBed.ErrorInfo.BeepOnError"), Boolean)
        Me.n_accroomtype_ExtraBed.ErrorInfo.ErrorMessage = resources.GetString("n_accroomtype_ExtraBed.ErrorInfo.ErrorMessage")
        Me.n_accroomtype_ExtraBed.ErrorInfo.ErrorMessageCaption = resources.GetString("n_accroomtype_ExtraBed.ErrorInfo.ErrorMessageCaption")
        Me.n_accroomtype_ExtraBed.ErrorInfo.ShowErrorMessage = CType(resources.GetObject("n_accroomtype_ExtraBed.ErrorInfo.ShowErrorMessage"), Boolean)
        Me.n_accroomtype_ExtraBed.ErrorInfo.ValueOnError = resources.GetObject("n_accroomtype_ExtraBed.ErrorInfo.ValueOnError")
        Me.n_accroomtype_ExtraBed.Font = CType(resources.GetObject("n_accroomtype_ExtraBed.Font"), System.Drawing.Font)
        Me.n_accroomtype_ExtraBed.FormatType = CType(resources.GetObject("n_accroomtype_ExtraBed.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.n_accroomtype_ExtraBed.GMTOffset = CType(resources.GetObject("n_accroomtype_ExtraBed.GMTOffset"), System.TimeSpan)
        Me.ErrorProvider.SetIconAlignment(Me.n_accroomtype_ExtraBed, CType(resources.GetObject("n_accroomtype_ExtraBed.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.n_accroomtype_ExtraBed, CType(resources.GetObject("n_accroomtype_ExtraBed.IconPadding"), Integer))
        Me.n_accroomtype_ExtraBed.ImeMode = CType(resources.GetObject("n_accroomtype_ExtraBed.ImeMode"), System.Windows.Forms.ImeMode)
        Me.n_accroomtype_ExtraBed.InitialSelection = CType(resources.GetObject("n_accroomtype_ExtraBed.InitialSelection"), C1.Win.C1Input.InitialSelectionEnum)
        Me.n_accroomtype_ExtraBed.Location = CType(resources.GetObject("n_accroomtype_ExtraBed.Location"), System.Drawing.Point)
        Me.n_accroomtype_ExtraBed.MaskInfo.AutoTabWhenFilled = CType(resources.GetObject("n_accroomtype_ExtraBed.MaskInfo.AutoTabWhenFilled"), Boolean)
        Me.n_accroomtype_ExtraBed.MaskInfo.CaseSensitive = CType(resources.GetObject("n_accroomtype_ExtraBed.MaskInfo.CaseSensitive"), Boolean)
        Me.n_accroomtype_ExtraBed.MaskInfo.CopyWithLiterals = CType(resources.GetObject("n_accroomtype_ExtraBed.MaskInfo.CopyWithLiterals"), Boolean)
        Me.n_accroomtype_ExtraBed.MaskInfo.EditMask = resources.GetString("n_accroomtype_ExtraBed.MaskInfo.EditMask")
        Me.n_accroomtype_ExtraBed.MaskInfo.EmptyAsNull = CType(resources.GetObject("n_accroomtype_ExtraBed.MaskInfo.EmptyAsNull"), Boolean)
        Me.n_accroomtype_ExtraBed.MaskInfo.ErrorMessage = resources.GetString("n_accroomtype_ExtraBed.MaskInfo.ErrorMessage")
        Me.n_accroomtype_ExtraBed.MaskInfo.Inherit = CType(resources.GetObject("n_accroomtype_ExtraBed.MaskInfo.Inherit"), C1.Win.C1Input.MaskInfoInheritFlags)
        Me.n_accroomtype_ExtraBed.MaskInfo.PromptChar = CType(resources.GetObject("n_accroomtype_ExtraBed.MaskInfo.PromptChar"), Char)
        Me.n_accroomtype_ExtraBed.MaskInfo.ShowLiterals = CType(resources.GetObject("n_accroomtype_ExtraBed.MaskInfo.ShowLiterals"), C1.Win.C1Input.ShowLiteralsEnum)
        Me.n_accroomtype_ExtraBed.MaskInfo.StoredEmptyChar = CType(resources.GetObject("n_accroomtype_ExtraBed.MaskInfo.StoredEmptyChar"), Char)
        Me.n_accroomtype_ExtraBed.MaxLength = CType(resources.GetObject("n_accroomtype_ExtraBed.MaxLength"), Integer)
        Me.n_accroomtype_ExtraBed.Multiline = CType(resources.GetObject("n_accroomtype_ExtraBed.Multiline"), Boolean)
        Me.n_accroomtype_ExtraBed.Name = "n_accroomtype_ExtraBed"
        Me.n_accroomtype_ExtraBed.NullText = resources.GetString("n_accroomtype_ExtraBed.NullText")
        Me.n_accroomtype_ExtraBed.NumericInputKeys = CType(0, C1.Win.C1Input.NumericInputKeyFlags)
        Me.n_accroomtype_ExtraBed.ParseInfo.CaseSensitive = CType(resources.GetObject("n_accroomtype_ExtraBed.ParseInfo.CaseSensitive"), Boolean)
        Me.n_accroomtype_ExtraBed.ParseInfo.CustomFormat = resources.GetString("n_accroomtype_ExtraBed.ParseInfo.CustomFormat")
        Me.n_accroomtype_ExtraBed.ParseInfo.DateTimeStyle = CType(resources.GetObject("n_accroomtype_ExtraBed.ParseInfo.DateTimeStyle"), C1.Win.C1Input.DateTimeStyleFlags)
        Me.n_accroomtype_ExtraBed.ParseInfo.EmptyAsNull = CType(resources.GetObject("n_accroomtype_ExtraBed.ParseInfo.EmptyAsNull"), Boolean)
        Me.n_accroomtype_ExtraBed.ParseInfo.ErrorMessage = resources.GetString("n_accroomtype_ExtraBed.ParseInfo.ErrorMessage")
        Me.n_accroomtype_ExtraBed.ParseInfo.FormatType = CType(resources.GetObject("n_accroomtype_ExtraBed.ParseInfo.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.n_accroomtype_ExtraBed.ParseInfo.Inherit = CType(resources.GetObject("n_accroomtype_ExtraBed.ParseInfo.Inherit"), C1.Win.C1Input.ParseInfoInheritFlags)
        Me.n_accroomtype_ExtraBed.ParseInfo.NullText = resources.GetString("n_accroomtype_ExtraBed.ParseInfo.NullText")
        Me.n_accroomtype_ExtraBed.ParseInfo.NumberStyle = CType(resources.GetObject("n_accroomtype_ExtraBed.ParseInfo.NumberStyle"), C1.Win.C1Input.NumberStyleFlags)
        Me.n_accroomtype_ExtraBed.ParseInfo.TrimEnd = CType(resources.GetObject("n_accroomtype_ExtraBed.ParseInfo.TrimEnd"), Boolean)
        Me.n_accroomtype_ExtraBed.ParseInfo.TrimStart = CType(resources.GetObject("n_accroomtype_ExtraBed.ParseInfo.TrimStart"), Boolean)
        Me.n_accroomtype_ExtraBed.PasswordChar = CType(resources.GetObject("n_accroomtype_ExtraBed.PasswordChar"), Char)
        Me.n_accroomtype_ExtraBed.PostValidation.CaseSensitive = CType(resources.GetObject("n_accroomtype_ExtraBed.PostValidation.CaseSensitive"), Boolean)
        Me.n_accroomtype_ExtraBed.PostValidation.ErrorMessage = resources.GetString("n_accroomtype_ExtraBed.PostValidation.ErrorMessage")
        Me.n_accroomtype_ExtraBed.PostValidation.Inherit = CType(resources.GetObject("n_accroomtype_ExtraBed.PostValidation.Inherit"), C1.Win.C1Input.PostValidationInheritFlags)
        Me.n_accroomtype_ExtraBed.PostValidation.Validation = CType(resources.GetObject("n_accroomtype_ExtraBed.PostValidation.Validation"), C1.Win.C1Input.PostValidationTypeEnum)
        Me.n_accroomtype_ExtraBed.PostValidation.Values = CType(resources.GetObject("n_accroomtype_ExtraBed.PostValidation.Values"), System.Array)
        Me.n_accroomtype_ExtraBed.PostValidation.ValuesExcluded = CType(resources.GetObject("n_accroomtype_ExtraBed.PostValidation.ValuesExcluded"), System.Array)
        Me.n_accroomtype_ExtraBed.PreValidation.CaseSensitive = CType(resources.GetObject("n_accroomtype_ExtraBed.PreValidation.CaseSensitive"), Boolean)
        Me.n_accroomtype_ExtraBed.PreValidation.ErrorMessage = resources.GetString("n_accroomtype_ExtraBed.PreValidation.ErrorMessage")
        Me.n_accroomtype_ExtraBed.PreValidation.Inherit = CType(resources.GetObject("n_accroomtype_ExtraBed.PreValidation.Inherit"), C1.Win.C1Input.PreValidationInheritFlags)
        Me.n_accroomtype_ExtraBed.PreValidation.ItemSeparator = resources.GetString("n_accroomtype_ExtraBed.PreValidation.ItemSeparator")
        Me.n_accroomtype_ExtraBed.PreValidation.PatternString = resources.GetString("n_accroomtype_ExtraBed.PreValidation.PatternString")
        Me.n_accroomtype_ExtraBed.PreValidation.RegexOptions = CType(resources.GetObject("n_accroomtype_ExtraBed.PreValidation.RegexOptions"), C1.Win.C1Input.RegexOptionFlags)
        Me.n_accroomtype_ExtraBed.PreValidation.TrimEnd = CType(resources.GetObject("n_accroomtype_ExtraBed.PreValidation.TrimEnd"), Boolean)
        Me.n_accroomtype_ExtraBed.PreValidation.TrimStart = CType(resources.GetObject("n_accroomtype_ExtraBed.PreValidation.TrimStart"), Boolean)
        Me.n_accroomtype_ExtraBed.PreValidation.Validation = CType(resources.GetObject("n_accroomtype_ExtraBed.PreValidation.Validation"), C1.Win.C1Input.PreValidationTypeEnum)
        Me.n_accroomtype_ExtraBed.RightToLeft = CType(resources.GetObject("n_accroomtype_ExtraBed.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.n_accroomtype_ExtraBed.ScrollBars = CType(resources.GetObject("n_accroomtype_ExtraBed.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.n_accroomtype_ExtraBed.ShowFocusRectangle = CType(resources.GetObject("n_accroomtype_ExtraBed.ShowFocusRectangle"), Boolean)
        Me.n_accroomtype_ExtraBed.Size = CType(resources.GetObject("n_accroomtype_ExtraBed.Size"), System.Drawing.Size)
        Me.n_accroomtype_ExtraBed.TabIndex = CType(resources.GetObject("n_accroomtype_ExtraBed.TabIndex"), Integer)
        Me.n_accroomtype_ExtraBed.Tag = resources.GetString("n_accroomtype_ExtraBed.Tag")
        Me.n_accroomtype_ExtraBed.Text = resources.GetString("n_accroomtype_ExtraBed.Text")
        Me.n_accroomtype_ExtraBed.TextAlign = CType(resources.GetObject("n_accroomtype_ExtraBed.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.n_accroomtype_ExtraBed.TrimEnd = CType(resources.GetObject("n_accroomtype_ExtraBed.TrimEnd"), Boolean)
        Me.n_accroomtype_ExtraBed.TrimStart = CType(resources.GetObject("n_accroomtype_ExtraBed.TrimStart"), Boolean)
        Me.n_accroomtype_ExtraBed.UserCultureOverride = CType(resources.GetObject("n_accroomtype_ExtraBed.UserCultureOverride"), Boolean)
        Me.n_accroomtype_ExtraBed.Value = resources.GetObject("n_accroomtype_ExtraBed.Value")
        Me.n_accroomtype_ExtraBed.VerticalAlign = CType(resources.GetObject("n_accroomtype_ExtraBed.VerticalAlign"), C1.Win.C1Input.VerticalAlignEnum)
        Me.n_accroomtype_ExtraBed.Visible = CType(resources.GetObject("n_accroomtype_ExtraBed.Visible"), Boolean)
        Me.n_accroomtype_ExtraBed.WordWrap = CType(resources.GetObject("n_accroomtype_ExtraBed.WordWrap"), Boolean)
        '
        'n_accroomtype_Bed
        '
        Me.n_accroomtype_Bed.AcceptsEscape = CType(resources.GetObject("n_accroomtype_Bed.AcceptsEscape"), Boolean)
        Me.n_accroomtype_Bed.AccessibleDescription = resources.GetString("n_accroomtype_Bed.AccessibleDescription")
        Me.n_accroomtype_Bed.AccessibleName = resources.GetString("n_accroomtype_Bed.AccessibleName")
        Me.n_accroomtype_Bed.AllowDbNull = False
        Me.n_accroomtype_Bed.Anchor = CType(resources.GetObject("n_accroomtype_Bed.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.n_accroomtype_Bed.AutoSize = CType(resources.GetObject("n_accroomtype_Bed.AutoSize"), Boolean)
        Me.n_accroomtype_Bed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_accroomtype_Bed.BackgroundImage = CType(resources.GetObject("n_accroomtype_Bed.BackgroundImage"), System.Drawing.Image)
        Me.n_accroomtype_Bed.BorderStyle = CType(resources.GetObject("n_accroomtype_Bed.BorderStyle"), System.Windows.Forms.BorderStyle)
        Me.n_accroomtype_Bed.CaseSensitive = CType(resources.GetObject("n_accroomtype_Bed.CaseSensitive"), Boolean)
        Me.n_accroomtype_Bed.CopyWithLiterals = CType(resources.GetObject("n_accroomtype_Bed.CopyWithLiterals"), Boolean)
        Me.n_accroomtype_Bed.Culture = CType(resources.GetObject("n_accroomtype_Bed.Culture"), Integer)
        Me.n_accroomtype_Bed.CurrentTimeZone = CType(resources.GetObject("n_accroomtype_Bed.CurrentTimeZone"), Boolean)
        Me.n_accroomtype_Bed.CustomFormat = resources.GetString("n_accroomtype_Bed.CustomFormat")
        Me.n_accroomtype_Bed.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RoomTypeView, "accomroomtype_Bed"))
        Me.n_accroomtype_Bed.DataType = GetType(Integer)
        Me.n_accroomtype_Bed.DaylightTimeAdjustment = CType(resources.GetObject("n_accroomtype_Bed.DaylightTimeAdjustment"), C1.Win.C1Input.DaylightTimeAdjustmentEnum)
        Me.n_accroomtype_Bed.DisplayFormat.CustomFormat = resources.GetString("n_accroomtype_Bed.DisplayFormat.CustomFormat")
        Me.n_accroomtype_Bed.DisplayFormat.FormatType = CType(resources.GetObject("n_accroomtype_Bed.DisplayFormat.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.n_accroomtype_Bed.DisplayFormat.Inherit = CType(resources.GetObject("n_accroomtype_Bed.DisplayFormat.Inherit"), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.n_accroomtype_Bed.DisplayFormat.NullText = resources.GetString("n_accroomtype_Bed.DisplayFormat.NullText")
        Me.n_accroomtype_Bed.DisplayFormat.TrimEnd = CType(resources.GetObject("n_accroomtype_Bed.DisplayFormat.TrimEnd"), Boolean)
        Me.n_accroomtype_Bed.DisplayFormat.TrimStart = CType(resources.GetObject("n_accroomtype_Bed.DisplayFormat.TrimStart"), Boolean)
        Me.n_accroomtype_Bed.Dock = CType(resources.GetObject("n_accroomtype_Bed.Dock"), System.Windows.Forms.DockStyle)
        Me.n_accroomtype_Bed.EditFormat.CustomFormat = resources.GetString("n_accroomtype_Bed.EditFormat.CustomFormat")
        Me.n_accroomtype_Bed.EditFormat.FormatType = CType(resources.GetObject("n_accroomtype_Bed.EditFormat.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.n_accroomtype_Bed.EditFormat.Inherit = CType(resources.GetObject("n_accroomtype_Bed.EditFormat.Inherit"), C1.Win.C1Input.FormatInfoInheritFlags)
    End Sub

#End Region

End Class
