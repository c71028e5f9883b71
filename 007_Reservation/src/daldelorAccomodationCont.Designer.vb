Partial Public Class daldelorAccomodationCont
    Inherits CaltaVik.DataForm

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorAccomodationCont))
        Me.accomcont_Guarantee = New System.Windows.Forms.CheckBox
        Me.accomcont_DateGuarantee = New C1.Win.C1Input.C1DateEdit
        Me.AccomContGrid = New System.Windows.Forms.DataGrid
        Me.AccomContStyle = New System.Windows.Forms.DataGridTableStyle
        Me.DateFromColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.AmountColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.FreeColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.B2BColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.B2B_FreeColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.B2cColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.B2C_FreeColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.AccomRequestStyle = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn5 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.accomcont_Date = New C1.Win.C1Input.C1DateEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.n_accomcont_accomroomtype_UniId = New System.Windows.Forms.ComboBox
        Me.AccomodationContDS = New Reservation.AccomodationContDS
        Me.Label12 = New System.Windows.Forms.Label
        Me.c_accom_Code = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.c_accom_Name = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ModDelBTN = New System.Windows.Forms.Button
        Me.accomcont_Active = New System.Windows.Forms.CheckBox
        Me.ContGB = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.accomcont_Free = New C1.Win.C1Input.C1NumericEdit
        Me.accomcont_B2C = New C1.Win.C1Input.C1NumericEdit
        Me.accomcont_B2B = New C1.Win.C1Input.C1NumericEdit
        Me.accomcont_Amount = New C1.Win.C1Input.C1NumericEdit
        Me.accomcont_Booked = New C1.Win.C1Input.C1NumericEdit
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RequestGB = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.accomcont_Request = New C1.Win.C1Input.C1NumericEdit
        Me.accomcont_Requested = New C1.Win.C1Input.C1NumericEdit
        Me.accomcont_GaveBack = New C1.Win.C1Input.C1NumericEdit
        Me.accomcont_Deleted = New C1.Win.C1Input.C1NumericEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.accomcont_IsCont = New System.Windows.Forms.CheckBox
        Me.accomcont_IsRequest = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.AccomodationContDA = New System.Data.SqlClient.SqlDataAdapter
        Me.ContBTN = New System.Windows.Forms.RadioButton
        Me.RequestBTN = New System.Windows.Forms.RadioButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.accomcont_DateGuarantee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccomContGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.accomcont_Date, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AccomodationContDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContGB.SuspendLayout()
        CType(Me.accomcont_Free, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.accomcont_B2C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.accomcont_B2B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.accomcont_Amount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.accomcont_Booked, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RequestGB.SuspendLayout()
        CType(Me.accomcont_Request, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.accomcont_Requested, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.accomcont_GaveBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.accomcont_Deleted, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.AccomodationContDS.istAccomodationCont
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'accomcont_Guarantee
        '
        Me.accomcont_Guarantee.AccessibleDescription = resources.GetString("accomcont_Guarantee.AccessibleDescription")
        Me.accomcont_Guarantee.AccessibleName = resources.GetString("accomcont_Guarantee.AccessibleName")
        Me.accomcont_Guarantee.Anchor = CType(resources.GetObject("accomcont_Guarantee.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.accomcont_Guarantee.Appearance = CType(resources.GetObject("accomcont_Guarantee.Appearance"), System.Windows.Forms.Appearance)
        Me.accomcont_Guarantee.BackgroundImage = CType(resources.GetObject("accomcont_Guarantee.BackgroundImage"), System.Drawing.Image)
        Me.accomcont_Guarantee.CheckAlign = CType(resources.GetObject("accomcont_Guarantee.CheckAlign"), System.Drawing.ContentAlignment)
        Me.accomcont_Guarantee.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "accomcont_Guarantee"))
        Me.accomcont_Guarantee.Dock = CType(resources.GetObject("accomcont_Guarantee.Dock"), System.Windows.Forms.DockStyle)
        Me.accomcont_Guarantee.Enabled = CType(resources.GetObject("accomcont_Guarantee.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.accomcont_Guarantee, resources.GetString("accomcont_Guarantee.Error"))
        Me.accomcont_Guarantee.FlatStyle = CType(resources.GetObject("accomcont_Guarantee.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.accomcont_Guarantee.Font = CType(resources.GetObject("accomcont_Guarantee.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.accomcont_Guarantee, CType(resources.GetObject("accomcont_Guarantee.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.accomcont_Guarantee, CType(resources.GetObject("accomcont_Guarantee.IconPadding"), Integer))
        Me.accomcont_Guarantee.Image = CType(resources.GetObject("accomcont_Guarantee.Image"), System.Drawing.Image)
        Me.accomcont_Guarantee.ImageAlign = CType(resources.GetObject("accomcont_Guarantee.ImageAlign"), System.Drawing.ContentAlignment)
        Me.accomcont_Guarantee.ImageIndex = CType(resources.GetObject("accomcont_Guarantee.ImageIndex"), Integer)
        Me.accomcont_Guarantee.ImeMode = CType(resources.GetObject("accomcont_Guarantee.ImeMode"), System.Windows.Forms.ImeMode)
        Me.accomcont_Guarantee.Location = CType(resources.GetObject("accomcont_Guarantee.Location"), System.Drawing.Point)
        Me.accomcont_Guarantee.Name = "accomcont_Guarantee"
        Me.accomcont_Guarantee.RightToLeft = CType(resources.GetObject("accomcont_Guarantee.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.accomcont_Guarantee.Size = CType(resources.GetObject("accomcont_Guarantee.Size"), System.Drawing.Size)
        Me.accomcont_Guarantee.TabIndex = CType(resources.GetObject("accomcont_Guarantee.TabIndex"), Integer)
        Me.accomcont_Guarantee.Tag = "INPUT"
        Me.accomcont_Guarantee.Text = resources.GetString("accomcont_Guarantee.Text")
        Me.accomcont_Guarantee.TextAlign = CType(resources.GetObject("accomcont_Guarantee.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.accomcont_Guarantee, resources.GetString("accomcont_Guarantee.ToolTip"))
        Me.accomcont_Guarantee.Visible = CType(resources.GetObject("accomcont_Guarantee.Visible"), Boolean)
        '
        'accomcont_DateGuarantee
        '
        Me.accomcont_DateGuarantee.AcceptsEscape = CType(resources.GetObject("accomcont_DateGuarantee.AcceptsEscape"), Boolean)
        Me.accomcont_DateGuarantee.AccessibleDescription = resources.GetString("accomcont_DateGuarantee.AccessibleDescription")
        Me.accomcont_DateGuarantee.AccessibleName = resources.GetString("accomcont_DateGuarantee.AccessibleName")
        Me.accomcont_DateGuarantee.Anchor = CType(resources.GetObject("accomcont_DateGuarantee.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.accomcont_DateGuarantee.AutoSize = CType(resources.GetObject("accomcont_DateGuarantee.AutoSize"), Boolean)
        Me.accomcont_DateGuarantee.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.accomcont_DateGuarantee.BackgroundImage = CType(resources.GetObject("accomcont_DateGuarantee.BackgroundImage"), System.Drawing.Image)
        Me.accomcont_DateGuarantee.BorderStyle = CType(resources.GetObject("accomcont_DateGuarantee.BorderStyle"), System.Windows.Forms.BorderStyle)
        Me.accomcont_DateGuarantee.Calendar.AccessibleDescription = resources.GetString("accomcont_DateGuarantee.Calendar.AccessibleDescription")
        Me.accomcont_DateGuarantee.Calendar.AccessibleName = resources.GetString("accomcont_DateGuarantee.Calendar.AccessibleName")
        Me.accomcont_DateGuarantee.Calendar.AnnuallyBoldedDates = CType(resources.GetObject("accomcont_DateGuarantee.Calendar.AnnuallyBoldedDates"), System.DateTime())
        Me.accomcont_DateGuarantee.Calendar.BackgroundImage = CType(resources.GetObject("accomcont_DateGuarantee.Calendar.BackgroundImage"), System.Drawing.Image)
        Me.accomcont_DateGuarantee.Calendar.BoldedDates = CType(resources.GetObject("accomcont_DateGuarantee.Calendar.BoldedDates"), System.DateTime())
        Me.accomcont_DateGuarantee.Calendar.CalendarDimensions = CType(resources.GetObject("accomcont_DateGuarantee.Calendar.CalendarDimensions"), System.Drawing.Size)
        Me.accomcont_DateGuarantee.Calendar.Enabled = CType(resources.GetObject("accomcont_DateGuarantee.Calendar.Enabled"), Boolean)
        Me.accomcont_DateGuarantee.Calendar.FirstDayOfWeek = CType(resources.GetObject("accomcont_DateGuarantee.Calendar.FirstDayOfWeek"), System.Windows.Forms.Day)
        Me.accomcont_DateGuarantee.Calendar.Font = CType(resources.GetObject("accomcont_DateGuarantee.Calendar.Font"), System.Drawing.Font)
        Me.accomcont_DateGuarantee.Calendar.ImeMode = CType(resources.GetObject("accomcont_DateGuarantee.Calendar.ImeMode"), System.Windows.Forms.ImeMode)
        Me.accomcont_DateGuarantee.Calendar.MonthlyBoldedDates = CType(resources.GetObject("accomcont_DateGuarantee.Calendar.MonthlyBoldedDates"), System.DateTime())
        Me.accomcont_DateGuarantee.Calendar.RightToLeft = CType(resources.GetObject("accomcont_DateGuarantee.Calendar.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.accomcont_DateGuarantee.Calendar.ShowClearButton = CType(resources.GetObject("accomcont_DateGuarantee.Calendar.ShowClearButton"), Boolean)
        Me.accomcont_DateGuarantee.Calendar.ShowTodayButton = CType(resources.GetObject("accomcont_DateGuarantee.Calendar.ShowTodayButton"), Boolean)
        Me.accomcont_DateGuarantee.Calendar.ShowWeekNumbers = CType(resources.GetObject("accomcont_DateGuarantee.Calendar.ShowWeekNumbers"), Boolean)
        Me.accomcont_DateGuarantee.Calendar.UIStrings.Content = CType(resources.GetObject("accomcont_DateGuarantee.Calendar.UIStrings.Content"), String())
        Me.accomcont_DateGuarantee.CaseSensitive = CType(resources.GetObject("accomcont_DateGuarantee.CaseSensitive"), Boolean)
        Me.accomcont_DateGuarantee.CopyWithLiterals = CType(resources.GetObject("accomcont_DateGuarantee.CopyWithLiterals"), Boolean)
        Me.accomcont_DateGuarantee.Culture = CType(resources.GetObject("accomcont_DateGuarantee.Culture"), Integer)
        Me.accomcont_DateGuarantee.CurrentTimeZone = CType(resources.GetObject("accomcont_DateGuarantee.CurrentTimeZone"), Boolean)
        Me.accomcont_DateGuarantee.CustomFormat = resources.GetString("accomcont_DateGuarantee.CustomFormat")
        Me.accomcont_DateGuarantee.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "accomcont_DateGuarantee"))
        Me.accomcont_DateGuarantee.DaylightTimeAdjustment = CType(resources.GetObject("accomcont_DateGuarantee.DaylightTimeAdjustment"), C1.Win.C1Input.DaylightTimeAdjustmentEnum)
        Me.accomcont_DateGuarantee.DisplayFormat.CustomFormat = resources.GetString("accomcont_DateGuarantee.DisplayFormat.CustomFormat")
        Me.accomcont_DateGuarantee.DisplayFormat.FormatType = CType(resources.GetObject("accomcont_DateGuarantee.DisplayFormat.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.accomcont_DateGuarantee.DisplayFormat.Inherit = CType(resources.GetObject("accomcont_DateGuarantee.DisplayFormat.Inherit"), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.accomcont_DateGuarantee.DisplayFormat.NullText = resources.GetString("accomcont_DateGuarantee.DisplayFormat.NullText")
        Me.accomcont_DateGuarantee.DisplayFormat.TrimEnd = CType(resources.GetObject("accomcont_DateGuarantee.DisplayFormat.TrimEnd"), Boolean)
        Me.accomcont_DateGuarantee.DisplayFormat.TrimStart = CType(resources.GetObject("accomcont_DateGuarantee.DisplayFormat.TrimStart"), Boolean)
        Me.accomcont_DateGuarantee.Dock = CType(resources.GetObject("accomcont_DateGuarantee.Dock"), System.Windows.Forms.DockStyle)
        Me.accomcont_DateGuarantee.DropDownFormAlign = CType(resources.GetObject("accomcont_DateGuarantee.DropDownFormAlign"), C1.Win.C1Input.DropDownFormAlignmentEnum)
        Me.accomcont_DateGuarantee.EditFormat.CustomFormat = resources.GetString("accomcont_DateGuarantee.EditFormat.CustomFormat")
        Me.accomcont_DateGuarantee.EditFormat.FormatType = CType(resources.GetObject("accomcont_DateGuarantee.EditFormat.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.accomcont_DateGuarantee.EditFormat.Inherit = CType(resources.GetObject("accomcont_DateGuarantee.EditFormat.Inherit"), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.accomcont_DateGuarantee.EditFormat.NullText = resources.GetString("accomcont_DateGuarantee.EditFormat.NullText")
        Me.accomcont_DateGuarantee.EditFormat.TrimEnd = CType(resources.GetObject("accomcont_DateGuarantee.EditFormat.TrimEnd"), Boolean)
        Me.accomcont_DateGuarantee.EditFormat.TrimStart = CType(resources.GetObject("accomcont_DateGuarantee.EditFormat.TrimStart"), Boolean)
        Me.accomcont_DateGuarantee.EditMask = resources.GetString("accomcont_DateGuarantee.EditMask")
        Me.accomcont_DateGuarantee.EmptyAsNull = CType(resources.GetObject("accomcont_DateGuarantee.EmptyAsNull"), Boolean)
        Me.accomcont_DateGuarantee.Enabled = CType(resources.GetObject("accomcont_DateGuarantee.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.accomcont_DateGuarantee, resources.GetString("accomcont_DateGuarantee.Error"))
        Me.accomcont_DateGuarantee.ErrorInfo.BeepOnError = CType(resources.GetObject("accomcont_DateGuarantee.ErrorInfo.BeepOnError"), Boolean)
        Me.accomcont_DateGuarantee.ErrorInfo.ErrorMessage = resources.GetString("accomcont_DateGuarantee.ErrorInfo.ErrorMessage")
        Me.accomcont_DateGuarantee.ErrorInfo.ErrorMessageCaption = resources.GetString("accomcont_DateGuarantee.ErrorInfo.ErrorMessageCaption")
        Me.accomcont_DateGuarantee.ErrorInfo.ShowErrorMessage = CType(resources.GetObject("accomcont_DateGuarantee.ErrorInfo.ShowErrorMessage"), Boolean)
        Me.accomcont_DateGuarantee.ErrorInfo.ValueOnError = resources.GetObject("accomcont_DateGuarantee.ErrorInfo.ValueOnError")
        Me.accomcont_DateGuarantee.Font = CType(resources.GetObject("accomcont_DateGuarantee.Font"), System.Drawing.Font)
        Me.accomcont_DateGuarantee.FormatType = CType(resources.GetObject("accomcont_DateGuarantee.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.accomcont_DateGuarantee.GapHeight = CType(resources.GetObject("accomcont_DateGuarantee.GapHeight"), Integer)
        Me.accomcont_DateGuarantee.GMTOffset = CType(resources.GetObject("accomcont_DateGuarantee.GMTOffset"), System.TimeSpan)
        Me.ErrorProvider.SetIconAlignment(Me.accomcont_DateGuarantee, CType(resources.GetObject("accomcont_DateGuarantee.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.accomcont_DateGuarantee, CType(resources.GetObject("accomcont_DateGuarantee.IconPadding"), Integer))
        Me.accomcont_DateGuarantee.ImeMode = CType(resources.GetObject("accomcont_DateGuarantee.ImeMode"), System.Windows.Forms.ImeMode)
        Me.accomcont_DateGuarantee.InitialSelection = CType(resources.GetObject("accomcont_DateGuarantee.InitialSelection"), C1.Win.C1Input.InitialSelectionEnum)
        Me.accomcont_DateGuarantee.Location = CType(resources.GetObject("accomcont_DateGuarantee.Location"), System.Drawing.Point)
        Me.accomcont_DateGuarantee.MaskInfo.AutoTabWhenFilled = CType(resources.GetObject("accomcont_DateGuarantee.MaskInfo.AutoTabWhenFilled"), Boolean)
        Me.accomcont_DateGuarantee.MaskInfo.CaseSensitive = CType(resources.GetObject("accomcont_DateGuarantee.MaskInfo.CaseSensitive"), Boolean)
        Me.accomcont_DateGuarantee.MaskInfo.CopyWithLiterals = CType(resources.GetObject("accomcont_DateGuarantee.MaskInfo.CopyWithLiterals"), Boolean)
        Me.accomcont_DateGuarantee.MaskInfo.EditMask = resources.GetString("accomcont_DateGuarantee.MaskInfo.EditMask")
        Me.accomcont_DateGuarantee.MaskInfo.EmptyAsNull = CType(resources.GetObject("accomcont_DateGuarantee.MaskInfo.EmptyAsNull"), Boolean)
        Me.accomcont_DateGuarantee.MaskInfo.ErrorMessage = resources.GetString("accomcont_DateGuarantee.MaskInfo.ErrorMessage")
        Me.accomcont_DateGuarantee.MaskInfo.Inherit = CType(resources.GetObject("accomcont_DateGuarantee.MaskInfo.Inherit"), C1.Win.C1Input.MaskInfoInheritFlags)
        Me.accomcont_DateGuarantee.MaskInfo.PromptChar = CType(resources.GetObject("accomcont_DateGuarantee.MaskInfo.PromptChar"), Char)
        Me.accomcont_DateGuarantee.MaskInfo.ShowLiterals = CType(resources.GetObject("accomcont_DateGuarantee.MaskInfo.ShowLiterals"), C1.Win.C1Input.ShowLiteralsEnum)
        Me.accomcont_DateGuarantee.MaskInfo.StoredEmptyChar = CType(resources.GetObject("accomcont_DateGuarantee.MaskInfo.StoredEmptyChar"), Char)
        Me.accomcont_DateGuarantee.MaxLength = CType(resources.GetObject("accomcont_DateGuarantee.MaxLength"), Integer)
        Me.accomcont_DateGuarantee.Name = "accomcont_DateGuarantee"
        Me.accomcont_DateGuarantee.NullText = resources.GetString("accomcont_DateGuarantee.NullText")
        Me.accomcont_DateGuarantee.ParseInfo.CaseSensitive = CType(resources.GetObject("accomcont_DateGuarantee.ParseInfo.CaseSensitive"), Boolean)
        Me.accomcont_DateGuarantee.ParseInfo.CustomFormat = resources.GetString("accomcont_DateGuarantee.ParseInfo.CustomFormat")
        Me.accomcont_DateGuarantee.ParseInfo.DateTimeStyle = CType(resources.GetObject("accomcont_DateGuarantee.ParseInfo.DateTimeStyle"), C1.Win.C1Input.DateTimeStyleFlags)
        Me.accomcont_DateGuarantee.ParseInfo.EmptyAsNull = CType(resources.GetObject("accomcont_DateGuarantee.ParseInfo.EmptyAsNull"), Boolean)
        Me.accomcont_DateGuarantee.ParseInfo.ErrorMessage = resources.GetString("accomcont_DateGuarantee.ParseInfo.ErrorMessage")
        Me.accomcont_DateGuarantee.ParseInfo.FormatType = CType(resources.GetObject("accomcont_DateGuarantee.ParseInfo.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.accomcont_DateGuarantee.ParseInfo.Inherit = CType(resources.GetObject("accomcont_DateGuarantee.ParseInfo.Inherit"), C1.Win.C1Input.ParseInfoInheritFlags)
        Me.accomcont_DateGuarantee.ParseInfo.NullText = resources.GetString("accomcont_DateGuarantee.ParseInfo.NullText")
        Me.accomcont_DateGuarantee.ParseInfo.TrimEnd = CType(resources.GetObject("accomcont_DateGuarantee.ParseInfo.TrimEnd"), Boolean)
        Me.accomcont_DateGuarantee.ParseInfo.TrimStart = CType(resources.GetObject("accomcont_DateGuarantee.ParseInfo.TrimStart"), Boolean)
        Me.accomcont_DateGuarantee.PasswordChar = CType(resources.GetObject("accomcont_DateGuarantee.PasswordChar"), Char)
        Me.accomcont_DateGuarantee.PostValidation.CaseSensitive = CType(resources.GetObject("accomcont_DateGuarantee.PostValidation.CaseSensitive"), Boolean)
        Me.accomcont_DateGuarantee.PostValidation.ErrorMessage = resources.GetString("accomcont_DateGuarantee.PostValidation.ErrorMessage")
        Me.accomcont_DateGuarantee.PostValidation.Inherit = CType(resources.GetObject("accomcont_DateGuarantee.PostValidation.Inherit"), C1.Win.C1Input.PostValidationInheritFlags)
        Me.accomcont_DateGuarantee.PostValidation.Validation = CType(resources.GetObject("accomcont_DateGuarantee.PostValidation.Validation"), C1.Win.C1Input.PostValidationTypeEnum)
        Me.accomcont_DateGuarantee.PostValidation.Values = CType(resources.GetObject("accomcont_DateGuarantee.PostValidation.Values"), System.Array)
        Me.accomcont_DateGuarantee.PostValidation.ValuesExcluded = CType(resources.GetObject("accomcont_DateGuarantee.PostValidation.ValuesExcluded"), System.Array)
        Me.accomcont_DateGuarantee.PreValidation.CaseSensitive = CType(resources.GetObject("accomcont_DateGuarantee.PreValidation.CaseSensitive"), Boolean)
        Me.accomcont_DateGuarantee.PreValidation.ErrorMessage = resources.GetString("accomcont_DateGuarantee.PreValidation.ErrorMessage")
        Me.accomcont_DateGuarantee.PreValidation.Inherit = CType(resources.GetObject("accomcont_DateGuarantee.PreValidation.Inherit"), C1.Win.C1Input.PreValidationInheritFlags)
        Me.accomcont_DateGuarantee.PreValidation.ItemSeparator = resources.GetString("accomcont_DateGuarantee.PreValidation.ItemSeparator")
        Me.accomcont_DateGuarantee.PreValidation.PatternString = resources.GetString("accomcont_DateGuarantee.PreValidation.PatternString")
        Me.accomcont_DateGuarantee.PreValidation.RegexOptions = CType(resources.GetObject("accomcont_DateGuarantee.PreValidation.RegexOptions"), C1.Win.C1Input.RegexOptionFlags)
        Me.accomcont_DateGuarantee.PreValidation.TrimEnd = CType(resources.GetObject("accomcont_DateGuarantee.PreValidation.TrimEnd"), Boolean)
        Me.accomcont_DateGuarantee.PreValidation.TrimStart = CType(resources.GetObject("accomcont_DateGuarantee.PreValidation.TrimStart"), Boolean)
        Me.accomcont_DateGuarantee.PreValidation.Validation = CType(resources.GetObject("accomcont_DateGuarantee.PreValidation.Validation"), C1.Win.C1Input.PreValidationTypeEnum)
        Me.accomcont_DateGuarantee.RightToLeft = CType(resources.GetObject("accomcont_DateGuarantee.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.accomcont_DateGuarantee.ShowFocusRectangle = CType(resources.GetObject("accomcont_DateGuarantee.ShowFocusRectangle"), Boolean)
        Me.accomcont_DateGuarantee.Size = CType(resources.GetObject("accomcont_DateGuarantee.Size"), System.Drawing.Size)
        Me.accomcont_DateGuarantee.TabIndex = CType(resources.GetObject("accomcont_DateGuarantee.TabIndex"), Integer)
        Me.accomcont_DateGuarantee.Tag = resources.GetObject("accomcont_DateGuarantee.Tag")
        Me.accomcont_DateGuarantee.TextAlign = CType(resources.GetObject("accomcont_DateGuarantee.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.accomcont_DateGuarantee, resources.GetString("accomcont_DateGuarantee.ToolTip"))
        Me.accomcont_DateGuarantee.TrimEnd = CType(resources.GetObject("accomcont_DateGuarantee.TrimEnd"), Boolean)
        Me.accomcont_DateGuarantee.TrimStart = CType(resources.GetObject("accomcont_DateGuarantee.TrimStart"), Boolean)
        Me.accomcont_DateGuarantee.UserCultureOverride = CType(resources.GetObject("accomcont_DateGuarantee.UserCultureOverride"), Boolean)
        Me.accomcont_DateGuarantee.Value = resources.GetObject("accomcont_DateGuarantee.Value")
        Me.accomcont_DateGuarantee.VerticalAlign = CType(resources.GetObject("accomcont_DateGuarantee.VerticalAlign"), C1.Win.C1Input.VerticalAlignEnum)
        Me.accomcont_DateGuarantee.Visible = CType(resources.GetObject("accomcont_DateGuarantee.Visible"), Boolean)
        Me.accomcont_DateGuarantee.VisibleButtons = CType(resources.GetObject("accomcont_DateGuarantee.VisibleButtons"), C1.Win.C1Input.DropDownControlButtonFlags)
        '
        'AccomContGrid
        '
        Me.AccomContGrid.AccessibleDescription = resources.GetString("AccomContGrid.AccessibleDescription")
        Me.AccomContGrid.AccessibleName = resources.GetString("AccomContGrid.AccessibleName")
        Me.AccomContGrid.AllowNavigation = False
        Me.AccomContGrid.AllowSorting = False
        Me.AccomContGrid.Anchor = CType(resources.GetObject("AccomContGrid.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AccomContGrid.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.AccomContGrid.BackgroundImage = CType(resources.GetObject("AccomContGrid.BackgroundImage"), System.Drawing.Image)
        Me.AccomContGrid.CaptionBackColor = System.Drawing.SystemColors.Desktop
        Me.AccomContGrid.CaptionFont = CType(resources.GetObject("AccomContGrid.CaptionFont"), System.Drawing.Font)
        Me.AccomContGrid.CaptionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.AccomContGrid.CaptionText = resources.GetString("AccomContGrid.CaptionText")
        Me.AccomContGrid.CaptionVisible = False
        Me.AccomContGrid.DataMember = ""
        Me.AccomContGrid.DataSource = Me.ParentView
        Me.AccomContGrid.Dock = CType(resources.GetObject("AccomContGrid.Dock"), System.Windows.Forms.DockStyle)
        Me.AccomContGrid.Enabled = CType(resources.GetObject("AccomContGrid.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.AccomContGrid, resources.GetString("AccomContGrid.Error"))
        Me.AccomContGrid.Font = CType(resources.GetObject("AccomContGrid.Font"), System.Drawing.Font)
        Me.AccomContGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ErrorProvider.SetIconAlignment(Me.AccomContGrid, CType(resources.GetObject("AccomContGrid.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.AccomContGrid, CType(resources.GetObject("AccomContGrid.IconPadding"), Integer))
        Me.AccomContGrid.ImeMode = CType(resources.GetObject("AccomContGrid.ImeMode"), System.Windows.Forms.ImeMode)
        Me.AccomContGrid.Location = CType(resources.GetObject("AccomContGrid.Location"), System.Drawing.Point)
        Me.AccomContGrid.Name = "AccomContGrid"
        Me.AccomContGrid.PreferredColumnWidth = 104
        Me.AccomContGrid.ReadOnly = True
        Me.AccomContGrid.RightToLeft = CType(resources.GetObject("AccomContGrid.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.AccomContGrid.RowHeaderWidth = 15
        Me.AccomContGrid.SelectionBackColor = System.Drawing.SystemColors.Desktop
        Me.AccomContGrid.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.AccomContGrid.Size = CType(resources.GetObject("AccomContGrid.Size"), System.Drawing.Size)
        Me.AccomContGrid.TabIndex = CType(resources.GetObject("AccomContGrid.TabIndex"), Integer)
        ' Named before it is added: two unnamed styles in one grid collide.
        Me.AccomContStyle.MappingName = "istAccomodationCont"
        Me.AccomContGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.AccomContStyle, Me.AccomRequestStyle})
        Me.AccomContGrid.Tag = "CONTROL"
        Me.ToolTip1.SetToolTip(Me.AccomContGrid, resources.GetString("AccomContGrid.ToolTip"))
        Me.AccomContGrid.Visible = CType(resources.GetObject("AccomContGrid.Visible"), Boolean)
        '
        'AccomContStyle
        '
        Me.AccomContStyle.AllowSorting = False
        Me.AccomContStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.AccomContStyle.DataGrid = Me.AccomContGrid
        Me.AccomContStyle.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DateFromColumn, Me.AmountColumn, Me.FreeColumn, Me.B2BColumn, Me.B2B_FreeColumn, Me.B2cColumn, Me.B2C_FreeColumn})
        Me.AccomContStyle.HeaderFont = CType(resources.GetObject("AccomContStyle.HeaderFont"), System.Drawing.Font)
        Me.AccomContStyle.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.AccomContStyle.MappingName = "istAccomodationCont"
        Me.AccomContStyle.PreferredColumnWidth = CType(resources.GetObject("AccomContStyle.PreferredColumnWidth"), Integer)
        Me.AccomContStyle.PreferredRowHeight = CType(resources.GetObject("AccomContStyle.PreferredRowHeight"), Integer)
        Me.AccomContStyle.ReadOnly = True
        Me.AccomContStyle.RowHeaderWidth = CType(resources.GetObject("AccomContStyle.RowHeaderWidth"), Integer)
        Me.AccomContStyle.SelectionBackColor = System.Drawing.SystemColors.Desktop
        Me.AccomContStyle.SelectionForeColor = System.Drawing.SystemColors.Info
        '
        'DateFromColumn
        '
        Me.DateFromColumn.Alignment = CType(resources.GetObject("DateFromColumn.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DateFromColumn.Format = "yyyy.MM.dd."
        Me.DateFromColumn.FormatInfo = Nothing
        Me.DateFromColumn.HeaderText = resources.GetString("DateFromColumn.HeaderText")
        Me.DateFromColumn.MappingName = resources.GetString("DateFromColumn.MappingName")
        Me.DateFromColumn.NullText = resources.GetString("DateFromColumn.NullText")
        Me.DateFromColumn.Width = CType(resources.GetObject("DateFromColumn.Width"), Integer)
        '
        'AmountColumn
        '
        Me.AmountColumn.Alignment = CType(resources.GetObject("AmountColumn.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.AmountColumn.Format = ""
        Me.AmountColumn.FormatInfo = Nothing
        Me.AmountColumn.HeaderText = resources.GetString("AmountColumn.HeaderText")
        Me.AmountColumn.MappingName = resources.GetString("AmountColumn.MappingName")
        Me.AmountColumn.NullText = resources.GetString("AmountColumn.NullText")
        Me.AmountColumn.Width = CType(resources.GetObject("AmountColumn.Width"), Integer)
        '
        'FreeColumn
        '
        Me.FreeColumn.Alignment = CType(resources.GetObject("FreeColumn.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.FreeColumn.Format = ""
        Me.FreeColumn.FormatInfo = Nothing
        Me.FreeColumn.HeaderText = resources.GetString("FreeColumn.HeaderText")
        Me.FreeColumn.MappingName = resources.GetString("FreeColumn.MappingName")
        Me.FreeColumn.NullText = resources.GetString("FreeColumn.NullText")
        Me.FreeColumn.Width = CType(resources.GetObject("FreeColumn.Width"), Integer)
        '
        'B2BColumn
        '
        Me.B2BColumn.Alignment = CType(resources.GetObject("B2BColumn.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.B2BColumn.Format = ""
        Me.B2BColumn.FormatInfo = Nothing
        Me.B2BColumn.HeaderText = resources.GetString("B2BColumn.HeaderText")
        Me.B2BColumn.MappingName = resources.GetString("B2BColumn.MappingName")
        Me.B2BColumn.NullText = resources.GetString("B2BColumn.NullText")
        Me.B2BColumn.Width = CType(resources.GetObject("B2BColumn.Width"), Integer)
        '
        'B2B_FreeColumn
        '
        Me.B2B_FreeColumn.Alignment = CType(resources.GetObject("B2B_FreeColumn.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.B2B_FreeColumn.Format = ""
        Me.B2B_FreeColumn.FormatInfo = Nothing
        Me.B2B_FreeColumn.HeaderText = resources.GetString("B2B_FreeColumn.HeaderText")
        Me.B2B_FreeColumn.MappingName = resources.GetString("B2B_FreeColumn.MappingName")
        Me.B2B_FreeColumn.NullText = resources.GetString("B2B_FreeColumn.NullText")
        Me.B2B_FreeColumn.Width = CType(resources.GetObject("B2B_FreeColumn.Width"), Integer)
        '
        'B2cColumn
        '
        Me.B2cColumn.Alignment = CType(resources.GetObject("B2cColumn.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.B2cColumn.Format = ""
        Me.B2cColumn.FormatInfo = Nothing
        Me.B2cColumn.HeaderText = resources.GetString("B2cColumn.HeaderText")
        Me.B2cColumn.MappingName = resources.GetString("B2cColumn.MappingName")
        Me.B2cColumn.NullText = resources.GetString("B2cColumn.NullText")
        Me.B2cColumn.Width = CType(resources.GetObject("B2cColumn.Width"), Integer)
        '
        'B2C_FreeColumn
        '
        Me.B2C_FreeColumn.Alignment = CType(resources.GetObject("B2C_FreeColumn.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.B2C_FreeColumn.Format = ""
        Me.B2C_FreeColumn.FormatInfo = Nothing
        Me.B2C_FreeColumn.HeaderText = resources.GetString("B2C_FreeColumn.HeaderText")
        Me.B2C_FreeColumn.MappingName = resources.GetString("B2C_FreeColumn.MappingName")
        Me.B2C_FreeColumn.NullText = resources.GetString("B2C_FreeColumn.NullText")
        Me.B2C_FreeColumn.Width = CType(resources.GetObject("B2C_FreeColumn.Width"), Integer)
        '
        'AccomRequestStyle
        '
        Me.AccomRequestStyle.AllowSorting = False
        Me.AccomRequestStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.AccomRequestStyle.DataGrid = Me.AccomContGrid
        Me.AccomRequestStyle.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn3, Me.DataGridTextBoxColumn4, Me.DataGridTextBoxColumn5})
        Me.AccomRequestStyle.HeaderFont = CType(resources.GetObject("AccomRequestStyle.HeaderFont"), System.Drawing.Font)
        Me.AccomRequestStyle.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.AccomRequestStyle.MappingName = ""
        Me.AccomRequestStyle.PreferredColumnWidth = CType(resources.GetObject("AccomRequestStyle.PreferredColumnWidth"), Integer)
        Me.AccomRequestStyle.PreferredRowHeight = CType(resources.GetObject("AccomRequestStyle.PreferredRowHeight"), Integer)
        Me.AccomRequestStyle.ReadOnly = True
        Me.AccomRequestStyle.RowHeaderWidth = CType(resources.GetObject("AccomRequestStyle.RowHeaderWidth"), Integer)
        Me.AccomRequestStyle.SelectionBackColor = System.Drawing.SystemColors.Desktop
        Me.AccomRequestStyle.SelectionForeColor = System.Drawing.SystemColors.Info
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Alignment = CType(resources.GetObject("DataGridTextBoxColumn1.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn1.Format = "yyyy.MM.dd."
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = resources.GetString("DataGridTextBoxColumn1.HeaderText")
        Me.DataGridTextBoxColumn1.MappingName = resources.GetString("DataGridTextBoxColumn1.MappingName")
        Me.DataGridTextBoxColumn1.NullText = resources.GetString("DataGridTextBoxColumn1.NullText")
        Me.DataGridTextBoxColumn1.ReadOnly = True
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
        Me.DataGridTextBoxColumn2.ReadOnly = True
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
        Me.DataGridTextBoxColumn3.ReadOnly = True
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
        Me.DataGridTextBoxColumn4.ReadOnly = True
        Me.DataGridTextBoxColumn4.Width = CType(resources.GetObject("DataGridTextBoxColumn4.Width"), Integer)
        '
        'DataGridTextBoxColumn5
        '
        Me.DataGridTextBoxColumn5.Alignment = CType(resources.GetObject("DataGridTextBoxColumn5.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn5.Format = ""
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.HeaderText = resources.GetString("DataGridTextBoxColumn5.HeaderText")
        Me.DataGridTextBoxColumn5.MappingName = resources.GetString("DataGridTextBoxColumn5.MappingName")
        Me.DataGridTextBoxColumn5.NullText = resources.GetString("DataGridTextBoxColumn5.NullText")
        Me.DataGridTextBoxColumn5.ReadOnly = True
        Me.DataGridTextBoxColumn5.Width = CType(resources.GetObject("DataGridTextBoxColumn5.Width"), Integer)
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

        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()
        Call InitializeComponentPart6()
        Call InitializeComponentPart7()
    End Sub
End Class
