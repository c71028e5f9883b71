Partial Public Class daldelorReservationBooking
    Inherits CaltaVik.DataForm

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorReservationBooking))
        '
        'Search_DateFrom
        '
        Me.Search_DateFrom.Dock = CType(resources.GetObject("Search_DateFrom.Dock"), System.Windows.Forms.DockStyle)
        Me.Search_DateFrom.DropDownFormAlign = CType(resources.GetObject("Search_DateFrom.DropDownFormAlign"), C1.Win.C1Input.DropDownFormAlignmentEnum)
        Me.Search_DateFrom.EditFormat.CustomFormat = resources.GetString("Search_DateFrom.EditFormat.CustomFormat")
        Me.Search_DateFrom.EditFormat.FormatType = CType(resources.GetObject("Search_DateFrom.EditFormat.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.Search_DateFrom.EditFormat.Inherit = CType(resources.GetObject("Search_DateFrom.EditFormat.Inherit"), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Search_DateFrom.EditFormat.NullText = resources.GetString("Search_DateFrom.EditFormat.NullText")
        Me.Search_DateFrom.EditFormat.TrimEnd = CType(resources.GetObject("Search_DateFrom.EditFormat.TrimEnd"), Boolean)
        Me.Search_DateFrom.EditFormat.TrimStart = CType(resources.GetObject("Search_DateFrom.EditFormat.TrimStart"), Boolean)
        Me.Search_DateFrom.EditMask = resources.GetString("Search_DateFrom.EditMask")
        Me.Search_DateFrom.EmptyAsNull = CType(resources.GetObject("Search_DateFrom.EmptyAsNull"), Boolean)
        Me.Search_DateFrom.Enabled = CType(resources.GetObject("Search_DateFrom.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Search_DateFrom, resources.GetString("Search_DateFrom.Error"))
        Me.Search_DateFrom.ErrorInfo.BeepOnError = CType(resources.GetObject("Search_DateFrom.ErrorInfo.BeepOnError"), Boolean)
        Me.Search_DateFrom.ErrorInfo.ErrorMessage = resources.GetString("Search_DateFrom.ErrorInfo.ErrorMessage")
        Me.Search_DateFrom.ErrorInfo.ErrorMessageCaption = resources.GetString("Search_DateFrom.ErrorInfo.ErrorMessageCaption")
        Me.Search_DateFrom.ErrorInfo.ShowErrorMessage = CType(resources.GetObject("Search_DateFrom.ErrorInfo.ShowErrorMessage"), Boolean)
        Me.Search_DateFrom.ErrorInfo.ValueOnError = resources.GetObject("Search_DateFrom.ErrorInfo.ValueOnError")
        Me.Search_DateFrom.Font = CType(resources.GetObject("Search_DateFrom.Font"), System.Drawing.Font)
        Me.Search_DateFrom.FormatType = CType(resources.GetObject("Search_DateFrom.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.Search_DateFrom.GapHeight = CType(resources.GetObject("Search_DateFrom.GapHeight"), Integer)
        Me.Search_DateFrom.GMTOffset = CType(resources.GetObject("Search_DateFrom.GMTOffset"), System.TimeSpan)
        Me.ErrorProvider.SetIconAlignment(Me.Search_DateFrom, CType(resources.GetObject("Search_DateFrom.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Search_DateFrom, CType(resources.GetObject("Search_DateFrom.IconPadding"), Integer))
        Me.Search_DateFrom.ImeMode = CType(resources.GetObject("Search_DateFrom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Search_DateFrom.InitialSelection = CType(resources.GetObject("Search_DateFrom.InitialSelection"), C1.Win.C1Input.InitialSelectionEnum)
        Me.Search_DateFrom.Location = CType(resources.GetObject("Search_DateFrom.Location"), System.Drawing.Point)
        Me.Search_DateFrom.MaskInfo.AutoTabWhenFilled = CType(resources.GetObject("Search_DateFrom.MaskInfo.AutoTabWhenFilled"), Boolean)
        Me.Search_DateFrom.MaskInfo.CaseSensitive = CType(resources.GetObject("Search_DateFrom.MaskInfo.CaseSensitive"), Boolean)
        Me.Search_DateFrom.MaskInfo.CopyWithLiterals = CType(resources.GetObject("Search_DateFrom.MaskInfo.CopyWithLiterals"), Boolean)
        Me.Search_DateFrom.MaskInfo.EditMask = resources.GetString("Search_DateFrom.MaskInfo.EditMask")
        Me.Search_DateFrom.MaskInfo.EmptyAsNull = CType(resources.GetObject("Search_DateFrom.MaskInfo.EmptyAsNull"), Boolean)
        Me.Search_DateFrom.MaskInfo.ErrorMessage = resources.GetString("Search_DateFrom.MaskInfo.ErrorMessage")
        Me.Search_DateFrom.MaskInfo.Inherit = CType(resources.GetObject("Search_DateFrom.MaskInfo.Inherit"), C1.Win.C1Input.MaskInfoInheritFlags)
        Me.Search_DateFrom.MaskInfo.PromptChar = CType(resources.GetObject("Search_DateFrom.MaskInfo.PromptChar"), Char)
        Me.Search_DateFrom.MaskInfo.ShowLiterals = CType(resources.GetObject("Search_DateFrom.MaskInfo.ShowLiterals"), C1.Win.C1Input.ShowLiteralsEnum)
        Me.Search_DateFrom.MaskInfo.StoredEmptyChar = CType(resources.GetObject("Search_DateFrom.MaskInfo.StoredEmptyChar"), Char)
        Me.Search_DateFrom.MaxLength = CType(resources.GetObject("Search_DateFrom.MaxLength"), Integer)
        Me.Search_DateFrom.Name = "Search_DateFrom"
        Me.Search_DateFrom.NullText = resources.GetString("Search_DateFrom.NullText")
        Me.Search_DateFrom.ParseInfo.CaseSensitive = CType(resources.GetObject("Search_DateFrom.ParseInfo.CaseSensitive"), Boolean)
        Me.Search_DateFrom.ParseInfo.CustomFormat = resources.GetString("Search_DateFrom.ParseInfo.CustomFormat")
        Me.Search_DateFrom.ParseInfo.DateTimeStyle = CType(resources.GetObject("Search_DateFrom.ParseInfo.DateTimeStyle"), C1.Win.C1Input.DateTimeStyleFlags)
        Me.Search_DateFrom.ParseInfo.EmptyAsNull = CType(resources.GetObject("Search_DateFrom.ParseInfo.EmptyAsNull"), Boolean)
        Me.Search_DateFrom.ParseInfo.ErrorMessage = resources.GetString("Search_DateFrom.ParseInfo.ErrorMessage")
        Me.Search_DateFrom.ParseInfo.FormatType = CType(resources.GetObject("Search_DateFrom.ParseInfo.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.Search_DateFrom.ParseInfo.Inherit = CType(resources.GetObject("Search_DateFrom.ParseInfo.Inherit"), C1.Win.C1Input.ParseInfoInheritFlags)
        Me.Search_DateFrom.ParseInfo.NullText = resources.GetString("Search_DateFrom.ParseInfo.NullText")
        Me.Search_DateFrom.ParseInfo.TrimEnd = CType(resources.GetObject("Search_DateFrom.ParseInfo.TrimEnd"), Boolean)
        Me.Search_DateFrom.ParseInfo.TrimStart = CType(resources.GetObject("Search_DateFrom.ParseInfo.TrimStart"), Boolean)
        Me.Search_DateFrom.PasswordChar = CType(resources.GetObject("Search_DateFrom.PasswordChar"), Char)
        Me.Search_DateFrom.PostValidation.CaseSensitive = CType(resources.GetObject("Search_DateFrom.PostValidation.CaseSensitive"), Boolean)
        Me.Search_DateFrom.PostValidation.ErrorMessage = resources.GetString("Search_DateFrom.PostValidation.ErrorMessage")
        Me.Search_DateFrom.PostValidation.Inherit = CType(resources.GetObject("Search_DateFrom.PostValidation.Inherit"), C1.Win.C1Input.PostValidationInheritFlags)
        Me.Search_DateFrom.PostValidation.Validation = CType(resources.GetObject("Search_DateFrom.PostValidation.Validation"), C1.Win.C1Input.PostValidationTypeEnum)
        Me.Search_DateFrom.PostValidation.Values = CType(resources.GetObject("Search_DateFrom.PostValidation.Values"), System.Array)
        Me.Search_DateFrom.PostValidation.ValuesExcluded = CType(resources.GetObject("Search_DateFrom.PostValidation.ValuesExcluded"), System.Array)
        Me.Search_DateFrom.PreValidation.CaseSensitive = CType(resources.GetObject("Search_DateFrom.PreValidation.CaseSensitive"), Boolean)
        Me.Search_DateFrom.PreValidation.ErrorMessage = resources.GetString("Search_DateFrom.PreValidation.ErrorMessage")
        Me.Search_DateFrom.PreValidation.Inherit = CType(resources.GetObject("Search_DateFrom.PreValidation.Inherit"), C1.Win.C1Input.PreValidationInheritFlags)
        Me.Search_DateFrom.PreValidation.ItemSeparator = resources.GetString("Search_DateFrom.PreValidation.ItemSeparator")
        Me.Search_DateFrom.PreValidation.PatternString = resources.GetString("Search_DateFrom.PreValidation.PatternString")
        Me.Search_DateFrom.PreValidation.RegexOptions = CType(resources.GetObject("Search_DateFrom.PreValidation.RegexOptions"), C1.Win.C1Input.RegexOptionFlags)
        Me.Search_DateFrom.PreValidation.TrimEnd = CType(resources.GetObject("Search_DateFrom.PreValidation.TrimEnd"), Boolean)
        Me.Search_DateFrom.PreValidation.TrimStart = CType(resources.GetObject("Search_DateFrom.PreValidation.TrimStart"), Boolean)
        Me.Search_DateFrom.PreValidation.Validation = CType(resources.GetObject("Search_DateFrom.PreValidation.Validation"), C1.Win.C1Input.PreValidationTypeEnum)
        Me.Search_DateFrom.RightToLeft = CType(resources.GetObject("Search_DateFrom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Search_DateFrom.ShowFocusRectangle = CType(resources.GetObject("Search_DateFrom.ShowFocusRectangle"), Boolean)
        Me.Search_DateFrom.Size = CType(resources.GetObject("Search_DateFrom.Size"), System.Drawing.Size)
        Me.Search_DateFrom.TabIndex = CType(resources.GetObject("Search_DateFrom.TabIndex"), Integer)
        Me.Search_DateFrom.Tag = resources.GetObject("Search_DateFrom.Tag")
        Me.Search_DateFrom.TextAlign = CType(resources.GetObject("Search_DateFrom.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.Search_DateFrom.TrimEnd = CType(resources.GetObject("Search_DateFrom.TrimEnd"), Boolean)
        Me.Search_DateFrom.TrimStart = CType(resources.GetObject("Search_DateFrom.TrimStart"), Boolean)
        Me.Search_DateFrom.UserCultureOverride = CType(resources.GetObject("Search_DateFrom.UserCultureOverride"), Boolean)
        Me.Search_DateFrom.Value = resources.GetObject("Search_DateFrom.Value")
        Me.Search_DateFrom.VerticalAlign = CType(resources.GetObject("Search_DateFrom.VerticalAlign"), C1.Win.C1Input.VerticalAlignEnum)
        Me.Search_DateFrom.Visible = CType(resources.GetObject("Search_DateFrom.Visible"), Boolean)
        Me.Search_DateFrom.VisibleButtons = CType(resources.GetObject("Search_DateFrom.VisibleButtons"), C1.Win.C1Input.DropDownControlButtonFlags)
        '
        'Program_UniId
        '
        Me.Program_UniId.AccessibleDescription = resources.GetString("Program_UniId.AccessibleDescription")
        Me.Program_UniId.AccessibleName = resources.GetString("Program_UniId.AccessibleName")
        Me.Program_UniId.Anchor = CType(resources.GetObject("Program_UniId.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Program_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Program_UniId.BackgroundImage = CType(resources.GetObject("Program_UniId.BackgroundImage"), System.Drawing.Image)
        Me.Program_UniId.DataSource = Me.ProgramView
        Me.Program_UniId.DisplayMember = "prog_Name"
        Me.Program_UniId.Dock = CType(resources.GetObject("Program_UniId.Dock"), System.Windows.Forms.DockStyle)
        Me.Program_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Program_UniId.Enabled = CType(resources.GetObject("Program_UniId.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Program_UniId, resources.GetString("Program_UniId.Error"))
        Me.Program_UniId.Font = CType(resources.GetObject("Program_UniId.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Program_UniId, CType(resources.GetObject("Program_UniId.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Program_UniId, CType(resources.GetObject("Program_UniId.IconPadding"), Integer))
        Me.Program_UniId.ImeMode = CType(resources.GetObject("Program_UniId.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Program_UniId.IntegralHeight = CType(resources.GetObject("Program_UniId.IntegralHeight"), Boolean)
        Me.Program_UniId.ItemHeight = CType(resources.GetObject("Program_UniId.ItemHeight"), Integer)
        Me.Program_UniId.Location = CType(resources.GetObject("Program_UniId.Location"), System.Drawing.Point)
        Me.Program_UniId.MaxDropDownItems = CType(resources.GetObject("Program_UniId.MaxDropDownItems"), Integer)
        Me.Program_UniId.MaxLength = CType(resources.GetObject("Program_UniId.MaxLength"), Integer)
        Me.Program_UniId.Name = "Program_UniId"
        Me.Program_UniId.RightToLeft = CType(resources.GetObject("Program_UniId.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Program_UniId.Size = CType(resources.GetObject("Program_UniId.Size"), System.Drawing.Size)
        Me.Program_UniId.TabIndex = CType(resources.GetObject("Program_UniId.TabIndex"), Integer)
        Me.Program_UniId.Tag = ""
        Me.Program_UniId.Text = resources.GetString("Program_UniId.Text")
        Me.Program_UniId.ValueMember = "prog_UniId"
        Me.Program_UniId.Visible = CType(resources.GetObject("Program_UniId.Visible"), Boolean)
        '
        'ProgramView
        '
        Me.ProgramView.Table = Me.ReservationBookingDS.istProgram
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
        'ProgramType_UniId
        '
        Me.ProgramType_UniId.AccessibleDescription = resources.GetString("ProgramType_UniId.AccessibleDescription")
        Me.ProgramType_UniId.AccessibleName = resources.GetString("ProgramType_UniId.AccessibleName")
        Me.ProgramType_UniId.Anchor = CType(resources.GetObject("ProgramType_UniId.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ProgramType_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ProgramType_UniId.BackgroundImage = CType(resources.GetObject("ProgramType_UniId.BackgroundImage"), System.Drawing.Image)
        Me.ProgramType_UniId.DataSource = Me.ProgramTypeView
        Me.ProgramType_UniId.DisplayMember = "progtype_Name"
        Me.ProgramType_UniId.Dock = CType(resources.GetObject("ProgramType_UniId.Dock"), System.Windows.Forms.DockStyle)
        Me.ProgramType_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProgramType_UniId.Enabled = CType(resources.GetObject("ProgramType_UniId.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.ProgramType_UniId, resources.GetString("ProgramType_UniId.Error"))
        Me.ProgramType_UniId.Font = CType(resources.GetObject("ProgramType_UniId.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.ProgramType_UniId, CType(resources.GetObject("ProgramType_UniId.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.ProgramType_UniId, CType(resources.GetObject("ProgramType_UniId.IconPadding"), Integer))
        Me.ProgramType_UniId.ImeMode = CType(resources.GetObject("ProgramType_UniId.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ProgramType_UniId.IntegralHeight = CType(resources.GetObject("ProgramType_UniId.IntegralHeight"), Boolean)
        Me.ProgramType_UniId.ItemHeight = CType(resources.GetObject("ProgramType_UniId.ItemHeight"), Integer)
        Me.ProgramType_UniId.Location = CType(resources.GetObject("ProgramType_UniId.Location"), System.Drawing.Point)
        Me.ProgramType_UniId.MaxDropDownItems = CType(resources.GetObject("ProgramType_UniId.MaxDropDownItems"), Integer)
        Me.ProgramType_UniId.MaxLength = CType(resources.GetObject("ProgramType_UniId.MaxLength"), Integer)
        Me.ProgramType_UniId.Name = "ProgramType_UniId"
        Me.ProgramType_UniId.RightToLeft = CType(resources.GetObject("ProgramType_UniId.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ProgramType_UniId.Size = CType(resources.GetObject("ProgramType_UniId.Size"), System.Drawing.Size)
        Me.ProgramType_UniId.TabIndex = CType(resources.GetObject("ProgramType_UniId.TabIndex"), Integer)
        Me.ProgramType_UniId.Tag = ""
        Me.ProgramType_UniId.Text = resources.GetString("ProgramType_UniId.Text")
        Me.ProgramType_UniId.ValueMember = "progtype_UniId"
        Me.ProgramType_UniId.Visible = CType(resources.GetObject("ProgramType_UniId.Visible"), Boolean)
        '
        'ProgramTypeView
        '
        Me.ProgramTypeView.Table = Me.ReservationBookingDS.istProgramType
        '
        'Catalog_UniId
        '
        Me.Catalog_UniId.AccessibleDescription = resources.GetString("Catalog_UniId.AccessibleDescription")
        Me.Catalog_UniId.AccessibleName = resources.GetString("Catalog_UniId.AccessibleName")
        Me.Catalog_UniId.Anchor = CType(resources.GetObject("Catalog_UniId.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Catalog_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Catalog_UniId.BackgroundImage = CType(resources.GetObject("Catalog_UniId.BackgroundImage"), System.Drawing.Image)
        Me.Catalog_UniId.DataSource = Me.CatalogView
        Me.Catalog_UniId.DisplayMember = "catalog_Name"
        Me.Catalog_UniId.Dock = CType(resources.GetObject("Catalog_UniId.Dock"), System.Windows.Forms.DockStyle)
        Me.Catalog_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Catalog_UniId.Enabled = CType(resources.GetObject("Catalog_UniId.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Catalog_UniId, resources.GetString("Catalog_UniId.Error"))
        Me.Catalog_UniId.Font = CType(resources.GetObject("Catalog_UniId.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Catalog_UniId, CType(resources.GetObject("Catalog_UniId.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Catalog_UniId, CType(resources.GetObject("Catalog_UniId.IconPadding"), Integer))
        Me.Catalog_UniId.ImeMode = CType(resources.GetObject("Catalog_UniId.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Catalog_UniId.IntegralHeight = CType(resources.GetObject("Catalog_UniId.IntegralHeight"), Boolean)
        Me.Catalog_UniId.ItemHeight = CType(resources.GetObject("Catalog_UniId.ItemHeight"), Integer)
        Me.Catalog_UniId.Location = CType(resources.GetObject("Catalog_UniId.Location"), System.Drawing.Point)
        Me.Catalog_UniId.MaxDropDownItems = CType(resources.GetObject("Catalog_UniId.MaxDropDownItems"), Integer)
        Me.Catalog_UniId.MaxLength = CType(resources.GetObject("Catalog_UniId.MaxLength"), Integer)
        Me.Catalog_UniId.Name = "Catalog_UniId"
        Me.Catalog_UniId.RightToLeft = CType(resources.GetObject("Catalog_UniId.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Catalog_UniId.Size = CType(resources.GetObject("Catalog_UniId.Size"), System.Drawing.Size)
        Me.Catalog_UniId.TabIndex = CType(resources.GetObject("Catalog_UniId.TabIndex"), Integer)
        Me.Catalog_UniId.Tag = ""
        Me.Catalog_UniId.Text = resources.GetString("Catalog_UniId.Text")
        Me.Catalog_UniId.ValueMember = "catalog_UniId"
        Me.Catalog_UniId.Visible = CType(resources.GetObject("Catalog_UniId.Visible"), Boolean)
        '
        'CatalogView
        '
        Me.CatalogView.Table = Me.ReservationBookingDS.istCatalog
        '
        'Organizer_TechId
        '
        Me.Organizer_TechId.AccessibleDescription = resources.GetString("Organizer_TechId.AccessibleDescription")
        Me.Organizer_TechId.AccessibleName = resources.GetString("Organizer_TechId.AccessibleName")
        Me.Organizer_TechId.Anchor = CType(resources.GetObject("Organizer_TechId.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Organizer_TechId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Organizer_TechId.BackgroundImage = CType(resources.GetObject("Organizer_TechId.BackgroundImage"), System.Drawing.Image)
        Me.Organizer_TechId.DataSource = Me.TourOperatorView
        Me.Organizer_TechId.DisplayMember = "client_Name"
        Me.Organizer_TechId.Dock = CType(resources.GetObject("Organizer_TechId.Dock"), System.Windows.Forms.DockStyle)
        Me.Organizer_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Organizer_TechId.Enabled = CType(resources.GetObject("Organizer_TechId.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Organizer_TechId, resources.GetString("Organizer_TechId.Error"))
        Me.Organizer_TechId.Font = CType(resources.GetObject("Organizer_TechId.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Organizer_TechId, CType(resources.GetObject("Organizer_TechId.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Organizer_TechId, CType(resources.GetObject("Organizer_TechId.IconPadding"), Integer))
        Me.Organizer_TechId.ImeMode = CType(resources.GetObject("Organizer_TechId.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Organizer_TechId.IntegralHeight = CType(resources.GetObject("Organizer_TechId.IntegralHeight"), Boolean)
        Me.Organizer_TechId.ItemHeight = CType(resources.GetObject("Organizer_TechId.ItemHeight"), Integer)
        Me.Organizer_TechId.Location = CType(resources.GetObject("Organizer_TechId.Location"), System.Drawing.Point)
        Me.Organizer_TechId.MaxDropDownItems = CType(resources.GetObject("Organizer_TechId.MaxDropDownItems"), Integer)
        Me.Organizer_TechId.MaxLength = CType(resources.GetObject("Organizer_TechId.MaxLength"), Integer)
        Me.Organizer_TechId.Name = "Organizer_TechId"
        Me.Organizer_TechId.RightToLeft = CType(resources.GetObject("Organizer_TechId.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Organizer_TechId.Size = CType(resources.GetObject("Organizer_TechId.Size"), System.Drawing.Size)
        Me.Organizer_TechId.TabIndex = CType(resources.GetObject("Organizer_TechId.TabIndex"), Integer)
        Me.Organizer_TechId.Tag = ""
        Me.Organizer_TechId.Text = resources.GetString("Organizer_TechId.Text")
        Me.Organizer_TechId.ValueMember = "client_TechId"
        Me.Organizer_TechId.Visible = CType(resources.GetObject("Organizer_TechId.Visible"), Boolean)
        '
        'TourOperatorView
        '
        Me.TourOperatorView.RowFilter = "client_Organizer = 1 OR client_TechId = 0"
        Me.TourOperatorView.Table = Me.ReservationBookingDS.istClient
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
        'Label4
        '
        Me.Label4.AccessibleDescription = resources.GetString("Label4.AccessibleDescription")
        Me.Label4.AccessibleName = resources.GetString("Label4.AccessibleName")
        Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
        Me.Label4.Dock = CType(resources.GetObject("Label4.Dock"), System.Windows.Forms.DockStyle)
        Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label4, resources.GetString("Label4.Error"))
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label4, CType(resources.GetObject("Label4.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label4, CType(resources.GetObject("Label4.IconPadding"), Integer))
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.ImageAlign = CType(resources.GetObject("Label4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label4.ImageIndex = CType(resources.GetObject("Label4.ImageIndex"), Integer)
        Me.Label4.ImeMode = CType(resources.GetObject("Label4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = CType(resources.GetObject("Label4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.TabIndex = CType(resources.GetObject("Label4.TabIndex"), Integer)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = resources.GetString("GroupBox3.AccessibleDescription")
        Me.GroupBox3.AccessibleName = resources.GetString("GroupBox3.AccessibleName")
        Me.GroupBox3.Anchor = CType(resources.GetObject("GroupBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox3.Dock = CType(resources.GetObject("GroupBox3.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox3.Enabled = CType(resources.GetObject("GroupBox3.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.GroupBox3, resources.GetString("GroupBox3.Error"))
        Me.GroupBox3.Font = CType(resources.GetObject("GroupBox3.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.GroupBox3, CType(resources.GetObject("GroupBox3.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.GroupBox3, CType(resources.GetObject("GroupBox3.IconPadding"), Integer))
        Me.GroupBox3.ImeMode = CType(resources.GetObject("GroupBox3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox3.Location = CType(resources.GetObject("GroupBox3.Location"), System.Drawing.Point)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = CType(resources.GetObject("GroupBox3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox3.Size = CType(resources.GetObject("GroupBox3.Size"), System.Drawing.Size)
        Me.GroupBox3.TabIndex = CType(resources.GetObject("GroupBox3.TabIndex"), Integer)
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = resources.GetString("GroupBox3.Text")
        Me.GroupBox3.Visible = CType(resources.GetObject("GroupBox3.Visible"), Boolean)
        '
        'GroupBox4
        '
        Me.GroupBox4.AccessibleDescription = resources.GetString("GroupBox4.AccessibleDescription")
        Me.GroupBox4.AccessibleName = resources.GetString("GroupBox4.AccessibleName")
        Me.GroupBox4.Anchor = CType(resources.GetObject("GroupBox4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.BackgroundImage = CType(resources.GetObject("GroupBox4.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox4.Dock = CType(resources.GetObject("GroupBox4.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox4.Enabled = CType(resources.GetObject("GroupBox4.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.GroupBox4, resources.GetString("GroupBox4.Error"))
        Me.GroupBox4.Font = CType(resources.GetObject("GroupBox4.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.GroupBox4, CType(resources.GetObject("GroupBox4.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.GroupBox4, CType(resources.GetObject("GroupBox4.IconPadding"), Integer))
        Me.GroupBox4.ImeMode = CType(resources.GetObject("GroupBox4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox4.Location = CType(resources.GetObject("GroupBox4.Location"), System.Drawing.Point)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = CType(resources.GetObject("GroupBox4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox4.Size = CType(resources.GetObject("GroupBox4.Size"), System.Drawing.Size)
        Me.GroupBox4.TabIndex = CType(resources.GetObject("GroupBox4.TabIndex"), Integer)
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = resources.GetString("GroupBox4.Text")
        Me.GroupBox4.Visible = CType(resources.GetObject("GroupBox4.Visible"), Boolean)
        '
        'AccomodationType_UniId
        '
        Me.AccomodationType_UniId.AccessibleDescription = resources.GetString("AccomodationType_UniId.AccessibleDescription")
        Me.AccomodationType_UniId.AccessibleName = resources.GetString("AccomodationType_UniId.AccessibleName")
        Me.AccomodationType_UniId.Anchor = CType(resources.GetObject("AccomodationType_UniId.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AccomodationType_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.AccomodationType_UniId.BackgroundImage = CType(resources.GetObject("AccomodationType_UniId.BackgroundImage"), System.Drawing.Image)
        Me.AccomodationType_UniId.DataSource = Me.AccomTypeView
        Me.AccomodationType_UniId.DisplayMember = "acctype_Name"
        Me.AccomodationType_UniId.Dock = CType(resources.GetObject("AccomodationType_UniId.Dock"), System.Windows.Forms.DockStyle)
        Me.AccomodationType_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AccomodationType_UniId.Enabled = CType(resources.GetObject("AccomodationType_UniId.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.AccomodationType_UniId, resources.GetString("AccomodationType_UniId.Error"))
        Me.AccomodationType_UniId.Font = CType(resources.GetObject("AccomodationType_UniId.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.AccomodationType_UniId, CType(resources.GetObject("AccomodationType_UniId.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.AccomodationType_UniId, CType(resources.GetObject("AccomodationType_UniId.IconPadding"), Integer))
        Me.AccomodationType_UniId.ImeMode = CType(resources.GetObject("AccomodationType_UniId.ImeMode"), System.Windows.Forms.ImeMode)
        Me.AccomodationType_UniId.IntegralHeight = CType(resources.GetObject("AccomodationType_UniId.IntegralHeight"), Boolean)
        Me.AccomodationType_UniId.ItemHeight = CType(resources.GetObject("AccomodationType_UniId.ItemHeight"), Integer)
        Me.AccomodationType_UniId.Location = CType(resources.GetObject("AccomodationType_UniId.Location"), System.Drawing.Point)
        Me.AccomodationType_UniId.MaxDropDownItems = CType(resources.GetObject("AccomodationType_UniId.MaxDropDownItems"), Integer)
        Me.AccomodationType_UniId.MaxLength = CType(resources.GetObject("AccomodationType_UniId.MaxLength"), Integer)
        Me.AccomodationType_UniId.Name = "AccomodationType_UniId"
        Me.AccomodationType_UniId.RightToLeft = CType(resources.GetObject("AccomodationType_UniId.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.AccomodationType_UniId.Size = CType(resources.GetObject("AccomodationType_UniId.Size"), System.Drawing.Size)
        Me.AccomodationType_UniId.TabIndex = CType(resources.GetObject("AccomodationType_UniId.TabIndex"), Integer)
        Me.AccomodationType_UniId.Tag = ""
        Me.AccomodationType_UniId.Text = resources.GetString("AccomodationType_UniId.Text")
        Me.AccomodationType_UniId.ValueMember = "acctype_UniId"
        Me.AccomodationType_UniId.Visible = CType(resources.GetObject("AccomodationType_UniId.Visible"), Boolean)
        '
        'AccomTypeView
        '
        Me.AccomTypeView.Table = Me.ReservationBookingDS.istAccomType
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = resources.GetString("Label5.AccessibleDescription")
        Me.Label5.AccessibleName = resources.GetString("Label5.AccessibleName")
        Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
        Me.Label5.Dock = CType(resources.GetObject("Label5.Dock"), System.Windows.Forms.DockStyle)
        Me.Label5.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label5, resources.GetString("Label5.Error"))
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label5, CType(resources.GetObject("Label5.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label5, CType(resources.GetObject("Label5.IconPadding"), Integer))
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.ImageAlign = CType(resources.GetObject("Label5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label5.ImageIndex = CType(resources.GetObject("Label5.ImageIndex"), Integer)
        Me.Label5.ImeMode = CType(resources.GetObject("Label5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = CType(resources.GetObject("Label5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.Label5.TabIndex = CType(resources.GetObject("Label5.TabIndex"), Integer)
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)

    End Sub

End Class
