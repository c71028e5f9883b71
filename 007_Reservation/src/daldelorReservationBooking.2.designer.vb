Partial Public Class daldelorReservationBooking
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorReservationBooking))
        Me.Accom_DateFrom.MaskInfo.PromptChar = CType(resources.GetObject("Accom_DateFrom.MaskInfo.PromptChar"), Char)
        Me.Accom_DateFrom.MaskInfo.ShowLiterals = CType(resources.GetObject("Accom_DateFrom.MaskInfo.ShowLiterals"), C1.Win.C1Input.ShowLiteralsEnum)
        Me.Accom_DateFrom.MaskInfo.StoredEmptyChar = CType(resources.GetObject("Accom_DateFrom.MaskInfo.StoredEmptyChar"), Char)
        Me.Accom_DateFrom.MaxLength = CType(resources.GetObject("Accom_DateFrom.MaxLength"), Integer)
        Me.Accom_DateFrom.Name = "Accom_DateFrom"
        Me.Accom_DateFrom.NullText = resources.GetString("Accom_DateFrom.NullText")
        Me.Accom_DateFrom.ParseInfo.CaseSensitive = CType(resources.GetObject("Accom_DateFrom.ParseInfo.CaseSensitive"), Boolean)
        Me.Accom_DateFrom.ParseInfo.CustomFormat = resources.GetString("Accom_DateFrom.ParseInfo.CustomFormat")
        Me.Accom_DateFrom.ParseInfo.DateTimeStyle = CType(resources.GetObject("Accom_DateFrom.ParseInfo.DateTimeStyle"), C1.Win.C1Input.DateTimeStyleFlags)
        Me.Accom_DateFrom.ParseInfo.EmptyAsNull = CType(resources.GetObject("Accom_DateFrom.ParseInfo.EmptyAsNull"), Boolean)
        Me.Accom_DateFrom.ParseInfo.ErrorMessage = resources.GetString("Accom_DateFrom.ParseInfo.ErrorMessage")
        Me.Accom_DateFrom.ParseInfo.FormatType = CType(resources.GetObject("Accom_DateFrom.ParseInfo.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.Accom_DateFrom.ParseInfo.Inherit = CType(resources.GetObject("Accom_DateFrom.ParseInfo.Inherit"), C1.Win.C1Input.ParseInfoInheritFlags)
        Me.Accom_DateFrom.ParseInfo.NullText = resources.GetString("Accom_DateFrom.ParseInfo.NullText")
        Me.Accom_DateFrom.ParseInfo.TrimEnd = CType(resources.GetObject("Accom_DateFrom.ParseInfo.TrimEnd"), Boolean)
        Me.Accom_DateFrom.ParseInfo.TrimStart = CType(resources.GetObject("Accom_DateFrom.ParseInfo.TrimStart"), Boolean)
        Me.Accom_DateFrom.PasswordChar = CType(resources.GetObject("Accom_DateFrom.PasswordChar"), Char)
        Me.Accom_DateFrom.PostValidation.CaseSensitive = CType(resources.GetObject("Accom_DateFrom.PostValidation.CaseSensitive"), Boolean)
        Me.Accom_DateFrom.PostValidation.ErrorMessage = resources.GetString("Accom_DateFrom.PostValidation.ErrorMessage")
        Me.Accom_DateFrom.PostValidation.Inherit = CType(resources.GetObject("Accom_DateFrom.PostValidation.Inherit"), C1.Win.C1Input.PostValidationInheritFlags)
        Me.Accom_DateFrom.PostValidation.Validation = CType(resources.GetObject("Accom_DateFrom.PostValidation.Validation"), C1.Win.C1Input.PostValidationTypeEnum)
        Me.Accom_DateFrom.PostValidation.Values = CType(resources.GetObject("Accom_DateFrom.PostValidation.Values"), System.Array)
        Me.Accom_DateFrom.PostValidation.ValuesExcluded = CType(resources.GetObject("Accom_DateFrom.PostValidation.ValuesExcluded"), System.Array)
        Me.Accom_DateFrom.PreValidation.CaseSensitive = CType(resources.GetObject("Accom_DateFrom.PreValidation.CaseSensitive"), Boolean)
        Me.Accom_DateFrom.PreValidation.ErrorMessage = resources.GetString("Accom_DateFrom.PreValidation.ErrorMessage")
        Me.Accom_DateFrom.PreValidation.Inherit = CType(resources.GetObject("Accom_DateFrom.PreValidation.Inherit"), C1.Win.C1Input.PreValidationInheritFlags)
        Me.Accom_DateFrom.PreValidation.ItemSeparator = resources.GetString("Accom_DateFrom.PreValidation.ItemSeparator")
        Me.Accom_DateFrom.PreValidation.PatternString = resources.GetString("Accom_DateFrom.PreValidation.PatternString")
        Me.Accom_DateFrom.PreValidation.RegexOptions = CType(resources.GetObject("Accom_DateFrom.PreValidation.RegexOptions"), C1.Win.C1Input.RegexOptionFlags)
        Me.Accom_DateFrom.PreValidation.TrimEnd = CType(resources.GetObject("Accom_DateFrom.PreValidation.TrimEnd"), Boolean)
        Me.Accom_DateFrom.PreValidation.TrimStart = CType(resources.GetObject("Accom_DateFrom.PreValidation.TrimStart"), Boolean)
        Me.Accom_DateFrom.PreValidation.Validation = CType(resources.GetObject("Accom_DateFrom.PreValidation.Validation"), C1.Win.C1Input.PreValidationTypeEnum)
        Me.Accom_DateFrom.RightToLeft = CType(resources.GetObject("Accom_DateFrom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Accom_DateFrom.ShowFocusRectangle = CType(resources.GetObject("Accom_DateFrom.ShowFocusRectangle"), Boolean)
        Me.Accom_DateFrom.Size = CType(resources.GetObject("Accom_DateFrom.Size"), System.Drawing.Size)
        Me.Accom_DateFrom.TabIndex = CType(resources.GetObject("Accom_DateFrom.TabIndex"), Integer)
        Me.Accom_DateFrom.Tag = resources.GetString("Accom_DateFrom.Tag")
        Me.Accom_DateFrom.TextAlign = CType(resources.GetObject("Accom_DateFrom.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.Accom_DateFrom.TrimEnd = CType(resources.GetObject("Accom_DateFrom.TrimEnd"), Boolean)
        Me.Accom_DateFrom.TrimStart = CType(resources.GetObject("Accom_DateFrom.TrimStart"), Boolean)
        Me.Accom_DateFrom.UserCultureOverride = CType(resources.GetObject("Accom_DateFrom.UserCultureOverride"), Boolean)
        Me.Accom_DateFrom.Value = CType(resources.GetObject("Accom_DateFrom.Value"), Object)
        Me.Accom_DateFrom.VerticalAlign = CType(resources.GetObject("Accom_DateFrom.VerticalAlign"), C1.Win.C1Input.VerticalAlignEnum)
        Me.Accom_DateFrom.Visible = CType(resources.GetObject("Accom_DateFrom.Visible"), Boolean)
        Me.Accom_DateFrom.VisibleButtons = CType(resources.GetObject("Accom_DateFrom.VisibleButtons"), C1.Win.C1Input.DropDownControlButtonFlags)
        '
        'Accom_DateTo
        '
        Me.Accom_DateTo.AcceptsEscape = CType(resources.GetObject("Accom_DateTo.AcceptsEscape"), Boolean)
        Me.Accom_DateTo.AccessibleDescription = resources.GetString("Accom_DateTo.AccessibleDescription")
        Me.Accom_DateTo.AccessibleName = resources.GetString("Accom_DateTo.AccessibleName")
        Me.Accom_DateTo.AllowDbNull = False
        Me.Accom_DateTo.Anchor = CType(resources.GetObject("Accom_DateTo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Accom_DateTo.AutoSize = CType(resources.GetObject("Accom_DateTo.AutoSize"), Boolean)
        Me.Accom_DateTo.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.Accom_DateTo.BackgroundImage = CType(resources.GetObject("Accom_DateTo.BackgroundImage"), System.Drawing.Image)
        Me.Accom_DateTo.BorderStyle = CType(resources.GetObject("Accom_DateTo.BorderStyle"), System.Windows.Forms.BorderStyle)
        Me.Accom_DateTo.Calendar.AccessibleDescription = resources.GetString("Accom_DateTo.Calendar.AccessibleDescription")
        Me.Accom_DateTo.Calendar.AccessibleName = resources.GetString("Accom_DateTo.Calendar.AccessibleName")
        Me.Accom_DateTo.Calendar.AnnuallyBoldedDates = CType(resources.GetObject("Accom_DateTo.Calendar.AnnuallyBoldedDates"), System.DateTime())
        Me.Accom_DateTo.Calendar.BackgroundImage = CType(resources.GetObject("Accom_DateTo.Calendar.BackgroundImage"), System.Drawing.Image)
        Me.Accom_DateTo.Calendar.BoldedDates = CType(resources.GetObject("Accom_DateTo.Calendar.BoldedDates"), System.DateTime())
        Me.Accom_DateTo.Calendar.CalendarDimensions = CType(resources.GetObject("Accom_DateTo.Calendar.CalendarDimensions"), System.Drawing.Size)
        Me.Accom_DateTo.Calendar.Enabled = CType(resources.GetObject("Accom_DateTo.Calendar.Enabled"), Boolean)
        Me.Accom_DateTo.Calendar.FirstDayOfWeek = CType(resources.GetObject("Accom_DateTo.Calendar.FirstDayOfWeek"), System.Windows.Forms.Day)
        Me.Accom_DateTo.Calendar.Font = CType(resources.GetObject("Accom_DateTo.Calendar.Font"), System.Drawing.Font)
        Me.Accom_DateTo.Calendar.ImeMode = CType(resources.GetObject("Accom_DateTo.Calendar.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Accom_DateTo.Calendar.MonthlyBoldedDates = CType(resources.GetObject("Accom_DateTo.Calendar.MonthlyBoldedDates"), System.DateTime())
        Me.Accom_DateTo.Calendar.RightToLeft = CType(resources.GetObject("Accom_DateTo.Calendar.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Accom_DateTo.Calendar.ShowClearButton = CType(resources.GetObject("Accom_DateTo.Calendar.ShowClearButton"), Boolean)
        Me.Accom_DateTo.Calendar.ShowTodayButton = CType(resources.GetObject("Accom_DateTo.Calendar.ShowTodayButton"), Boolean)
        Me.Accom_DateTo.Calendar.ShowWeekNumbers = CType(resources.GetObject("Accom_DateTo.Calendar.ShowWeekNumbers"), Boolean)
        Me.Accom_DateTo.Calendar.UIStrings.Content = CType(resources.GetObject("Accom_DateTo.Calendar.UIStrings.Content"), String())
        Me.Accom_DateTo.CaseSensitive = CType(resources.GetObject("Accom_DateTo.CaseSensitive"), Boolean)
        Me.Accom_DateTo.CopyWithLiterals = CType(resources.GetObject("Accom_DateTo.CopyWithLiterals"), Boolean)
        Me.Accom_DateTo.Culture = CType(resources.GetObject("Accom_DateTo.Culture"), Integer)
        Me.Accom_DateTo.CurrentTimeZone = CType(resources.GetObject("Accom_DateTo.CurrentTimeZone"), Boolean)
        Me.Accom_DateTo.CustomFormat = resources.GetString("Accom_DateTo.CustomFormat")
        Me.Accom_DateTo.DaylightTimeAdjustment = CType(resources.GetObject("Accom_DateTo.DaylightTimeAdjustment"), C1.Win.C1Input.DaylightTimeAdjustmentEnum)
        Me.Accom_DateTo.DisplayFormat.CustomFormat = resources.GetString("Accom_DateTo.DisplayFormat.CustomFormat")
        Me.Accom_DateTo.DisplayFormat.FormatType = CType(resources.GetObject("Accom_DateTo.DisplayFormat.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.Accom_DateTo.DisplayFormat.Inherit = CType(resources.GetObject("Accom_DateTo.DisplayFormat.Inherit"), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Accom_DateTo.DisplayFormat.NullText = resources.GetString("Accom_DateTo.DisplayFormat.NullText")
        Me.Accom_DateTo.DisplayFormat.TrimEnd = CType(resources.GetObject("Accom_DateTo.DisplayFormat.TrimEnd"), Boolean)
        Me.Accom_DateTo.DisplayFormat.TrimStart = CType(resources.GetObject("Accom_DateTo.DisplayFormat.TrimStart"), Boolean)
        Me.Accom_DateTo.Dock = CType(resources.GetObject("Accom_DateTo.Dock"), System.Windows.Forms.DockStyle)
        Me.Accom_DateTo.DropDownFormAlign = CType(resources.GetObject("Accom_DateTo.DropDownFormAlign"), C1.Win.C1Input.DropDownFormAlignmentEnum)
        Me.Accom_DateTo.EditFormat.CustomFormat = resources.GetString("Accom_DateTo.EditFormat.CustomFormat")
        Me.Accom_DateTo.EditFormat.FormatType = CType(resources.GetObject("Accom_DateTo.EditFormat.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.Accom_DateTo.EditFormat.Inherit = CType(resources.GetObject("Accom_DateTo.EditFormat.Inherit"), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Accom_DateTo.EditFormat.NullText = resources.GetString("Accom_DateTo.EditFormat.NullText")
        Me.Accom_DateTo.EditFormat.TrimEnd = CType(resources.GetObject("Accom_DateTo.EditFormat.TrimEnd"), Boolean)
        Me.Accom_DateTo.EditFormat.TrimStart = CType(resources.GetObject("Accom_DateTo.EditFormat.TrimStart"), Boolean)
        Me.Accom_DateTo.EditMask = resources.GetString("Accom_DateTo.EditMask")
        Me.Accom_DateTo.EmptyAsNull = CType(resources.GetObject("Accom_DateTo.EmptyAsNull"), Boolean)
        Me.Accom_DateTo.Enabled = CType(resources.GetObject("Accom_DateTo.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Accom_DateTo, resources.GetString("Accom_DateTo.Error"))
        Me.Accom_DateTo.ErrorInfo.BeepOnError = CType(resources.GetObject("Accom_DateTo.ErrorInfo.BeepOnError"), Boolean)
        Me.Accom_DateTo.ErrorInfo.ErrorMessage = resources.GetString("Accom_DateTo.ErrorInfo.ErrorMessage")
        Me.Accom_DateTo.ErrorInfo.ErrorMessageCaption = resources.GetString("Accom_DateTo.ErrorInfo.ErrorMessageCaption")
        Me.Accom_DateTo.ErrorInfo.ShowErrorMessage = CType(resources.GetObject("Accom_DateTo.ErrorInfo.ShowErrorMessage"), Boolean)
        Me.Accom_DateTo.ErrorInfo.ValueOnError = CType(resources.GetObject("Accom_DateTo.ErrorInfo.ValueOnError"), Object)
        Me.Accom_DateTo.Font = CType(resources.GetObject("Accom_DateTo.Font"), System.Drawing.Font)
        Me.Accom_DateTo.FormatType = CType(resources.GetObject("Accom_DateTo.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.Accom_DateTo.GapHeight = CType(resources.GetObject("Accom_DateTo.GapHeight"), Integer)
        Me.Accom_DateTo.GMTOffset = CType(resources.GetObject("Accom_DateTo.GMTOffset"), System.TimeSpan)
        Me.ErrorProvider.SetIconAlignment(Me.Accom_DateTo, CType(resources.GetObject("Accom_DateTo.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Accom_DateTo, CType(resources.GetObject("Accom_DateTo.IconPadding"), Integer))
        Me.Accom_DateTo.ImeMode = CType(resources.GetObject("Accom_DateTo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Accom_DateTo.InitialSelection = CType(resources.GetObject("Accom_DateTo.InitialSelection"), C1.Win.C1Input.InitialSelectionEnum)
        Me.Accom_DateTo.Location = CType(resources.GetObject("Accom_DateTo.Location"), System.Drawing.Point)
        Me.Accom_DateTo.MaskInfo.AutoTabWhenFilled = CType(resources.GetObject("Accom_DateTo.MaskInfo.AutoTabWhenFilled"), Boolean)
        Me.Accom_DateTo.MaskInfo.CaseSensitive = CType(resources.GetObject("Accom_DateTo.MaskInfo.CaseSensitive"), Boolean)
        Me.Accom_DateTo.MaskInfo.CopyWithLiterals = CType(resources.GetObject("Accom_DateTo.MaskInfo.CopyWithLiterals"), Boolean)
        Me.Accom_DateTo.MaskInfo.EditMask = resources.GetString("Accom_DateTo.MaskInfo.EditMask")
        Me.Accom_DateTo.MaskInfo.EmptyAsNull = CType(resources.GetObject("Accom_DateTo.MaskInfo.EmptyAsNull"), Boolean)
        Me.Accom_DateTo.MaskInfo.ErrorMessage = resources.GetString("Accom_DateTo.MaskInfo.ErrorMessage")
        Me.Accom_DateTo.MaskInfo.Inherit = CType(resources.GetObject("Accom_DateTo.MaskInfo.Inherit"), C1.Win.C1Input.MaskInfoInheritFlags)
        Me.Accom_DateTo.MaskInfo.PromptChar = CType(resources.GetObject("Accom_DateTo.MaskInfo.PromptChar"), Char)
        Me.Accom_DateTo.MaskInfo.ShowLiterals = CType(resources.GetObject("Accom_DateTo.MaskInfo.ShowLiterals"), C1.Win.C1Input.ShowLiteralsEnum)
        Me.Accom_DateTo.MaskInfo.StoredEmptyChar = CType(resources.GetObject("Accom_DateTo.MaskInfo.StoredEmptyChar"), Char)
        Me.Accom_DateTo.MaxLength = CType(resources.GetObject("Accom_DateTo.MaxLength"), Integer)
        Me.Accom_DateTo.Name = "Accom_DateTo"
        Me.Accom_DateTo.NullText = resources.GetString("Accom_DateTo.NullText")
        Me.Accom_DateTo.ParseInfo.CaseSensitive = CType(resources.GetObject("Accom_DateTo.ParseInfo.CaseSensitive"), Boolean)
        Me.Accom_DateTo.ParseInfo.CustomFormat = resources.GetString("Accom_DateTo.ParseInfo.CustomFormat")
        Me.Accom_DateTo.ParseInfo.DateTimeStyle = CType(resources.GetObject("Accom_DateTo.ParseInfo.DateTimeStyle"), C1.Win.C1Input.DateTimeStyleFlags)
        Me.Accom_DateTo.ParseInfo.EmptyAsNull = CType(resources.GetObject("Accom_DateTo.ParseInfo.EmptyAsNull"), Boolean)
        Me.Accom_DateTo.ParseInfo.ErrorMessage = resources.GetString("Accom_DateTo.ParseInfo.ErrorMessage")
        Me.Accom_DateTo.ParseInfo.FormatType = CType(resources.GetObject("Accom_DateTo.ParseInfo.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.Accom_DateTo.ParseInfo.Inherit = CType(resources.GetObject("Accom_DateTo.ParseInfo.Inherit"), C1.Win.C1Input.ParseInfoInheritFlags)
        Me.Accom_DateTo.ParseInfo.NullText = resources.GetString("Accom_DateTo.ParseInfo.NullText")
        Me.Accom_DateTo.ParseInfo.TrimEnd = CType(resources.GetObject("Accom_DateTo.ParseInfo.TrimEnd"), Boolean)
        Me.Accom_DateTo.ParseInfo.TrimStart = CType(resources.GetObject("Accom_DateTo.ParseInfo.TrimStart"), Boolean)
        Me.Accom_DateTo.PasswordChar = CType(resources.GetObject("Accom_DateTo.PasswordChar"), Char)
        Me.Accom_DateTo.PostValidation.CaseSensitive = CType(resources.GetObject("Accom_DateTo.PostValidation.CaseSensitive"), Boolean)
        Me.Accom_DateTo.PostValidation.ErrorMessage = resources.GetString("Accom_DateTo.PostValidation.ErrorMessage")
        Me.Accom_DateTo.PostValidation.Inherit = CType(resources.GetObject("Accom_DateTo.PostValidation.Inherit"), C1.Win.C1Input.PostValidationInheritFlags)
        Me.Accom_DateTo.PostValidation.Validation = CType(resources.GetObject("Accom_DateTo.PostValidation.Validation"), C1.Win.C1Input.PostValidationTypeEnum)
        Me.Accom_DateTo.PostValidation.Values = CType(resources.GetObject("Accom_DateTo.PostValidation.Values"), System.Array)
        Me.Accom_DateTo.PostValidation.ValuesExcluded = CType(resources.GetObject("Accom_DateTo.PostValidation.ValuesExcluded"), System.Array)
        Me.Accom_DateTo.PreValidation.CaseSensitive = CType(resources.GetObject("Accom_DateTo.PreValidation.CaseSensitive"), Boolean)
        Me.Accom_DateTo.PreValidation.ErrorMessage = resources.GetString("Accom_DateTo.PreValidation.ErrorMessage")
        Me.Accom_DateTo.PreValidation.Inherit = CType(resources.GetObject("Accom_DateTo.PreValidation.Inherit"), C1.Win.C1Input.PreValidationInheritFlags)
        Me.Accom_DateTo.PreValidation.ItemSeparator = resources.GetString("Accom_DateTo.PreValidation.ItemSeparator")
        Me.Accom_DateTo.PreValidation.PatternString = resources.GetString("Accom_DateTo.PreValidation.PatternString")
        Me.Accom_DateTo.PreValidation.RegexOptions = CType(resources.GetObject("Accom_DateTo.PreValidation.RegexOptions"), C1.Win.C1Input.RegexOptionFlags)
        Me.Accom_DateTo.PreValidation.TrimEnd = CType(resources.GetObject("Accom_DateTo.PreValidation.TrimEnd"), Boolean)
        Me.Accom_DateTo.PreValidation.TrimStart = CType(resources.GetObject("Accom_DateTo.PreValidation.TrimStart"), Boolean)
        Me.Accom_DateTo.PreValidation.Validation = CType(resources.GetObject("Accom_DateTo.PreValidation.Validation"), C1.Win.C1Input.PreValidationTypeEnum)
        Me.Accom_DateTo.RightToLeft = CType(resources.GetObject("Accom_DateTo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Accom_DateTo.ShowFocusRectangle = CType(resources.GetObject("Accom_DateTo.ShowFocusRectangle"), Boolean)
        Me.Accom_DateTo.Size = CType(resources.GetObject("Accom_DateTo.Size"), System.Drawing.Size)
        Me.Accom_DateTo.TabIndex = CType(resources.GetObject("Accom_DateTo.TabIndex"), Integer)
        Me.Accom_DateTo.Tag = resources.GetString("Accom_DateTo.Tag")
        Me.Accom_DateTo.TextAlign = CType(resources.GetObject("Accom_DateTo.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.Accom_DateTo.TrimEnd = CType(resources.GetObject("Accom_DateTo.TrimEnd"), Boolean)
        Me.Accom_DateTo.TrimStart = CType(resources.GetObject("Accom_DateTo.TrimStart"), Boolean)
        Me.Accom_DateTo.UserCultureOverride = CType(resources.GetObject("Accom_DateTo.UserCultureOverride"), Boolean)
        Me.Accom_DateTo.Value = CType(resources.GetObject("Accom_DateTo.Value"), Object)
        Me.Accom_DateTo.VerticalAlign = CType(resources.GetObject("Accom_DateTo.VerticalAlign"), C1.Win.C1Input.VerticalAlignEnum)
        Me.Accom_DateTo.Visible = CType(resources.GetObject("Accom_DateTo.Visible"), Boolean)
        Me.Accom_DateTo.VisibleButtons = CType(resources.GetObject("Accom_DateTo.VisibleButtons"), C1.Win.C1Input.DropDownControlButtonFlags)
        '
        'BookingBTN
        '
        Me.BookingBTN.AccessibleDescription = resources.GetString("BookingBTN.AccessibleDescription")
        Me.BookingBTN.AccessibleName = resources.GetString("BookingBTN.AccessibleName")
        Me.BookingBTN.Anchor = CType(resources.GetObject("BookingBTN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BookingBTN.BackgroundImage = CType(resources.GetObject("BookingBTN.BackgroundImage"), System.Drawing.Image)
        Me.BookingBTN.Dock = CType(resources.GetObject("BookingBTN.Dock"), System.Windows.Forms.DockStyle)
        Me.BookingBTN.Enabled = CType(resources.GetObject("BookingBTN.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.BookingBTN, resources.GetString("BookingBTN.Error"))
        Me.BookingBTN.FlatStyle = CType(resources.GetObject("BookingBTN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BookingBTN.Font = CType(resources.GetObject("BookingBTN.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.BookingBTN, CType(resources.GetObject("BookingBTN.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.BookingBTN, CType(resources.GetObject("BookingBTN.IconPadding"), Integer))
        Me.BookingBTN.Image = CType(resources.GetObject("BookingBTN.Image"), System.Drawing.Image)
        Me.BookingBTN.ImageAlign = CType(resources.GetObject("BookingBTN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BookingBTN.ImageIndex = CType(resources.GetObject("BookingBTN.ImageIndex"), Integer)
        Me.BookingBTN.ImageList = Me.ImageList
        Me.BookingBTN.ImeMode = CType(resources.GetObject("BookingBTN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BookingBTN.Location = CType(resources.GetObject("BookingBTN.Location"), System.Drawing.Point)
        Me.BookingBTN.Name = "BookingBTN"
        Me.BookingBTN.RightToLeft = CType(resources.GetObject("BookingBTN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BookingBTN.Size = CType(resources.GetObject("BookingBTN.Size"), System.Drawing.Size)
        Me.BookingBTN.TabIndex = CType(resources.GetObject("BookingBTN.TabIndex"), Integer)
        Me.BookingBTN.Text = resources.GetString("BookingBTN.Text")
        Me.BookingBTN.TextAlign = CType(resources.GetObject("BookingBTN.TextAlign"), System.Drawing.ContentAlignment)
        Me.BookingBTN.Visible = CType(resources.GetObject("BookingBTN.Visible"), Boolean)
        '
        'BackBTN
        '
        Me.BackBTN.AccessibleDescription = resources.GetString("BackBTN.AccessibleDescription")
        Me.BackBTN.AccessibleName = resources.GetString("BackBTN.AccessibleName")
        Me.BackBTN.Anchor = CType(resources.GetObject("BackBTN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BackBTN.BackgroundImage = CType(resources.GetObject("BackBTN.BackgroundImage"), System.Drawing.Image)
        Me.BackBTN.Dock = CType(resources.GetObject("BackBTN.Dock"), System.Windows.Forms.DockStyle)
        Me.BackBTN.Enabled = CType(resources.GetObject("BackBTN.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.BackBTN, resources.GetString("BackBTN.Error"))
        Me.BackBTN.FlatStyle = CType(resources.GetObject("BackBTN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BackBTN.Font = CType(resources.GetObject("BackBTN.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.BackBTN, CType(resources.GetObject("BackBTN.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.BackBTN, CType(resources.GetObject("BackBTN.IconPadding"), Integer))
        Me.BackBTN.Image = CType(resources.GetObject("BackBTN.Image"), System.Drawing.Image)
        Me.BackBTN.ImageAlign = CType(resources.GetObject("BackBTN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BackBTN.ImageIndex = CType(resources.GetObject("BackBTN.ImageIndex"), Integer)
        Me.BackBTN.ImageList = Me.ImageList
        Me.BackBTN.ImeMode = CType(resources.GetObject("BackBTN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BackBTN.Location = CType(resources.GetObject("BackBTN.Location"), System.Drawing.Point)
        Me.BackBTN.Name = "BackBTN"
        Me.BackBTN.RightToLeft = CType(resources.GetObject("BackBTN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BackBTN.Size = CType(resources.GetObject("BackBTN.Size"), System.Drawing.Size)
        Me.BackBTN.TabIndex = CType(resources.GetObject("BackBTN.TabIndex"), Integer)
        Me.BackBTN.Text = resources.GetString("BackBTN.Text")
        Me.BackBTN.TextAlign = CType(resources.GetObject("BackBTN.TextAlign"), System.Drawing.ContentAlignment)
        Me.BackBTN.Visible = CType(resources.GetObject("BackBTN.Visible"), Boolean)
        '
        'AccomContGrid
        '
        Me.AccomContGrid.AccessibleDescription = resources.GetString("AccomContGrid.AccessibleDescription")
        Me.AccomContGrid.AccessibleName = resources.GetString("AccomContGrid.AccessibleName")
        Me.AccomContGrid.AllowSorting = False
        Me.AccomContGrid.Anchor = CType(resources.GetObject("AccomContGrid.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AccomContGrid.BackgroundImage = CType(resources.GetObject("AccomContGrid.BackgroundImage"), System.Drawing.Image)
        Me.AccomContGrid.CaptionFont = CType(resources.GetObject("AccomContGrid.CaptionFont"), System.Drawing.Font)
        Me.AccomContGrid.CaptionForeColor = System.Drawing.SystemColors.Info
        Me.AccomContGrid.CaptionText = resources.GetString("AccomContGrid.CaptionText")
        Me.AccomContGrid.DataMember = ""
        Me.AccomContGrid.DataSource = Me.AccomContView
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
        Me.AccomContGrid.RightToLeft = CType(resources.GetObject("AccomContGrid.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.AccomContGrid.RowHeaderWidth = 15
        Me.AccomContGrid.Size = CType(resources.GetObject("AccomContGrid.Size"), System.Drawing.Size)
        Me.AccomContGrid.TabIndex = CType(resources.GetObject("AccomContGrid.TabIndex"), Integer)
        Me.AccomContGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle4})
        Me.AccomContGrid.Visible = CType(resources.GetObject("AccomContGrid.Visible"), Boolean)
        '
        'DataGridTableStyle4
        '
        Me.DataGridTableStyle4.AllowSorting = False
        Me.DataGridTableStyle4.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.DataGridTableStyle4.DataGrid = Me.AccomContGrid
        Me.DataGridTableStyle4.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridBoolColumn5, Me.DataGridTextBoxColumn16, Me.DataGridTextBoxColumn19, Me.DataGridTextBoxColumn15, Me.DataGridTextBoxColumn18, Me.DataGridTextBoxColumn17})
        Me.DataGridTableStyle4.HeaderFont = CType(resources.GetObject("DataGridTableStyle4.HeaderFont"), System.Drawing.Font)
        Me.DataGridTableStyle4.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle4.MappingName = "istAccomodationCont"
        Me.DataGridTableStyle4.PreferredColumnWidth = CType(resources.GetObject("DataGridTableStyle4.PreferredColumnWidth"), Integer)
        Me.DataGridTableStyle4.PreferredRowHeight = CType(resources.GetObject("DataGridTableStyle4.PreferredRowHeight"), Integer)
        Me.DataGridTableStyle4.RowHeaderWidth = CType(resources.GetObject("DataGridTableStyle4.RowHeaderWidth"), Integer)
        '
        'DataGridBoolColumn5
        '
        Me.DataGridBoolColumn5.Alignment = CType(resources.GetObject("DataGridBoolColumn5.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridBoolColumn5.AllowNull = False
        Me.DataGridBoolColumn5.FalseValue = CType(False, Object)
        Me.DataGridBoolColumn5.HeaderText = resources.GetString("DataGridBoolColumn5.HeaderText")
        Me.DataGridBoolColumn5.MappingName = resources.GetString("DataGridBoolColumn5.MappingName")
        Me.DataGridBoolColumn5.NullText = resources.GetString("DataGridBoolColumn5.NullText")
        Me.DataGridBoolColumn5.NullValue = CType(resources.GetObject("DataGridBoolColumn5.NullValue"), Object)
        Me.DataGridBoolColumn5.TrueValue = CType(True, Object)
        Me.DataGridBoolColumn5.Width = CType(resources.GetObject("DataGridBoolColumn5.Width"), Integer)
        '
        'DataGridTextBoxColumn16
        '
        Me.DataGridTextBoxColumn16.Alignment = CType(resources.GetObject("DataGridTextBoxColumn16.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn16.Format = ""
        Me.DataGridTextBoxColumn16.FormatInfo = Nothing
        Me.DataGridTextBoxColumn16.HeaderText = resources.GetString("DataGridTextBoxColumn16.HeaderText")
        Me.DataGridTextBoxColumn16.MappingName = resources.GetString("DataGridTextBoxColumn16.MappingName")
        Me.DataGridTextBoxColumn16.NullText = resources.GetString("DataGridTextBoxColumn16.NullText")
        Me.DataGridTextBoxColumn16.ReadOnly = True
        Me.DataGridTextBoxColumn16.Width = CType(resources.GetObject("DataGridTextBoxColumn16.Width"), Integer)
        '
        'DataGridTextBoxColumn19
        '
        Me.DataGridTextBoxColumn19.Alignment = CType(resources.GetObject("DataGridTextBoxColumn19.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn19.Format = ""
        Me.DataGridTextBoxColumn19.FormatInfo = Nothing
        Me.DataGridTextBoxColumn19.HeaderText = resources.GetString("DataGridTextBoxColumn19.HeaderText")
        Me.DataGridTextBoxColumn19.MappingName = resources.GetString("DataGridTextBoxColumn19.MappingName")
        Me.DataGridTextBoxColumn19.NullText = resources.GetString("DataGridTextBoxColumn19.NullText")
        Me.DataGridTextBoxColumn19.ReadOnly = True
        Me.DataGridTextBoxColumn19.Width = CType(resources.GetObject("DataGridTextBoxColumn19.Width"), Integer)
        '
        'DataGridTextBoxColumn15
        '
        Me.DataGridTextBoxColumn15.Alignment = CType(resources.GetObject("DataGridTextBoxColumn15.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn15.Format = ""
        Me.DataGridTextBoxColumn15.FormatInfo = Nothing
        Me.DataGridTextBoxColumn15.HeaderText = resources.GetString("DataGridTextBoxColumn15.HeaderText")
        Me.DataGridTextBoxColumn15.MappingName = resources.GetString("DataGridTextBoxColumn15.MappingName")
        Me.DataGridTextBoxColumn15.NullText = resources.GetString("DataGridTextBoxColumn15.NullText")
        Me.DataGridTextBoxColumn15.ReadOnly = True
        Me.DataGridTextBoxColumn15.Width = CType(resources.GetObject("DataGridTextBoxColumn15.Width"), Integer)
        '
        'DataGridTextBoxColumn18
        '
        Me.DataGridTextBoxColumn18.Alignment = CType(resources.GetObject("DataGridTextBoxColumn18.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn18.Format = ""
        Me.DataGridTextBoxColumn18.FormatInfo = Nothing
        Me.DataGridTextBoxColumn18.HeaderText = resources.GetString("DataGridTextBoxColumn18.HeaderText")
        Me.DataGridTextBoxColumn18.MappingName = resources.GetString("DataGridTextBoxColumn18.MappingName")
        Me.DataGridTextBoxColumn18.NullText = resources.GetString("DataGridTextBoxColumn18.NullText")
        Me.DataGridTextBoxColumn18.ReadOnly = True
        Me.DataGridTextBoxColumn18.Width = CType(resources.GetObject("DataGridTextBoxColumn18.Width"), Integer)
        '
        'DataGridTextBoxColumn17
        '
        Me.DataGridTextBoxColumn17.Alignment = CType(resources.GetObject("DataGridTextBoxColumn17.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn17.Format = ""
        Me.DataGridTextBoxColumn17.FormatInfo = Nothing
        Me.DataGridTextBoxColumn17.HeaderText = resources.GetString("DataGridTextBoxColumn17.HeaderText")
        Me.DataGridTextBoxColumn17.MappingName = resources.GetString("DataGridTextBoxColumn17.MappingName")
        Me.DataGridTextBoxColumn17.NullText = resources.GetString("DataGridTextBoxColumn17.NullText")
        Me.DataGridTextBoxColumn17.Width = CType(resources.GetObject("DataGridTextBoxColumn17.Width"), Integer)
        '
        'Label41
        '
        Me.Label41.AccessibleDescription = resources.GetString("Label41.AccessibleDescription")
        Me.Label41.AccessibleName = resources.GetString("Label41.AccessibleName")
        Me.Label41.Anchor = CType(resources.GetObject("Label41.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label41.AutoSize = CType(resources.GetObject("Label41.AutoSize"), Boolean)
        Me.Label41.Dock = CType(resources.GetObject("Label41.Dock"), System.Windows.Forms.DockStyle)
        Me.Label41.Enabled = CType(resources.GetObject("Label41.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label41, resources.GetString("Label41.Error"))
        Me.Label41.Font = CType(resources.GetObject("Label41.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label41, CType(resources.GetObject("Label41.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label41, CType(resources.GetObject("Label41.IconPadding"), Integer))
        Me.Label41.Image = CType(resources.GetObject("Label41.Image"), System.Drawing.Image)
        Me.Label41.ImageAlign = CType(resources.GetObject("Label41.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label41.ImageIndex = CType(resources.GetObject("Label41.ImageIndex"), Integer)
        Me.Label41.ImeMode = CType(resources.GetObject("Label41.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label41.Location = CType(resources.GetObject("Label41.Location"), System.Drawing.Point)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = CType(resources.GetObject("Label41.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label41.Size = CType(resources.GetObject("Label41.Size"), System.Drawing.Size)
        Me.Label41.TabIndex = CType(resources.GetObject("Label41.TabIndex"), Integer)
        Me.Label41.Text = resources.GetString("Label41.Text")
        Me.Label41.TextAlign = CType(resources.GetObject("Label41.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label41.Visible = CType(resources.GetObject("Label41.Visible"), Boolean)
        '
        'Search_DateFrom
        '
        Me.Search_DateFrom.AcceptsEscape = CType(resources.GetObject("Search_DateFrom.AcceptsEscape"), Boolean)
        Me.Search_DateFrom.AccessibleDescription = resources.GetString("Search_DateFrom.AccessibleDescription")
        Me.Search_DateFrom.AccessibleName = resources.GetString("Search_DateFrom.AccessibleName")
        Me.Search_DateFrom.AllowDbNull = False
        Me.Search_DateFrom.Anchor = CType(resources.GetObject("Search_DateFrom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Search_DateFrom.AutoSize = CType(resources.GetObject("Search_DateFrom.AutoSize"), Boolean)
        Me.Search_DateFrom.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.Search_DateFrom.BackgroundImage = CType(resources.GetObject("Search_DateFrom.BackgroundImage"), System.Drawing.Image)
        Me.Search_DateFrom.BorderStyle = CType(resources.GetObject("Search_DateFrom.BorderStyle"), System.Windows.Forms.BorderStyle)
        Me.Search_DateFrom.Calendar.AccessibleDescription = resources.GetString("Search_DateFrom.Calendar.AccessibleDescription")
        Me.Search_DateFrom.Calendar.AccessibleName = resources.GetString("Search_DateFrom.Calendar.AccessibleName")
        Me.Search_DateFrom.Calendar.AnnuallyBoldedDates = CType(resources.GetObject("Search_DateFrom.Calendar.AnnuallyBoldedDates"), System.DateTime())
        Me.Search_DateFrom.Calendar.BackgroundImage = CType(resources.GetObject("Search_DateFrom.Calendar.BackgroundImage"), System.Drawing.Image)
        Me.Search_DateFrom.Calendar.BoldedDates = CType(resources.GetObject("Search_DateFrom.Calendar.BoldedDates"), System.DateTime())
        Me.Search_DateFrom.Calendar.CalendarDimensions = CType(resources.GetObject("Search_DateFrom.Calendar.CalendarDimensions"), System.Drawing.Size)
        Me.Search_DateFrom.Calendar.Enabled = CType(resources.GetObject("Search_DateFrom.Calendar.Enabled"), Boolean)
        Me.Search_DateFrom.Calendar.FirstDayOfWeek = CType(resources.GetObject("Search_DateFrom.Calendar.FirstDayOfWeek"), System.Windows.Forms.Day)
        Me.Search_DateFrom.Calendar.Font = CType(resources.GetObject("Search_DateFrom.Calendar.Font"), System.Drawing.Font)
        Me.Search_DateFrom.Calendar.ImeMode = CType(resources.GetObject("Search_DateFrom.Calendar.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Search_DateFrom.Calendar.MonthlyBoldedDates = CType(resources.GetObject("Search_DateFrom.Calendar.MonthlyBoldedDates"), System.DateTime())
        Me.Search_DateFrom.Calendar.RightToLeft = CType(resources.GetObject("Search_DateFrom.Calendar.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Search_DateFrom.Calendar.ShowClearButton = CType(resources.GetObject("Search_DateFrom.Calendar.ShowClearButton"), Boolean)
        Me.Search_DateFrom.Calendar.ShowTodayButton = CType(resources.GetObject("Search_DateFrom.Calendar.ShowTodayButton"), Boolean)
        Me.Search_DateFrom.Calendar.ShowWeekNumbers = CType(resources.GetObject("Search_DateFrom.Calendar.ShowWeekNumbers"), Boolean)
        Me.Search_DateFrom.Calendar.UIStrings.Content = CType(resources.GetObject("Search_DateFrom.Calendar.UIStrings.Content"), String())
        Me.Search_DateFrom.CaseSensitive = CType(resources.GetObject("Search_DateFrom.CaseSensitive"), Boolean)
        Me.Search_DateFrom.CopyWithLiterals = CType(resources.GetObject("Search_DateFrom.CopyWithLiterals"), Boolean)
        Me.Search_DateFrom.Culture = CType(resources.GetObject("Search_DateFrom.Culture"), Integer)
        Me.Search_DateFrom.CurrentTimeZone = CType(resources.GetObject("Search_DateFrom.CurrentTimeZone"), Boolean)
        Me.Search_DateFrom.CustomFormat = resources.GetString("Search_DateFrom.CustomFormat")
        Me.Search_DateFrom.DaylightTimeAdjustment = CType(resources.GetObject("Search_DateFrom.DaylightTimeAdjustment"), C1.Win.C1Input.DaylightTimeAdjustmentEnum)
        Me.Search_DateFrom.DisplayFormat.CustomFormat = resources.GetString("Search_DateFrom.DisplayFormat.CustomFormat")
        Me.Search_DateFrom.DisplayFormat.FormatType = CType(resources.GetObject("Search_DateFrom.DisplayFormat.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.Search_DateFrom.DisplayFormat.Inherit = CType(resources.GetObject("Search_DateFrom.DisplayFormat.Inherit"), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Search_DateFrom.DisplayFormat.NullText = resources.GetString("Search_DateFrom.DisplayFormat.NullText")
        Me.Search_DateFrom.DisplayFormat.TrimEnd = CType(resources.GetObject("Search_DateFrom.DisplayFormat.TrimEnd"), Boolean)
        Me.Search_DateFrom.DisplayFormat.TrimStart = CType(resources.GetObject("Search_DateFrom.DisplayFormat.TrimStart"), Boolean)
    End Sub

#End Region

End Class
