Partial Public Class daldelorSetFinance
    Inherits CaltaVik.DataForm

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me.center_BottomMargin.Size = New System.Drawing.Size(96, 20)
        Me.center_BottomMargin.TabIndex = 1
        Me.center_BottomMargin.Tag = "INPUT"
        Me.center_BottomMargin.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        Me.center_TopMargin.BackColor = System.Drawing.Color.LightYellow
        Me.center_TopMargin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_TopMargin"))
        Me.center_TopMargin.DataType = GetType(Integer)
        Me.center_TopMargin.Enabled = False
        Me.center_TopMargin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_TopMargin.Location = New System.Drawing.Point(128, 16)
        Me.center_TopMargin.Name = "center_TopMargin"
        Me.center_TopMargin.Size = New System.Drawing.Size(96, 20)
        Me.center_TopMargin.TabIndex = 0
        Me.center_TopMargin.Tag = "INPUT"
        Me.center_TopMargin.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'center_InvoiceAdvance
        '
        Me.center_InvoiceAdvance.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_InvoiceAdvance"))
        Me.center_InvoiceAdvance.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_InvoiceAdvance.Location = New System.Drawing.Point(8, 8)
        Me.center_InvoiceAdvance.Name = "center_InvoiceAdvance"
        Me.center_InvoiceAdvance.Size = New System.Drawing.Size(136, 16)
        Me.center_InvoiceAdvance.TabIndex = 324
        Me.center_InvoiceAdvance.Tag = "INPUT"
        Me.center_InvoiceAdvance.Text = "Előlegszámla"
        '
        'center_DetailedAdvanceInvoice
        '
        Me.center_DetailedAdvanceInvoice.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_DetailedAdvanceInvoice"))
        Me.center_DetailedAdvanceInvoice.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_DetailedAdvanceInvoice.Location = New System.Drawing.Point(8, 56)
        Me.center_DetailedAdvanceInvoice.Name = "center_DetailedAdvanceInvoice"
        Me.center_DetailedAdvanceInvoice.Size = New System.Drawing.Size(200, 16)
        Me.center_DetailedAdvanceInvoice.TabIndex = 332
        Me.center_DetailedAdvanceInvoice.Tag = "INPUT"
        Me.center_DetailedAdvanceInvoice.Text = "Részletes csomagos előlegszámla"
        '
        'center_DetailedInvoice
        '
        Me.center_DetailedInvoice.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_DetailedInvoice"))
        Me.center_DetailedInvoice.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_DetailedInvoice.Location = New System.Drawing.Point(8, 104)
        Me.center_DetailedInvoice.Name = "center_DetailedInvoice"
        Me.center_DetailedInvoice.Size = New System.Drawing.Size(176, 16)
        Me.center_DetailedInvoice.TabIndex = 326
        Me.center_DetailedInvoice.Tag = "INPUT"
        Me.center_DetailedInvoice.Text = "Részletes csomagos számla"
        '
        'center_ShowPaymentInvoice
        '
        Me.center_ShowPaymentInvoice.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_ShowPaymentInvoice"))
        Me.center_ShowPaymentInvoice.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_ShowPaymentInvoice.Location = New System.Drawing.Point(8, 80)
        Me.center_ShowPaymentInvoice.Name = "center_ShowPaymentInvoice"
        Me.center_ShowPaymentInvoice.Size = New System.Drawing.Size(176, 16)
        Me.center_ShowPaymentInvoice.TabIndex = 327
        Me.center_ShowPaymentInvoice.Tag = "INPUT"
        Me.center_ShowPaymentInvoice.Text = "Előlegszámlán pénzügyi infó"
        '
        'center_ShowMite
        '
        Me.center_ShowMite.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_ShowMite"))
        Me.center_ShowMite.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_ShowMite.Location = New System.Drawing.Point(8, 128)
        Me.center_ShowMite.Name = "center_ShowMite"
        Me.center_ShowMite.Size = New System.Drawing.Size(176, 16)
        Me.center_ShowMite.TabIndex = 328
        Me.center_ShowMite.Tag = "INPUT"
        Me.center_ShowMite.Text = "Fillért mutatja a számlán"
        '
        'center_CheckonInvoice
        '
        Me.center_CheckonInvoice.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_CheckonInvoice"))
        Me.center_CheckonInvoice.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_CheckonInvoice.Location = New System.Drawing.Point(8, 152)
        Me.center_CheckonInvoice.Name = "center_CheckonInvoice"
        Me.center_CheckonInvoice.Size = New System.Drawing.Size(240, 16)
        Me.center_CheckonInvoice.TabIndex = 337
        Me.center_CheckonInvoice.Tag = "INPUT"
        Me.center_CheckonInvoice.Text = "Csekkes fizetési módnál csekk nyomtatása"
        '
        'center_InvoiceOppress
        '
        Me.center_InvoiceOppress.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_InvoiceOppress"))
        Me.center_InvoiceOppress.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_InvoiceOppress.Location = New System.Drawing.Point(280, 152)
        Me.center_InvoiceOppress.Name = "center_InvoiceOppress"
        Me.center_InvoiceOppress.Size = New System.Drawing.Size(136, 16)
        Me.center_InvoiceOppress.TabIndex = 329
        Me.center_InvoiceOppress.Tag = "INPUT"
        Me.center_InvoiceOppress.Text = "Átterhelő számla"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.center_GenerateInvoiceWithBrokerage)
        Me.GroupBox4.Controls.Add(Me.center_GenerateDays)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.center_GenerateInvoice)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 320)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(448, 64)
        Me.GroupBox4.TabIndex = 334
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Tag = "CONTAINER"
        '
        'center_GenerateInvoiceWithBrokerage
        '
        Me.center_GenerateInvoiceWithBrokerage.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_GenerateInvoiceWithBrokerage"))
        Me.center_GenerateInvoiceWithBrokerage.Location = New System.Drawing.Point(8, 40)
        Me.center_GenerateInvoiceWithBrokerage.Name = "center_GenerateInvoiceWithBrokerage"
        Me.center_GenerateInvoiceWithBrokerage.Size = New System.Drawing.Size(432, 16)
        Me.center_GenerateInvoiceWithBrokerage.TabIndex = 311
        Me.center_GenerateInvoiceWithBrokerage.Tag = "INPUT"
        Me.center_GenerateInvoiceWithBrokerage.Text = "Automatikus végszámla generálás jutaléktartozás esetén"
        '
        'center_GenerateDays
        '
        Me.center_GenerateDays.AllowDbNull = False
        Me.center_GenerateDays.BackColor = System.Drawing.Color.LightYellow
        Me.center_GenerateDays.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_GenerateDays"))
        Me.center_GenerateDays.DataType = GetType(Byte)
        Me.center_GenerateDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.center_GenerateDays.Location = New System.Drawing.Point(264, 16)
        Me.center_GenerateDays.Name = "center_GenerateDays"
        Me.center_GenerateDays.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.UpArrow Or C1.Win.C1Input.NumericInputKeyFlags.DownArrow) _
                Or C1.Win.C1Input.NumericInputKeyFlags.N) _
                Or C1.Win.C1Input.NumericInputKeyFlags.Z), C1.Win.C1Input.NumericInputKeyFlags)
        Me.center_GenerateDays.PostValidation.Intervals.AddRange(New C1.Win.C1Input.ValueInterval() {New C1.Win.C1Input.ValueInterval(CType(0, Long), CType(200, Long), True, True)})
        Me.center_GenerateDays.Size = New System.Drawing.Size(48, 20)
        Me.center_GenerateDays.TabIndex = 309
        Me.center_GenerateDays.Tag = "INPUT"
        Me.center_GenerateDays.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.center_GenerateDays.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(320, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 308
        Me.Label1.Text = "nappal"
        '
        'center_GenerateInvoice
        '
        Me.center_GenerateInvoice.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_GenerateInvoice"))
        Me.center_GenerateInvoice.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_GenerateInvoice.Location = New System.Drawing.Point(8, 19)
        Me.center_GenerateInvoice.Name = "center_GenerateInvoice"
        Me.center_GenerateInvoice.Size = New System.Drawing.Size(272, 16)
        Me.center_GenerateInvoice.TabIndex = 306
        Me.center_GenerateInvoice.Tag = "INPUT"
        Me.center_GenerateInvoice.Text = "Automatikus számlagenerálás utazás vége után"
        '
        'center_InvoiceMargin
        '
        Me.center_InvoiceMargin.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_InvoiceMargin"))
        Me.center_InvoiceMargin.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_InvoiceMargin.Location = New System.Drawing.Point(280, 8)
        Me.center_InvoiceMargin.Name = "center_InvoiceMargin"
        Me.center_InvoiceMargin.Size = New System.Drawing.Size(168, 16)
        Me.center_InvoiceMargin.TabIndex = 330
        Me.center_InvoiceMargin.Tag = "INPUT"
        Me.center_InvoiceMargin.Text = "Árrés számolása a számlán"
        '
        'center_InvoiceWithoutInsurance
        '
        Me.center_InvoiceWithoutInsurance.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_InvoiceWithoutInsurance"))
        Me.center_InvoiceWithoutInsurance.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_InvoiceWithoutInsurance.Location = New System.Drawing.Point(280, 32)
        Me.center_InvoiceWithoutInsurance.Name = "center_InvoiceWithoutInsurance"
        Me.center_InvoiceWithoutInsurance.Size = New System.Drawing.Size(176, 16)
        Me.center_InvoiceWithoutInsurance.TabIndex = 333
        Me.center_InvoiceWithoutInsurance.Tag = "INPUT"
        Me.center_InvoiceWithoutInsurance.Text = "Számlában nincs biztosítás"
        '
        'center_InvoiceRequired
        '
        Me.center_InvoiceRequired.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_InvoiceRequired"))
        Me.center_InvoiceRequired.Enabled = False
        Me.center_InvoiceRequired.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_InvoiceRequired.Location = New System.Drawing.Point(280, 80)
        Me.center_InvoiceRequired.Name = "center_InvoiceRequired"
        Me.center_InvoiceRequired.Size = New System.Drawing.Size(176, 16)
        Me.center_InvoiceRequired.TabIndex = 331
        Me.center_InvoiceRequired.Tag = ""
        Me.center_InvoiceRequired.Text = "Kötelező számlakészítés"
        '
        'center_ReceiptRequired
        '
        Me.center_ReceiptRequired.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_ReceiptRequired"))
        Me.center_ReceiptRequired.Enabled = False
        Me.center_ReceiptRequired.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_ReceiptRequired.Location = New System.Drawing.Point(280, 128)
        Me.center_ReceiptRequired.Name = "center_ReceiptRequired"
        Me.center_ReceiptRequired.Size = New System.Drawing.Size(176, 16)
        Me.center_ReceiptRequired.TabIndex = 325
        Me.center_ReceiptRequired.Tag = ""
        Me.center_ReceiptRequired.Text = "Kötelező bizonylatkészítés"
        '
        'center_CashReceiptandInvoice
        '
        Me.center_CashReceiptandInvoice.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_CashReceiptandInvoice"))
        Me.ErrorProvider.SetIconAlignment(Me.center_CashReceiptandInvoice, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.center_CashReceiptandInvoice.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_CashReceiptandInvoice.Location = New System.Drawing.Point(280, 56)
        Me.center_CashReceiptandInvoice.Name = "center_CashReceiptandInvoice"
        Me.center_CashReceiptandInvoice.Size = New System.Drawing.Size(176, 16)
        Me.center_CashReceiptandInvoice.TabIndex = 335
        Me.center_CashReceiptandInvoice.Tag = "INPUT"
        Me.center_CashReceiptandInvoice.Text = "Bizonylat után számla"
        '
        'center_InvoiceandCashReceipt
        '
        Me.center_InvoiceandCashReceipt.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_InvoiceandCashReceipt"))
        Me.ErrorProvider.SetIconAlignment(Me.center_InvoiceandCashReceipt, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.center_InvoiceandCashReceipt.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_InvoiceandCashReceipt.Location = New System.Drawing.Point(280, 104)
        Me.center_InvoiceandCashReceipt.Name = "center_InvoiceandCashReceipt"
        Me.center_InvoiceandCashReceipt.Size = New System.Drawing.Size(176, 16)
        Me.center_InvoiceandCashReceipt.TabIndex = 336
        Me.center_InvoiceandCashReceipt.Tag = "INPUT"
        Me.center_InvoiceandCashReceipt.Text = "Számla után bizonylat"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label31)
        Me.TabPage3.Controls.Add(Me.n_center_DefaultBSPWithPositionNumberPretence_UniId)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.n_center_DefaultBSPPretence_UniId)
        Me.TabPage3.Controls.Add(Me.n_center_bookkeeper_UniId)
        Me.TabPage3.Controls.Add(Me.center_CashReceiptNumberYearly)
        Me.TabPage3.Controls.Add(Me.center_InvoiceNumberYearly)
        Me.TabPage3.Controls.Add(Me.center_BookKeepingMarkDelivered)
        Me.TabPage3.Controls.Add(Me.center_UsePartnerBookingCode)
        Me.TabPage3.Controls.Add(Me.center_ClientCodeIsNumber)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.center_InvoiceClientTransfer)
        Me.TabPage3.Location = New System.Drawing.Point(4, 43)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(466, 392)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Tag = "105-CONTAINER"
        Me.TabPage3.Text = "Könyvelés"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(8, 232)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(320, 16)
        Me.Label31.TabIndex = 334
        Me.Label31.Text = "BSP-ből generálható pozíciószámos szállítói számlák jogcíme: "
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'n_center_DefaultBSPWithPositionNumberPretence_UniId
        '
        Me.n_center_DefaultBSPWithPositionNumberPretence_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_center_DefaultBSPWithPositionNumberPretence_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "center_DefaultBSPWithPositionNumberPretence_UniId"))
        Me.n_center_DefaultBSPWithPositionNumberPretence_UniId.DataSource = Me.PretenceView2
        Me.n_center_DefaultBSPWithPositionNumberPretence_UniId.DisplayMember = "pretence_Name"
        Me.n_center_DefaultBSPWithPositionNumberPretence_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_center_DefaultBSPWithPositionNumberPretence_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.n_center_DefaultBSPWithPositionNumberPretence_UniId.Location = New System.Drawing.Point(8, 248)
        Me.n_center_DefaultBSPWithPositionNumberPretence_UniId.Name = "n_center_DefaultBSPWithPositionNumberPretence_UniId"
        Me.n_center_DefaultBSPWithPositionNumberPretence_UniId.Size = New System.Drawing.Size(448, 21)
        Me.n_center_DefaultBSPWithPositionNumberPretence_UniId.TabIndex = 333
        Me.n_center_DefaultBSPWithPositionNumberPretence_UniId.Tag = "INPUT"
        Me.n_center_DefaultBSPWithPositionNumberPretence_UniId.ValueMember = "pretence_UniId"
        '
        'PretenceView2
        '
        Me.PretenceView2.RowFilter = "pretence_pretencetype_UniId=2 OR pretence_UniId=0"
        Me.PretenceView2.Sort = "pretence_Name"
        Me.PretenceView2.Table = Me.CenterDS.istPretence
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(8, 192)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(240, 16)
        Me.Label29.TabIndex = 332
        Me.Label29.Text = "BSP-ből generálható szállítói számlák jogcíme: "
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'n_center_DefaultBSPPretence_UniId
        '
        Me.n_center_DefaultBSPPretence_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_center_DefaultBSPPretence_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "center_DefaultBSPPretence_UniId"))
        Me.n_center_DefaultBSPPretence_UniId.DataSource = Me.PretenceView
        Me.n_center_DefaultBSPPretence_UniId.DisplayMember = "pretence_Name"
        Me.n_center_DefaultBSPPretence_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_center_DefaultBSPPretence_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.n_center_DefaultBSPPretence_UniId.Location = New System.Drawing.Point(8, 208)
        Me.n_center_DefaultBSPPretence_UniId.Name = "n_center_DefaultBSPPretence_UniId"
        Me.n_center_DefaultBSPPretence_UniId.Size = New System.Drawing.Size(448, 21)
        Me.n_center_DefaultBSPPretence_UniId.TabIndex = 331
        Me.n_center_DefaultBSPPretence_UniId.Tag = "INPUT"
        Me.n_center_DefaultBSPPretence_UniId.ValueMember = "pretence_UniId"
        '
        'PretenceView
        '
        Me.PretenceView.RowFilter = "pretence_pretencetype_UniId=2 OR pretence_UniId=0"
        Me.PretenceView.Sort = "pretence_Name"
        Me.PretenceView.Table = Me.CenterDS.istPretence
        '
        'n_center_bookkeeper_UniId
        '
        Me.n_center_bookkeeper_UniId.BackColor = System.Drawing.Color.LightYellow
        Me.n_center_bookkeeper_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "center_bookkeeper_UniId"))
        Me.n_center_bookkeeper_UniId.DataSource = Me.CenterDS.istBookKeeper
        Me.n_center_bookkeeper_UniId.DisplayMember = "bookkeep_Name"
        Me.n_center_bookkeeper_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_center_bookkeeper_UniId.DropDownWidth = 200
        Me.n_center_bookkeeper_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_center_bookkeeper_UniId.ForeColor = System.Drawing.SystemColors.ControlText
        Me.n_center_bookkeeper_UniId.ItemHeight = 13
        Me.n_center_bookkeeper_UniId.Location = New System.Drawing.Point(104, 160)
        Me.n_center_bookkeeper_UniId.Name = "n_center_bookkeeper_UniId"
        Me.n_center_bookkeeper_UniId.Size = New System.Drawing.Size(280, 21)
        Me.n_center_bookkeeper_UniId.TabIndex = 323
        Me.n_center_bookkeeper_UniId.Tag = "INPUT"
        Me.n_center_bookkeeper_UniId.ValueMember = "bookkeep_UniId"
        '
        'center_CashReceiptNumberYearly
        '
        Me.center_CashReceiptNumberYearly.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_CashReceiptNumberYearly"))
        Me.center_CashReceiptNumberYearly.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_CashReceiptNumberYearly.Location = New System.Drawing.Point(16, 16)
        Me.center_CashReceiptNumberYearly.Name = "center_CashReceiptNumberYearly"
        Me.center_CashReceiptNumberYearly.Size = New System.Drawing.Size(192, 16)
        Me.center_CashReceiptNumberYearly.TabIndex = 327
        Me.center_CashReceiptNumberYearly.Tag = "INPUT"
        Me.center_CashReceiptNumberYearly.Text = "A bizonylatszám évente újraindul"
        '
        'center_InvoiceNumberYearly
        '
        Me.center_InvoiceNumberYearly.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_InvoiceNumberYearly"))
        Me.center_InvoiceNumberYearly.Enabled = False
        Me.center_InvoiceNumberYearly.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_InvoiceNumberYearly.Location = New System.Drawing.Point(16, 40)
        Me.center_InvoiceNumberYearly.Name = "center_InvoiceNumberYearly"
        Me.center_InvoiceNumberYearly.Size = New System.Drawing.Size(200, 16)
        Me.center_InvoiceNumberYearly.TabIndex = 326
        Me.center_InvoiceNumberYearly.Tag = "INPUT"
        Me.center_InvoiceNumberYearly.Text = "A számlaszám évente újraindul"
        '
        'center_BookKeepingMarkDelivered
        '
        Me.center_BookKeepingMarkDelivered.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_BookKeepingMarkDelivered"))
        Me.center_BookKeepingMarkDelivered.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_BookKeepingMarkDelivered.Location = New System.Drawing.Point(16, 64)
        Me.center_BookKeepingMarkDelivered.Name = "center_BookKeepingMarkDelivered"
        Me.center_BookKeepingMarkDelivered.Size = New System.Drawing.Size(200, 16)
        Me.center_BookKeepingMarkDelivered.TabIndex = 324
        Me.center_BookKeepingMarkDelivered.Tag = "INPUT"
        Me.center_BookKeepingMarkDelivered.Text = "Könyvelési feladások regisztrálása"
        '
        'center_UsePartnerBookingCode
        '
        Me.center_UsePartnerBookingCode.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_UsePartnerBookingCode"))
        Me.center_UsePartnerBookingCode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_UsePartnerBookingCode.Location = New System.Drawing.Point(16, 88)
        Me.center_UsePartnerBookingCode.Name = "center_UsePartnerBookingCode"
        Me.center_UsePartnerBookingCode.Size = New System.Drawing.Size(208, 16)
        Me.center_UsePartnerBookingCode.TabIndex = 325
        Me.center_UsePartnerBookingCode.Tag = "INPUT"
        Me.center_UsePartnerBookingCode.Text = "Partner főkönyvi szám használata"
        '
        'center_ClientCodeIsNumber
        '
        Me.center_ClientCodeIsNumber.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_ClientCodeIsNumber"))
        Me.center_ClientCodeIsNumber.Enabled = False
        Me.center_ClientCodeIsNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_ClientCodeIsNumber.Location = New System.Drawing.Point(16, 112)
        Me.center_ClientCodeIsNumber.Name = "center_ClientCodeIsNumber"
        Me.center_ClientCodeIsNumber.Size = New System.Drawing.Size(200, 16)
        Me.center_ClientCodeIsNumber.TabIndex = 328
        Me.center_ClientCodeIsNumber.Tag = "INPUT"
        Me.center_ClientCodeIsNumber.Text = "A partnerkód számmal azonosítva"
        '
        'Label10
        '
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(16, 163)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(184, 16)
        Me.Label10.TabIndex = 329
        Me.Label10.Text = "Könyvelőprg.:"
        '
        'center_InvoiceClientTransfer
        '
        Me.center_InvoiceClientTransfer.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_InvoiceClientTransfer"))
        Me.center_InvoiceClientTransfer.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_InvoiceClientTransfer.Location = New System.Drawing.Point(16, 136)
        Me.center_InvoiceClientTransfer.Name = "center_InvoiceClientTransfer"
        Me.center_InvoiceClientTransfer.Size = New System.Drawing.Size(248, 16)
        Me.center_InvoiceClientTransfer.TabIndex = 330
        Me.center_InvoiceClientTransfer.Tag = "INPUT"
        Me.center_InvoiceClientTransfer.Text = "Átutalásos számla vevője csak vevőtörzsből"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.center_ReservationMustInsured)
        Me.TabPage4.Controls.Add(Me.center_Default_realserv_TechId)
        Me.TabPage4.Controls.Add(Me.Label26)
        Me.TabPage4.Controls.Add(Me.Label22)
        Me.TabPage4.Controls.Add(Me.center_DefaultSupplierCurrency_UniId)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.center_TransDayDiff)
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Controls.Add(Me.center_PaymentDeadlineText)
        Me.TabPage4.Controls.Add(Me.Label5)
        Me.TabPage4.Controls.Add(Me.center_StornoInvoiceOnResMod)
        Me.TabPage4.Controls.Add(Me.center_ReservationRetro)
        Me.TabPage4.Controls.Add(Me.GroupBox2)
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Controls.Add(Me.center_ReservationStornoInvoiceAdvance)
        Me.TabPage4.Controls.Add(Me.center_ReservationStornoInvoice)
        Me.TabPage4.Controls.Add(Me.center_CurrencyEnabled)
        Me.TabPage4.Location = New System.Drawing.Point(4, 43)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(466, 392)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Tag = "102-CONTAINER"
        Me.TabPage4.Text = "Foglalás és szervezés"
        '
        'center_ReservationMustInsured
        '
        Me.center_ReservationMustInsured.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_ReservationMustInsured"))
        Me.center_ReservationMustInsured.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_ReservationMustInsured.Location = New System.Drawing.Point(16, 8)
        Me.center_ReservationMustInsured.Name = "center_ReservationMustInsured"
        Me.center_ReservationMustInsured.Size = New System.Drawing.Size(264, 16)
        Me.center_ReservationMustInsured.TabIndex = 343
        Me.center_ReservationMustInsured.Tag = "INPUT"
        Me.center_ReservationMustInsured.Text = "Foglalásról kötelező biztosítás kötvényt kiállítani"
        '
        'center_Default_realserv_TechId
        '
        Me.center_Default_realserv_TechId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.center_Default_realserv_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "center_Default_realserv_TechId"))
        Me.center_Default_realserv_TechId.DataSource = Me.CenterDS.istRealizeService
        Me.center_Default_realserv_TechId.DisplayMember = "realserv_Name"
        Me.center_Default_realserv_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.center_Default_realserv_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_Default_realserv_TechId.Location = New System.Drawing.Point(176, 336)
        Me.center_Default_realserv_TechId.Name = "center_Default_realserv_TechId"
        Me.center_Default_realserv_TechId.Size = New System.Drawing.Size(280, 21)
        Me.center_Default_realserv_TechId.TabIndex = 342
        Me.center_Default_realserv_TechId.Tag = "INPUT"
        Me.center_Default_realserv_TechId.ValueMember = "realserv_TechId"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(8, 339)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(224, 16)
        Me.Label26.TabIndex = 341
        Me.Label26.Text = "Alapértelmezett számlaelem:"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(312, 315)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 16)
        Me.Label22.TabIndex = 340
        Me.Label22.Text = "Beszerzési ár:"
        '
        'center_DefaultSupplierCurrency_UniId
        '
        Me.center_DefaultSupplierCurrency_UniId.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.center_DefaultSupplierCurrency_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.center_DefaultSupplierCurrency_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "center_DefaultSupplierCurrency_UniId"))
        Me.center_DefaultSupplierCurrency_UniId.DataSource = Me.CenterDS.istCurrency
        Me.center_DefaultSupplierCurrency_UniId.DisplayMember = "curr_Name"
        Me.center_DefaultSupplierCurrency_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.center_DefaultSupplierCurrency_UniId.Location = New System.Drawing.Point(392, 312)
        Me.center_DefaultSupplierCurrency_UniId.Name = "center_DefaultSupplierCurrency_UniId"
        Me.center_DefaultSupplierCurrency_UniId.Size = New System.Drawing.Size(64, 21)
        Me.center_DefaultSupplierCurrency_UniId.TabIndex = 339
        Me.center_DefaultSupplierCurrency_UniId.Tag = "INPUT"
        Me.center_DefaultSupplierCurrency_UniId.ValueMember = "curr_UniId"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(176, 315)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 16)
        Me.Label16.TabIndex = 338
        Me.Label16.Text = "nap"
        '
        'center_TransDayDiff
        '
        Me.center_TransDayDiff.AllowDbNull = False
        Me.center_TransDayDiff.BackColor = System.Drawing.Color.LightYellow
        Me.center_TransDayDiff.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_TransDayDiff"))
        Me.center_TransDayDiff.DataType = GetType(Integer)
        Me.center_TransDayDiff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.center_TransDayDiff.Location = New System.Drawing.Point(120, 312)
        Me.center_TransDayDiff.Name = "center_TransDayDiff"
        Me.center_TransDayDiff.NumericInputKeys = CType((((C1.Win.C1Input.NumericInputKeyFlags.UpArrow Or C1.Win.C1Input.NumericInputKeyFlags.DownArrow) _
                Or C1.Win.C1Input.NumericInputKeyFlags.N) _
                Or C1.Win.C1Input.NumericInputKeyFlags.Z), C1.Win.C1Input.NumericInputKeyFlags)
        Me.center_TransDayDiff.PostValidation.Intervals.AddRange(New C1.Win.C1Input.ValueInterval() {New C1.Win.C1Input.ValueInterval(CType(0, Long), CType(200, Long), True, True)})
        Me.center_TransDayDiff.Size = New System.Drawing.Size(56, 20)
        Me.center_TransDayDiff.TabIndex = 337
        Me.center_TransDayDiff.Tag = "INPUT"
        Me.center_TransDayDiff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.center_TransDayDiff.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 315)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(112, 16)
        Me.Label15.TabIndex = 336
        Me.Label15.Text = "Közlekedés eltérés:"
        '
        'center_PaymentDeadlineText
        '
        Me.center_PaymentDeadlineText.BackColor = System.Drawing.Color.LightYellow
        Me.center_PaymentDeadlineText.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_PaymentDeadlineText"))
        Me.center_PaymentDeadlineText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_PaymentDeadlineText.Location = New System.Drawing.Point(120, 288)
        Me.center_PaymentDeadlineText.Name = "center_PaymentDeadlineText"
        Me.center_PaymentDeadlineText.Size = New System.Drawing.Size(336, 20)
        Me.center_PaymentDeadlineText.TabIndex = 335
        Me.center_PaymentDeadlineText.Tag = "INPUT"
        Me.center_PaymentDeadlineText.Text = "center_PaymentDeadlineText"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 291)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 16)
        Me.Label5.TabIndex = 334
        Me.Label5.Text = "Fizetési határidő:"
        '
        'center_StornoInvoiceOnResMod
        '
        Me.center_StornoInvoiceOnResMod.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_StornoInvoiceOnResMod"))
        Me.center_StornoInvoiceOnResMod.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_StornoInvoiceOnResMod.Location = New System.Drawing.Point(16, 80)
        Me.center_StornoInvoiceOnResMod.Name = "center_StornoInvoiceOnResMod"
        Me.center_StornoInvoiceOnResMod.Size = New System.Drawing.Size(352, 16)
        Me.center_StornoInvoiceOnResMod.TabIndex = 333
        Me.center_StornoInvoiceOnResMod.Tag = "INPUT"
        Me.center_StornoInvoiceOnResMod.Text = "Foglalások módosításakor számlák/előlegszámlák stornózása"
        '
        'center_ReservationRetro
        '
        Me.center_ReservationRetro.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_ReservationRetro"))
        Me.center_ReservationRetro.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_ReservationRetro.Location = New System.Drawing.Point(16, 104)
        Me.center_ReservationRetro.Name = "center_ReservationRetro"
        Me.center_ReservationRetro.Size = New System.Drawing.Size(240, 16)
        Me.center_ReservationRetro.TabIndex = 332
        Me.center_ReservationRetro.Tag = "INPUT"
        Me.center_ReservationRetro.Text = "Foglalást visszamenőleg is lehet rögzíteni"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.center_IsResdetDateOnVoucher)
        Me.GroupBox2.Controls.Add(Me.center_VoucherDouble)
        Me.GroupBox2.Controls.Add(Me.center_Voucher)
        Me.GroupBox2.Controls.Add(Me.center_Ticket)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 152)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(240, 128)
        Me.GroupBox2.TabIndex = 331
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Tag = "CONTAINER"
        Me.GroupBox2.Text = "Utazási nyomtatványok"
        '
        'center_IsResdetDateOnVoucher
        '
        Me.center_IsResdetDateOnVoucher.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_IsResdetDateOnVoucher"))
        Me.center_IsResdetDateOnVoucher.Location = New System.Drawing.Point(8, 88)
        Me.center_IsResdetDateOnVoucher.Name = "center_IsResdetDateOnVoucher"
        Me.center_IsResdetDateOnVoucher.Size = New System.Drawing.Size(224, 32)
        Me.center_IsResdetDateOnVoucher.TabIndex = 325
        Me.center_IsResdetDateOnVoucher.Tag = "INPUT"
        Me.center_IsResdetDateOnVoucher.Text = "Voucheren a szállás szolgáltatásának dátuma szerepeljen"
        '
        'center_VoucherDouble
        '
        Me.center_VoucherDouble.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_VoucherDouble"))
        Me.center_VoucherDouble.Location = New System.Drawing.Point(8, 72)
        Me.center_VoucherDouble.Name = "center_VoucherDouble"
        Me.center_VoucherDouble.Size = New System.Drawing.Size(128, 16)
        Me.center_VoucherDouble.TabIndex = 324
        Me.center_VoucherDouble.Tag = "INPUT"
        Me.center_VoucherDouble.Text = "Kétoldalas voucher"
        '
        'center_Voucher
        '
        Me.center_Voucher.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_Voucher"))
        Me.center_Voucher.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_Voucher.Location = New System.Drawing.Point(8, 48)
        Me.center_Voucher.Name = "center_Voucher"
        Me.center_Voucher.Size = New System.Drawing.Size(104, 16)
        Me.center_Voucher.TabIndex = 1
        Me.center_Voucher.Tag = "INPUT"
        Me.center_Voucher.Text = "Voucher"
        '
        'center_Ticket
        '
        Me.center_Ticket.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_Ticket"))
        Me.center_Ticket.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_Ticket.Location = New System.Drawing.Point(8, 24)
        Me.center_Ticket.Name = "center_Ticket"
        Me.center_Ticket.Size = New System.Drawing.Size(104, 16)
        Me.center_Ticket.TabIndex = 0
        Me.center_Ticket.Tag = "INPUT"
        Me.center_Ticket.Text = "Részvételi jegy"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.center_UniqueRequest)
        Me.GroupBox3.Controls.Add(Me.center_UniqueConfirmation)
        Me.GroupBox3.Controls.Add(Me.center_UniqueVoucher)
        Me.GroupBox3.Controls.Add(Me.center_UniqueOrderForm)
        Me.GroupBox3.Controls.Add(Me.center_UniqueOrder)
        Me.GroupBox3.Location = New System.Drawing.Point(256, 136)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(200, 144)
        Me.GroupBox3.TabIndex = 330
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Tag = "CONTAINER"
        Me.GroupBox3.Text = "Egyedi nyomtatványok foglalásból"
        '
        'center_UniqueRequest
        '
        Me.center_UniqueRequest.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_UniqueRequest"))
        Me.center_UniqueRequest.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_UniqueRequest.Location = New System.Drawing.Point(8, 120)
        Me.center_UniqueRequest.Name = "center_UniqueRequest"
        Me.center_UniqueRequest.Size = New System.Drawing.Size(120, 16)
        Me.center_UniqueRequest.TabIndex = 317
        Me.center_UniqueRequest.Tag = "INPUT"
        Me.center_UniqueRequest.Text = "Ajánlatkérés"
        '
        'center_UniqueConfirmation
        '
        Me.center_UniqueConfirmation.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_UniqueConfirmation"))
        Me.center_UniqueConfirmation.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_UniqueConfirmation.Location = New System.Drawing.Point(8, 96)
        Me.center_UniqueConfirmation.Name = "center_UniqueConfirmation"
        Me.center_UniqueConfirmation.Size = New System.Drawing.Size(120, 16)
        Me.center_UniqueConfirmation.TabIndex = 316
        Me.center_UniqueConfirmation.Tag = "INPUT"
        Me.center_UniqueConfirmation.Text = "Visszaigazolás"
        '
        'center_UniqueVoucher
        '
        Me.center_UniqueVoucher.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_UniqueVoucher"))
        Me.center_UniqueVoucher.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_UniqueVoucher.Location = New System.Drawing.Point(8, 72)
        Me.center_UniqueVoucher.Name = "center_UniqueVoucher"
        Me.center_UniqueVoucher.Size = New System.Drawing.Size(120, 16)
        Me.center_UniqueVoucher.TabIndex = 315
        Me.center_UniqueVoucher.Tag = "INPUT"
        Me.center_UniqueVoucher.Text = "Voucher"
    End Sub

End Class
