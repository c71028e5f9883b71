Partial Public Class daldelorAccomodation
    Inherits CaltaVik.DataForm

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorAccomodation))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.BaseData_TabPage = New System.Windows.Forms.TabPage
        Me.accom_DayGuarantee = New C1.Win.C1Input.C1NumericEdit
        Me.Label17 = New System.Windows.Forms.Label
        Me.c_accom_Phone = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.c_accom_Address = New System.Windows.Forms.TextBox
        Me.c_accom_PostCode = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.n_accom_cont_UniId = New System.Windows.Forms.ComboBox
        Me.AccomodationDS = New Reservation.AccomodationDS
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.n_accom_city_UniId = New System.Windows.Forms.ComboBox
        Me.CityView = New System.Data.DataView
        Me.n_accom_region_UniId = New System.Windows.Forms.ComboBox
        Me.RegionView = New System.Data.DataView
        Me.n_accom_country_UniId = New System.Windows.Forms.ComboBox
        Me.CountryView = New System.Data.DataView
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.c_accom_Comment = New System.Windows.Forms.TextBox
        Me.n_accom_accomtype_UniId = New System.Windows.Forms.ComboBox
        Me.n_accom_accomcat_UniId = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.AccomRoomType_TabPage = New System.Windows.Forms.TabPage
        Me.c_accomroomtype_ForeignAttribute = New System.Windows.Forms.TextBox
        Me.RoomTypeView = New System.Data.DataView
        Me.Label18 = New System.Windows.Forms.Label
        Me.accomroomtype_DateHandler = New System.Windows.Forms.CheckBox
        Me.AccomRoomTypeGrid = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.n_accroomtype_ExtraBed = New C1.Win.C1Input.C1TextBox
        Me.n_accroomtype_Bed = New C1.Win.C1Input.C1TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.c_accomroomtype_Attribute = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.ModifyRoomTypeBTN = New System.Windows.Forms.Button
        Me.AddNewRoomTypeBTN = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.n_accroomtype_roomtype_UniId = New System.Windows.Forms.ComboBox
        Me.SaveRoomTypeBTN = New System.Windows.Forms.Button
        Me.DeleteRoomTypeBTN = New System.Windows.Forms.Button
        Me.CancelRoomTypeBTN = New System.Windows.Forms.Button
        Me.AccomAttribute_TabPage = New System.Windows.Forms.TabPage
        Me.AccomAttributeList = New System.Windows.Forms.CheckedListBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.AccomPic_DeleteBTN = New System.Windows.Forms.Button
        Me.AccomPic_AddNewBTN = New System.Windows.Forms.Button
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.AccomPictureView = New System.Data.DataView
        Me.ContBTN = New System.Windows.Forms.Button
        Me.AttributeView = New System.Data.DataView
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.c_accom_Code = New System.Windows.Forms.TextBox
        Me.PartnerBTN = New System.Windows.Forms.Button
        Me.c_client_Name = New System.Windows.Forms.TextBox
        Me.c_accom_Name = New System.Windows.Forms.TextBox
        Me.PartnerMenu = New C1.Win.C1Command.C1ContextMenu
        Me.Insert_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.Insert_Command = New C1.Win.C1Command.C1Command
        Me.Delete_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.Delete_Command = New C1.Win.C1Command.C1Command
        Me._CommandHolder = New C1.Win.C1Command.C1CommandHolder
        Me.AccomRoomTypeDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand2 = New System.Data.SqlClient.SqlCommand
        Me.AccomAttributeDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand3 = New System.Data.SqlClient.SqlCommand
        Me.AccomodationDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.AccomTV = New System.Windows.Forms.TreeView
        Me.AccomPictureDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand4 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand4 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand4 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand4 = New System.Data.SqlClient.SqlCommand
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.BaseData_TabPage.SuspendLayout()
        CType(Me.accom_DayGuarantee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccomodationDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CityView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegionView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountryView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AccomRoomType_TabPage.SuspendLayout()
        CType(Me.RoomTypeView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccomRoomTypeGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_accroomtype_ExtraBed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n_accroomtype_Bed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AccomAttribute_TabPage.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.AccomPictureView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AttributeView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._CommandHolder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.AccomodationDS.istAccomodation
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
        Me.TabControl1.Controls.Add(Me.BaseData_TabPage)
        Me.TabControl1.Controls.Add(Me.AccomRoomType_TabPage)
        Me.TabControl1.Controls.Add(Me.AccomAttribute_TabPage)
        Me.TabControl1.Controls.Add(Me.TabPage1)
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
        'BaseData_TabPage
        '
        Me.BaseData_TabPage.AccessibleDescription = resources.GetString("BaseData_TabPage.AccessibleDescription")
        Me.BaseData_TabPage.AccessibleName = resources.GetString("BaseData_TabPage.AccessibleName")
        Me.BaseData_TabPage.Anchor = CType(resources.GetObject("BaseData_TabPage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BaseData_TabPage.AutoScroll = CType(resources.GetObject("BaseData_TabPage.AutoScroll"), Boolean)
        Me.BaseData_TabPage.AutoScrollMargin = CType(resources.GetObject("BaseData_TabPage.AutoScrollMargin"), System.Drawing.Size)
        Me.BaseData_TabPage.AutoScrollMinSize = CType(resources.GetObject("BaseData_TabPage.AutoScrollMinSize"), System.Drawing.Size)
        Me.BaseData_TabPage.BackgroundImage = CType(resources.GetObject("BaseData_TabPage.BackgroundImage"), System.Drawing.Image)
        Me.BaseData_TabPage.Controls.Add(Me.accom_DayGuarantee)
        Me.BaseData_TabPage.Controls.Add(Me.Label17)
        Me.BaseData_TabPage.Controls.Add(Me.c_accom_Phone)
        Me.BaseData_TabPage.Controls.Add(Me.Label34)
        Me.BaseData_TabPage.Controls.Add(Me.c_accom_Address)
        Me.BaseData_TabPage.Controls.Add(Me.c_accom_PostCode)
        Me.BaseData_TabPage.Controls.Add(Me.Label13)
        Me.BaseData_TabPage.Controls.Add(Me.n_accom_cont_UniId)
        Me.BaseData_TabPage.Controls.Add(Me.Label12)
        Me.BaseData_TabPage.Controls.Add(Me.Label10)
        Me.BaseData_TabPage.Controls.Add(Me.Label8)
        Me.BaseData_TabPage.Controls.Add(Me.n_accom_city_UniId)
        Me.BaseData_TabPage.Controls.Add(Me.n_accom_region_UniId)
        Me.BaseData_TabPage.Controls.Add(Me.n_accom_country_UniId)
        Me.BaseData_TabPage.Controls.Add(Me.Label6)
        Me.BaseData_TabPage.Controls.Add(Me.Label3)
        Me.BaseData_TabPage.Controls.Add(Me.Label2)
        Me.BaseData_TabPage.Controls.Add(Me.c_accom_Comment)
        Me.BaseData_TabPage.Controls.Add(Me.n_accom_accomtype_UniId)
        Me.BaseData_TabPage.Controls.Add(Me.n_accom_accomcat_UniId)
        Me.BaseData_TabPage.Controls.Add(Me.Label16)
        Me.BaseData_TabPage.Controls.Add(Me.Label9)
        Me.BaseData_TabPage.Dock = CType(resources.GetObject("BaseData_TabPage.Dock"), System.Windows.Forms.DockStyle)
        Me.BaseData_TabPage.Enabled = CType(resources.GetObject("BaseData_TabPage.Enabled"), Boolean)
        Me.BaseData_TabPage.Font = CType(resources.GetObject("BaseData_TabPage.Font"), System.Drawing.Font)
        Me.BaseData_TabPage.ImageIndex = CType(resources.GetObject("BaseData_TabPage.ImageIndex"), Integer)
        Me.BaseData_TabPage.ImeMode = CType(resources.GetObject("BaseData_TabPage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BaseData_TabPage.Location = CType(resources.GetObject("BaseData_TabPage.Location"), System.Drawing.Point)
        Me.BaseData_TabPage.Name = "BaseData_TabPage"
        Me.BaseData_TabPage.RightToLeft = CType(resources.GetObject("BaseData_TabPage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BaseData_TabPage.Size = CType(resources.GetObject("BaseData_TabPage.Size"), System.Drawing.Size)
        Me.BaseData_TabPage.TabIndex = CType(resources.GetObject("BaseData_TabPage.TabIndex"), Integer)
        Me.BaseData_TabPage.Tag = "CONTAINER"
        Me.BaseData_TabPage.Text = resources.GetString("BaseData_TabPage.Text")
        Me.BaseData_TabPage.ToolTipText = resources.GetString("BaseData_TabPage.ToolTipText")
        Me.BaseData_TabPage.Visible = CType(resources.GetObject("BaseData_TabPage.Visible"), Boolean)
        '
        'accom_DayGuarantee
        '
        Me.accom_DayGuarantee.AcceptsEscape = CType(resources.GetObject("accom_DayGuarantee.AcceptsEscape"), Boolean)
        Me.accom_DayGuarantee.AccessibleDescription = resources.GetString("accom_DayGuarantee.AccessibleDescription")
        Me.accom_DayGuarantee.AccessibleName = resources.GetString("accom_DayGuarantee.AccessibleName")
        Me.accom_DayGuarantee.Anchor = CType(resources.GetObject("accom_DayGuarantee.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.accom_DayGuarantee.AutoSize = CType(resources.GetObject("accom_DayGuarantee.AutoSize"), Boolean)
        Me.accom_DayGuarantee.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.accom_DayGuarantee.BackgroundImage = CType(resources.GetObject("accom_DayGuarantee.BackgroundImage"), System.Drawing.Image)
        Me.accom_DayGuarantee.BorderStyle = CType(resources.GetObject("accom_DayGuarantee.BorderStyle"), System.Windows.Forms.BorderStyle)
        Me.accom_DayGuarantee.Calculator.AccessibleDescription = resources.GetString("accom_DayGuarantee.Calculator.AccessibleDescription")
        Me.accom_DayGuarantee.Calculator.AccessibleName = resources.GetString("accom_DayGuarantee.Calculator.AccessibleName")
        Me.accom_DayGuarantee.Calculator.BackgroundImage = CType(resources.GetObject("accom_DayGuarantee.Calculator.BackgroundImage"), System.Drawing.Image)
        Me.accom_DayGuarantee.Calculator.ButtonFlatStyle = CType(resources.GetObject("accom_DayGuarantee.Calculator.ButtonFlatStyle"), System.Windows.Forms.FlatStyle)
        Me.accom_DayGuarantee.Calculator.DisplayFormat = resources.GetString("accom_DayGuarantee.Calculator.DisplayFormat")
        Me.accom_DayGuarantee.Calculator.Font = CType(resources.GetObject("accom_DayGuarantee.Calculator.Font"), System.Drawing.Font)
        Me.accom_DayGuarantee.Calculator.FormatOnClose = CType(resources.GetObject("accom_DayGuarantee.Calculator.FormatOnClose"), Boolean)
        Me.accom_DayGuarantee.Calculator.RightToLeft = CType(resources.GetObject("accom_DayGuarantee.Calculator.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.accom_DayGuarantee.Calculator.StoredFormat = resources.GetString("accom_DayGuarantee.Calculator.StoredFormat")
        Me.accom_DayGuarantee.Calculator.UIStrings.Content = CType(resources.GetObject("accom_DayGuarantee.Calculator.UIStrings.Content"), String())
        Me.accom_DayGuarantee.CaseSensitive = CType(resources.GetObject("accom_DayGuarantee.CaseSensitive"), Boolean)
        Me.accom_DayGuarantee.CopyWithLiterals = CType(resources.GetObject("accom_DayGuarantee.CopyWithLiterals"), Boolean)
        Me.accom_DayGuarantee.Culture = CType(resources.GetObject("accom_DayGuarantee.Culture"), Integer)
        Me.accom_DayGuarantee.CustomFormat = resources.GetString("accom_DayGuarantee.CustomFormat")
        Me.accom_DayGuarantee.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "accom_DayGuarantee"))
        Me.accom_DayGuarantee.DataType = CType(resources.GetObject("accom_DayGuarantee.DataType"), System.Type)
        Me.accom_DayGuarantee.DisplayFormat.CustomFormat = resources.GetString("accom_DayGuarantee.DisplayFormat.CustomFormat")
        Me.accom_DayGuarantee.DisplayFormat.FormatType = CType(resources.GetObject("accom_DayGuarantee.DisplayFormat.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.accom_DayGuarantee.DisplayFormat.Inherit = CType(resources.GetObject("accom_DayGuarantee.DisplayFormat.Inherit"), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.accom_DayGuarantee.DisplayFormat.NullText = resources.GetString("accom_DayGuarantee.DisplayFormat.NullText")
        Me.accom_DayGuarantee.DisplayFormat.TrimEnd = CType(resources.GetObject("accom_DayGuarantee.DisplayFormat.TrimEnd"), Boolean)
        Me.accom_DayGuarantee.DisplayFormat.TrimStart = CType(resources.GetObject("accom_DayGuarantee.DisplayFormat.TrimStart"), Boolean)
        Me.accom_DayGuarantee.Dock = CType(resources.GetObject("accom_DayGuarantee.Dock"), System.Windows.Forms.DockStyle)
        Me.accom_DayGuarantee.DropDownFormAlign = CType(resources.GetObject("accom_DayGuarantee.DropDownFormAlign"), C1.Win.C1Input.DropDownFormAlignmentEnum)
        Me.accom_DayGuarantee.EditFormat.CustomFormat = resources.GetString("accom_DayGuarantee.EditFormat.CustomFormat")
        Me.accom_DayGuarantee.EditFormat.FormatType = CType(resources.GetObject("accom_DayGuarantee.EditFormat.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.accom_DayGuarantee.EditFormat.Inherit = CType(resources.GetObject("accom_DayGuarantee.EditFormat.Inherit"), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.accom_DayGuarantee.EditFormat.NullText = resources.GetString("accom_DayGuarantee.EditFormat.NullText")
        Me.accom_DayGuarantee.EditFormat.TrimEnd = CType(resources.GetObject("accom_DayGuarantee.EditFormat.TrimEnd"), Boolean)
        Me.accom_DayGuarantee.EditFormat.TrimStart = CType(resources.GetObject("accom_DayGuarantee.EditFormat.TrimStart"), Boolean)
        Me.accom_DayGuarantee.EditMask = resources.GetString("accom_DayGuarantee.EditMask")
        Me.accom_DayGuarantee.EmptyAsNull = CType(resources.GetObject("accom_DayGuarantee.EmptyAsNull"), Boolean)
        Me.accom_DayGuarantee.Enabled = CType(resources.GetObject("accom_DayGuarantee.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.accom_DayGuarantee, resources.GetString("accom_DayGuarantee.Error"))
        Me.accom_DayGuarantee.ErrorInfo.BeepOnError = CType(resources.GetObject("accom_DayGuarantee.ErrorInfo.BeepOnError"), Boolean)
        Me.accom_DayGuarantee.ErrorInfo.ErrorMessage = resources.GetString("accom_DayGuarantee.ErrorInfo.ErrorMessage")
        Me.accom_DayGuarantee.ErrorInfo.ErrorMessageCaption = resources.GetString("accom_DayGuarantee.ErrorInfo.ErrorMessageCaption")
        Me.accom_DayGuarantee.ErrorInfo.ShowErrorMessage = CType(resources.GetObject("accom_DayGuarantee.ErrorInfo.ShowErrorMessage"), Boolean)
        Me.accom_DayGuarantee.ErrorInfo.ValueOnError = resources.GetObject("accom_DayGuarantee.ErrorInfo.ValueOnError")
        Me.accom_DayGuarantee.Font = CType(resources.GetObject("accom_DayGuarantee.Font"), System.Drawing.Font)
        Me.accom_DayGuarantee.FormatType = CType(resources.GetObject("accom_DayGuarantee.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.accom_DayGuarantee.GapHeight = CType(resources.GetObject("accom_DayGuarantee.GapHeight"), Integer)
        Me.ErrorProvider.SetIconAlignment(Me.accom_DayGuarantee, CType(resources.GetObject("accom_DayGuarantee.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.accom_DayGuarantee, CType(resources.GetObject("accom_DayGuarantee.IconPadding"), Integer))
        Me.accom_DayGuarantee.ImeMode = CType(resources.GetObject("accom_DayGuarantee.ImeMode"), System.Windows.Forms.ImeMode)
        Me.accom_DayGuarantee.Increment = resources.GetObject("accom_DayGuarantee.Increment")
        Me.accom_DayGuarantee.InitialSelection = CType(resources.GetObject("accom_DayGuarantee.InitialSelection"), C1.Win.C1Input.InitialSelectionEnum)
        Me.accom_DayGuarantee.Location = CType(resources.GetObject("accom_DayGuarantee.Location"), System.Drawing.Point)
        Me.accom_DayGuarantee.MaskInfo.AutoTabWhenFilled = CType(resources.GetObject("accom_DayGuarantee.MaskInfo.AutoTabWhenFilled"), Boolean)
        Me.accom_DayGuarantee.MaskInfo.CaseSensitive = CType(resources.GetObject("accom_DayGuarantee.MaskInfo.CaseSensitive"), Boolean)
        Me.accom_DayGuarantee.MaskInfo.CopyWithLiterals = CType(resources.GetObject("accom_DayGuarantee.MaskInfo.CopyWithLiterals"), Boolean)
        Me.accom_DayGuarantee.MaskInfo.EditMask = resources.GetString("accom_DayGuarantee.MaskInfo.EditMask")
        Me.accom_DayGuarantee.MaskInfo.EmptyAsNull = CType(resources.GetObject("accom_DayGuarantee.MaskInfo.EmptyAsNull"), Boolean)
        Me.accom_DayGuarantee.MaskInfo.ErrorMessage = resources.GetString("accom_DayGuarantee.MaskInfo.ErrorMessage")
        Me.accom_DayGuarantee.MaskInfo.Inherit = CType(resources.GetObject("accom_DayGuarantee.MaskInfo.Inherit"), C1.Win.C1Input.MaskInfoInheritFlags)
        Me.accom_DayGuarantee.MaskInfo.PromptChar = CType(resources.GetObject("accom_DayGuarantee.MaskInfo.PromptChar"), Char)
        Me.accom_DayGuarantee.MaskInfo.ShowLiterals = CType(resources.GetObject("accom_DayGuarantee.MaskInfo.ShowLiterals"), C1.Win.C1Input.ShowLiteralsEnum)
        Me.accom_DayGuarantee.MaskInfo.StoredEmptyChar = CType(resources.GetObject("accom_DayGuarantee.MaskInfo.StoredEmptyChar"), Char)
        Me.accom_DayGuarantee.MaxLength = CType(resources.GetObject("accom_DayGuarantee.MaxLength"), Integer)
        Me.accom_DayGuarantee.Name = "accom_DayGuarantee"
        Me.accom_DayGuarantee.NullText = resources.GetString("accom_DayGuarantee.NullText")
        Me.accom_DayGuarantee.NumericInputKeys = CType(200, C1.Win.C1Input.NumericInputKeyFlags)
        Me.accom_DayGuarantee.ParseInfo.CaseSensitive = CType(resources.GetObject("accom_DayGuarantee.ParseInfo.CaseSensitive"), Boolean)
        Me.accom_DayGuarantee.ParseInfo.CustomFormat = resources.GetString("accom_DayGuarantee.ParseInfo.CustomFormat")
        Me.accom_DayGuarantee.ParseInfo.EmptyAsNull = CType(resources.GetObject("accom_DayGuarantee.ParseInfo.EmptyAsNull"), Boolean)
        Me.accom_DayGuarantee.ParseInfo.ErrorMessage = resources.GetString("accom_DayGuarantee.ParseInfo.ErrorMessage")
        Me.accom_DayGuarantee.ParseInfo.FormatType = CType(resources.GetObject("accom_DayGuarantee.ParseInfo.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.accom_DayGuarantee.ParseInfo.Inherit = CType(resources.GetObject("accom_DayGuarantee.ParseInfo.Inherit"), C1.Win.C1Input.ParseInfoInheritFlags)
        Me.accom_DayGuarantee.ParseInfo.NullText = resources.GetString("accom_DayGuarantee.ParseInfo.NullText")
        Me.accom_DayGuarantee.ParseInfo.NumberStyle = CType(resources.GetObject("accom_DayGuarantee.ParseInfo.NumberStyle"), C1.Win.C1Input.NumberStyleFlags)
        Me.accom_DayGuarantee.ParseInfo.TrimEnd = CType(resources.GetObject("accom_DayGuarantee.ParseInfo.TrimEnd"), Boolean)
        Me.accom_DayGuarantee.ParseInfo.TrimStart = CType(resources.GetObject("accom_DayGuarantee.ParseInfo.TrimStart"), Boolean)
        Me.accom_DayGuarantee.PasswordChar = CType(resources.GetObject("accom_DayGuarantee.PasswordChar"), Char)
        Me.accom_DayGuarantee.PostValidation.CaseSensitive = CType(resources.GetObject("accom_DayGuarantee.PostValidation.CaseSensitive"), Boolean)
        Me.accom_DayGuarantee.PostValidation.ErrorMessage = resources.GetString("accom_DayGuarantee.PostValidation.ErrorMessage")
        Me.accom_DayGuarantee.PostValidation.Inherit = CType(resources.GetObject("accom_DayGuarantee.PostValidation.Inherit"), C1.Win.C1Input.PostValidationInheritFlags)
        Me.accom_DayGuarantee.PostValidation.Intervals.AddRange(New C1.Win.C1Input.ValueInterval() {CType(resources.GetObject("accom_DayGuarantee.PostValidation.Intervals"), C1.Win.C1Input.ValueInterval)})
        Me.accom_DayGuarantee.PostValidation.Validation = CType(resources.GetObject("accom_DayGuarantee.PostValidation.Validation"), C1.Win.C1Input.PostValidationTypeEnum)
        Me.accom_DayGuarantee.PostValidation.Values = CType(resources.GetObject("accom_DayGuarantee.PostValidation.Values"), System.Array)
        Me.accom_DayGuarantee.PostValidation.ValuesExcluded = CType(resources.GetObject("accom_DayGuarantee.PostValidation.ValuesExcluded"), System.Array)
        Me.accom_DayGuarantee.PreValidation.CaseSensitive = CType(resources.GetObject("accom_DayGuarantee.PreValidation.CaseSensitive"), Boolean)
        Me.accom_DayGuarantee.PreValidation.ErrorMessage = resources.GetString("accom_DayGuarantee.PreValidation.ErrorMessage")
        Me.accom_DayGuarantee.PreValidation.Inherit = CType(resources.GetObject("accom_DayGuarantee.PreValidation.Inherit"), C1.Win.C1Input.PreValidationInheritFlags)
        Me.accom_DayGuarantee.PreValidation.ItemSeparator = resources.GetString("accom_DayGuarantee.PreValidation.ItemSeparator")
        Me.accom_DayGuarantee.PreValidation.PatternString = resources.GetString("accom_DayGuarantee.PreValidation.PatternString")
        Me.accom_DayGuarantee.PreValidation.RegexOptions = CType(resources.GetObject("accom_DayGuarantee.PreValidation.RegexOptions"), C1.Win.C1Input.RegexOptionFlags)
        Me.accom_DayGuarantee.PreValidation.TrimEnd = CType(resources.GetObject("accom_DayGuarantee.PreValidation.TrimEnd"), Boolean)
        Me.accom_DayGuarantee.PreValidation.TrimStart = CType(resources.GetObject("accom_DayGuarantee.PreValidation.TrimStart"), Boolean)
        Me.accom_DayGuarantee.PreValidation.Validation = CType(resources.GetObject("accom_DayGuarantee.PreValidation.Validation"), C1.Win.C1Input.PreValidationTypeEnum)
        Me.accom_DayGuarantee.RightToLeft = CType(resources.GetObject("accom_DayGuarantee.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.accom_DayGuarantee.ShowFocusRectangle = CType(resources.GetObject("accom_DayGuarantee.ShowFocusRectangle"), Boolean)
        Me.accom_DayGuarantee.Size = CType(resources.GetObject("accom_DayGuarantee.Size"), System.Drawing.Size)
        Me.accom_DayGuarantee.TabIndex = CType(resources.GetObject("accom_DayGuarantee.TabIndex"), Integer)
        Me.accom_DayGuarantee.Tag = resources.GetString("accom_DayGuarantee.Tag")
        Me.accom_DayGuarantee.TextAlign = CType(resources.GetObject("accom_DayGuarantee.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.accom_DayGuarantee.TrimEnd = CType(resources.GetObject("accom_DayGuarantee.TrimEnd"), Boolean)
        Me.accom_DayGuarantee.TrimStart = CType(resources.GetObject("accom_DayGuarantee.TrimStart"), Boolean)
        Me.accom_DayGuarantee.UserCultureOverride = CType(resources.GetObject("accom_DayGuarantee.UserCultureOverride"), Boolean)
        Me.accom_DayGuarantee.Value = resources.GetObject("accom_DayGuarantee.Value")
        Me.accom_DayGuarantee.VerticalAlign = CType(resources.GetObject("accom_DayGuarantee.VerticalAlign"), C1.Win.C1Input.VerticalAlignEnum)
        Me.accom_DayGuarantee.Visible = CType(resources.GetObject("accom_DayGuarantee.Visible"), Boolean)
        Me.accom_DayGuarantee.VisibleButtons = CType(resources.GetObject("accom_DayGuarantee.VisibleButtons"), C1.Win.C1Input.DropDownControlButtonFlags)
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
        'c_accom_Phone
        '
        Me.c_accom_Phone.AccessibleDescription = resources.GetString("c_accom_Phone.AccessibleDescription")
        Me.c_accom_Phone.AccessibleName = resources.GetString("c_accom_Phone.AccessibleName")
        Me.c_accom_Phone.Anchor = CType(resources.GetObject("c_accom_Phone.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.c_accom_Phone.AutoSize = CType(resources.GetObject("c_accom_Phone.AutoSize"), Boolean)
        Me.c_accom_Phone.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_accom_Phone.BackgroundImage = CType(resources.GetObject("c_accom_Phone.BackgroundImage"), System.Drawing.Image)
        Me.c_accom_Phone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "accom_Phone"))
        Me.c_accom_Phone.Dock = CType(resources.GetObject("c_accom_Phone.Dock"), System.Windows.Forms.DockStyle)
        Me.c_accom_Phone.Enabled = CType(resources.GetObject("c_accom_Phone.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.c_accom_Phone, resources.GetString("c_accom_Phone.Error"))
        Me.c_accom_Phone.Font = CType(resources.GetObject("c_accom_Phone.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.c_accom_Phone, CType(resources.GetObject("c_accom_Phone.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.c_accom_Phone, CType(resources.GetObject("c_accom_Phone.IconPadding"), Integer))
        Me.c_accom_Phone.ImeMode = CType(resources.GetObject("c_accom_Phone.ImeMode"), System.Windows.Forms.ImeMode)
        Me.c_accom_Phone.Location = CType(resources.GetObject("c_accom_Phone.Location"), System.Drawing.Point)
        Me.c_accom_Phone.MaxLength = CType(resources.GetObject("c_accom_Phone.MaxLength"), Integer)
        Me.c_accom_Phone.Multiline = CType(resources.GetObject("c_accom_Phone.Multiline"), Boolean)
        Me.c_accom_Phone.Name = "c_accom_Phone"
        Me.c_accom_Phone.PasswordChar = CType(resources.GetObject("c_accom_Phone.PasswordChar"), Char)
        Me.c_accom_Phone.RightToLeft = CType(resources.GetObject("c_accom_Phone.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.c_accom_Phone.ScrollBars = CType(resources.GetObject("c_accom_Phone.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.c_accom_Phone.Size = CType(resources.GetObject("c_accom_Phone.Size"), System.Drawing.Size)
        Me.c_accom_Phone.TabIndex = CType(resources.GetObject("c_accom_Phone.TabIndex"), Integer)
        Me.c_accom_Phone.Tag = "INPUT"
        Me.c_accom_Phone.Text = resources.GetString("c_accom_Phone.Text")
        Me.c_accom_Phone.TextAlign = CType(resources.GetObject("c_accom_Phone.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.c_accom_Phone.Visible = CType(resources.GetObject("c_accom_Phone.Visible"), Boolean)
        Me.c_accom_Phone.WordWrap = CType(resources.GetObject("c_accom_Phone.WordWrap"), Boolean)
        '
        'Label34
        '
        Me.Label34.AccessibleDescription = resources.GetString("Label34.AccessibleDescription")
        Me.Label34.AccessibleName = resources.GetString("Label34.AccessibleName")
        Me.Label34.Anchor = CType(resources.GetObject("Label34.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = CType(resources.GetObject("Label34.AutoSize"), Boolean)
        Me.Label34.Dock = CType(resources.GetObject("Label34.Dock"), System.Windows.Forms.DockStyle)
        Me.Label34.Enabled = CType(resources.GetObject("Label34.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label34, resources.GetString("Label34.Error"))
        Me.Label34.Font = CType(resources.GetObject("Label34.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label34, CType(resources.GetObject("Label34.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label34, CType(resources.GetObject("Label34.IconPadding"), Integer))
        Me.Label34.Image = CType(resources.GetObject("Label34.Image"), System.Drawing.Image)
        Me.Label34.ImageAlign = CType(resources.GetObject("Label34.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label34.ImageIndex = CType(resources.GetObject("Label34.ImageIndex"), Integer)
        Me.Label34.ImeMode = CType(resources.GetObject("Label34.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label34.Location = CType(resources.GetObject("Label34.Location"), System.Drawing.Point)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = CType(resources.GetObject("Label34.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label34.Size = CType(resources.GetObject("Label34.Size"), System.Drawing.Size)
        Me.Label34.TabIndex = CType(resources.GetObject("Label34.TabIndex"), Integer)
        Me.Label34.Text = resources.GetString("Label34.Text")
        Me.Label34.TextAlign = CType(resources.GetObject("Label34.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label34.Visible = CType(resources.GetObject("Label34.Visible"), Boolean)
        '
        'c_accom_Address
        '
        Me.c_accom_Address.AccessibleDescription = resources.GetString("c_accom_Address.AccessibleDescription")
        Me.c_accom_Address.AccessibleName = resources.GetString("c_accom_Address.AccessibleName")
        Me.c_accom_Address.Anchor = CType(resources.GetObject("c_accom_Address.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.c_accom_Address.AutoSize = CType(resources.GetObject("c_accom_Address.AutoSize"), Boolean)
        Me.c_accom_Address.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_accom_Address.BackgroundImage = CType(resources.GetObject("c_accom_Address.BackgroundImage"), System.Drawing.Image)
        Me.c_accom_Address.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "accom_Address"))
        Me.c_accom_Address.Dock = CType(resources.GetObject("c_accom_Address.Dock"), System.Windows.Forms.DockStyle)
        Me.c_accom_Address.Enabled = CType(resources.GetObject("c_accom_Address.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.c_accom_Address, resources.GetString("c_accom_Address.Error"))
        Me.c_accom_Address.Font = CType(resources.GetObject("c_accom_Address.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.c_accom_Address, CType(resources.GetObject("c_accom_Address.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.c_accom_Address, CType(resources.GetObject("c_accom_Address.IconPadding"), Integer))
        Me.c_accom_Address.ImeMode = CType(resources.GetObject("c_accom_Address.ImeMode"), System.Windows.Forms.ImeMode)
        Me.c_accom_Address.Location = CType(resources.GetObject("c_accom_Address.Location"), System.Drawing.Point)
        Me.c_accom_Address.MaxLength = CType(resources.GetObject("c_accom_Address.MaxLength"), Integer)
        Me.c_accom_Address.Multiline = CType(resources.GetObject("c_accom_Address.Multiline"), Boolean)
        Me.c_accom_Address.Name = "c_accom_Address"
        Me.c_accom_Address.PasswordChar = CType(resources.GetObject("c_accom_Address.PasswordChar"), Char)
        Me.c_accom_Address.RightToLeft = CType(resources.GetObject("c_accom_Address.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.c_accom_Address.ScrollBars = CType(resources.GetObject("c_accom_Address.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.c_accom_Address.Size = CType(resources.GetObject("c_accom_Address.Size"), System.Drawing.Size)
        Me.c_accom_Address.TabIndex = CType(resources.GetObject("c_accom_Address.TabIndex"), Integer)
        Me.c_accom_Address.Tag = "INPUT"
        Me.c_accom_Address.Text = resources.GetString("c_accom_Address.Text")
        Me.c_accom_Address.TextAlign = CType(resources.GetObject("c_accom_Address.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.c_accom_Address.Visible = CType(resources.GetObject("c_accom_Address.Visible"), Boolean)
        Me.c_accom_Address.WordWrap = CType(resources.GetObject("c_accom_Address.WordWrap"), Boolean)
        '
        'c_accom_PostCode
        '
        Me.c_accom_PostCode.AccessibleDescription = resources.GetString("c_accom_PostCode.AccessibleDescription")
        Me.c_accom_PostCode.AccessibleName = resources.GetString("c_accom_PostCode.AccessibleName")
        Me.c_accom_PostCode.Anchor = CType(resources.GetObject("c_accom_PostCode.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.c_accom_PostCode.AutoSize = CType(resources.GetObject("c_accom_PostCode.AutoSize"), Boolean)
        Me.c_accom_PostCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_accom_PostCode.BackgroundImage = CType(resources.GetObject("c_accom_PostCode.BackgroundImage"), System.Drawing.Image)
        Me.c_accom_PostCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "accom_PostCode"))
        Me.c_accom_PostCode.Dock = CType(resources.GetObject("c_accom_PostCode.Dock"), System.Windows.Forms.DockStyle)
        Me.c_accom_PostCode.Enabled = CType(resources.GetObject("c_accom_PostCode.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.c_accom_PostCode, resources.GetString("c_accom_PostCode.Error"))
        Me.c_accom_PostCode.Font = CType(resources.GetObject("c_accom_PostCode.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.c_accom_PostCode, CType(resources.GetObject("c_accom_PostCode.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.c_accom_PostCode, CType(resources.GetObject("c_accom_PostCode.IconPadding"), Integer))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
