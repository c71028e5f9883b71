Partial Public Class daldelorSetFinance
    Inherits CaltaVik.DataForm

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me.center_UniqueOrderForm.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_UniqueOrderForm"))
        Me.center_UniqueOrderForm.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_UniqueOrderForm.Location = New System.Drawing.Point(8, 48)
        Me.center_UniqueOrderForm.Name = "center_UniqueOrderForm"
        Me.center_UniqueOrderForm.Size = New System.Drawing.Size(120, 16)
        Me.center_UniqueOrderForm.TabIndex = 314
        Me.center_UniqueOrderForm.Tag = "INPUT"
        Me.center_UniqueOrderForm.Text = "Megrendelőlap"
        '
        'center_UniqueOrder
        '
        Me.center_UniqueOrder.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_UniqueOrder"))
        Me.center_UniqueOrder.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_UniqueOrder.Location = New System.Drawing.Point(8, 24)
        Me.center_UniqueOrder.Name = "center_UniqueOrder"
        Me.center_UniqueOrder.Size = New System.Drawing.Size(120, 16)
        Me.center_UniqueOrder.TabIndex = 313
        Me.center_UniqueOrder.Tag = "INPUT"
        Me.center_UniqueOrder.Text = "Megrendelő"
        '
        'center_ReservationStornoInvoiceAdvance
        '
        Me.center_ReservationStornoInvoiceAdvance.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_ReservationStornoInvoiceAdvance"))
        Me.center_ReservationStornoInvoiceAdvance.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_ReservationStornoInvoiceAdvance.Location = New System.Drawing.Point(16, 56)
        Me.center_ReservationStornoInvoiceAdvance.Name = "center_ReservationStornoInvoiceAdvance"
        Me.center_ReservationStornoInvoiceAdvance.Size = New System.Drawing.Size(328, 16)
        Me.center_ReservationStornoInvoiceAdvance.TabIndex = 329
        Me.center_ReservationStornoInvoiceAdvance.Tag = "INPUT"
        Me.center_ReservationStornoInvoiceAdvance.Text = "Foglalás stornózáskor előlegszámlák stornózása"
        '
        'center_ReservationStornoInvoice
        '
        Me.center_ReservationStornoInvoice.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_ReservationStornoInvoice"))
        Me.center_ReservationStornoInvoice.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_ReservationStornoInvoice.Location = New System.Drawing.Point(16, 32)
        Me.center_ReservationStornoInvoice.Name = "center_ReservationStornoInvoice"
        Me.center_ReservationStornoInvoice.Size = New System.Drawing.Size(328, 16)
        Me.center_ReservationStornoInvoice.TabIndex = 328
        Me.center_ReservationStornoInvoice.Tag = "INPUT"
        Me.center_ReservationStornoInvoice.Text = "Foglalás stornózáskor számlák stornózása"
        '
        'center_CurrencyEnabled
        '
        Me.center_CurrencyEnabled.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_CurrencyEnabled"))
        Me.center_CurrencyEnabled.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_CurrencyEnabled.Location = New System.Drawing.Point(16, 128)
        Me.center_CurrencyEnabled.Name = "center_CurrencyEnabled"
        Me.center_CurrencyEnabled.Size = New System.Drawing.Size(192, 16)
        Me.center_CurrencyEnabled.TabIndex = 17
        Me.center_CurrencyEnabled.Tag = "INPUT"
        Me.center_CurrencyEnabled.Text = "Valutában lehet utat felvenni?"
        '
        'TicketTabPage
        '
        Me.TicketTabPage.Controls.Add(Me.center_DefaultFT_office_TechId)
        Me.TicketTabPage.Controls.Add(Me.Label27)
        Me.TicketTabPage.Controls.Add(Me.GroupBox9)
        Me.TicketTabPage.Controls.Add(Me.GroupBox8)
        Me.TicketTabPage.Controls.Add(Me.GroupBox7)
        Me.TicketTabPage.Controls.Add(Me.GroupBox6)
        Me.TicketTabPage.Controls.Add(Me.center_FlightTicketInvoicing)
        Me.TicketTabPage.Location = New System.Drawing.Point(4, 43)
        Me.TicketTabPage.Name = "TicketTabPage"
        Me.TicketTabPage.Size = New System.Drawing.Size(466, 392)
        Me.TicketTabPage.TabIndex = 5
        Me.TicketTabPage.Tag = "104-CONTAINER"
        Me.TicketTabPage.Text = "Repülőjegy"
        '
        'center_DefaultFT_office_TechId
        '
        Me.center_DefaultFT_office_TechId.BackColor = System.Drawing.Color.LightYellow
        Me.center_DefaultFT_office_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "center_DefaultFT_office_TechId"))
        Me.center_DefaultFT_office_TechId.DataSource = Me.CenterDS.istOffice
        Me.center_DefaultFT_office_TechId.DisplayMember = "office_Name"
        Me.center_DefaultFT_office_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.center_DefaultFT_office_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_DefaultFT_office_TechId.Location = New System.Drawing.Point(272, 280)
        Me.center_DefaultFT_office_TechId.Name = "center_DefaultFT_office_TechId"
        Me.center_DefaultFT_office_TechId.Size = New System.Drawing.Size(184, 21)
        Me.center_DefaultFT_office_TechId.TabIndex = 10
        Me.center_DefaultFT_office_TechId.Tag = "INPUT"
        Me.center_DefaultFT_office_TechId.ValueMember = "office_TechId"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(160, 283)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(232, 16)
        Me.Label27.TabIndex = 310
        Me.Label27.Text = "Alapértelmezett iroda:"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.center_FTDiscountSeparate)
        Me.GroupBox9.Controls.Add(Me.center_FTDiscountToPrice)
        Me.GroupBox9.Location = New System.Drawing.Point(8, 280)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(144, 72)
        Me.GroupBox9.TabIndex = 3
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Tag = "CONTAINER"
        Me.GroupBox9.Text = "Kedvezmény"
        '
        'center_FTDiscountSeparate
        '
        Me.center_FTDiscountSeparate.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_FTDiscountSeparate"))
        Me.center_FTDiscountSeparate.Location = New System.Drawing.Point(8, 40)
        Me.center_FTDiscountSeparate.Name = "center_FTDiscountSeparate"
        Me.center_FTDiscountSeparate.Size = New System.Drawing.Size(120, 24)
        Me.center_FTDiscountSeparate.TabIndex = 1
        Me.center_FTDiscountSeparate.Tag = "INPUT"
        Me.center_FTDiscountSeparate.Text = "Külön tételként"
        '
        'center_FTDiscountToPrice
        '
        Me.center_FTDiscountToPrice.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_FTDiscountToPrice"))
        Me.center_FTDiscountToPrice.Location = New System.Drawing.Point(8, 16)
        Me.center_FTDiscountToPrice.Name = "center_FTDiscountToPrice"
        Me.center_FTDiscountToPrice.Size = New System.Drawing.Size(120, 24)
        Me.center_FTDiscountToPrice.TabIndex = 0
        Me.center_FTDiscountToPrice.Tag = "INPUT"
        Me.center_FTDiscountToPrice.Text = "Repülőjegy árából"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.center_ftdiscountrealserv_TechId)
        Me.GroupBox8.Controls.Add(Me.Label25)
        Me.GroupBox8.Controls.Add(Me.center_ftregfeerealserv_TechId)
        Me.GroupBox8.Controls.Add(Me.center_fttaxrealserv_TechId)
        Me.GroupBox8.Controls.Add(Me.center_ftpricerealserv_TechId)
        Me.GroupBox8.Controls.Add(Me.center_fthandlingfeerealserv_TechId)
        Me.GroupBox8.Controls.Add(Me.Label21)
        Me.GroupBox8.Controls.Add(Me.Label20)
        Me.GroupBox8.Controls.Add(Me.Label19)
        Me.GroupBox8.Controls.Add(Me.Label18)
        Me.GroupBox8.Location = New System.Drawing.Point(160, 120)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(296, 152)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Tag = "CONTAINER"
        Me.GroupBox8.Text = "Számlaelemek megfeleltetése"
        '
        'center_ftdiscountrealserv_TechId
        '
        Me.center_ftdiscountrealserv_TechId.BackColor = System.Drawing.Color.LightYellow
        Me.center_ftdiscountrealserv_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "center_ftdiscountrealserv_TechId"))
        Me.center_ftdiscountrealserv_TechId.DataSource = Me.RealservDiscountView
        Me.center_ftdiscountrealserv_TechId.DisplayMember = "realserv_Name"
        Me.center_ftdiscountrealserv_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.center_ftdiscountrealserv_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_ftdiscountrealserv_TechId.Location = New System.Drawing.Point(80, 120)
        Me.center_ftdiscountrealserv_TechId.Name = "center_ftdiscountrealserv_TechId"
        Me.center_ftdiscountrealserv_TechId.Size = New System.Drawing.Size(208, 21)
        Me.center_ftdiscountrealserv_TechId.TabIndex = 9
        Me.center_ftdiscountrealserv_TechId.Tag = "INPUT"
        Me.center_ftdiscountrealserv_TechId.ValueMember = "realserv_TechId"
        '
        'RealservDiscountView
        '
        Me.RealservDiscountView.Table = Me.CenterDS.istRealizeService
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(8, 123)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 16)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "Kedvezmény:"
        '
        'center_ftregfeerealserv_TechId
        '
        Me.center_ftregfeerealserv_TechId.BackColor = System.Drawing.Color.LightYellow
        Me.center_ftregfeerealserv_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "center_ftregfeerealserv_TechId"))
        Me.center_ftregfeerealserv_TechId.DataSource = Me.RealservRegFeeView
        Me.center_ftregfeerealserv_TechId.DisplayMember = "realserv_Name"
        Me.center_ftregfeerealserv_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.center_ftregfeerealserv_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_ftregfeerealserv_TechId.Location = New System.Drawing.Point(80, 72)
        Me.center_ftregfeerealserv_TechId.Name = "center_ftregfeerealserv_TechId"
        Me.center_ftregfeerealserv_TechId.Size = New System.Drawing.Size(208, 21)
        Me.center_ftregfeerealserv_TechId.TabIndex = 7
        Me.center_ftregfeerealserv_TechId.Tag = "INPUT"
        Me.center_ftregfeerealserv_TechId.ValueMember = "realserv_TechId"
        '
        'RealservRegFeeView
        '
        Me.RealservRegFeeView.Table = Me.CenterDS.istRealizeService
        '
        'center_fttaxrealserv_TechId
        '
        Me.center_fttaxrealserv_TechId.BackColor = System.Drawing.Color.LightYellow
        Me.center_fttaxrealserv_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "center_fttaxrealserv_TechId"))
        Me.center_fttaxrealserv_TechId.DataSource = Me.RealservTAXView
        Me.center_fttaxrealserv_TechId.DisplayMember = "realserv_Name"
        Me.center_fttaxrealserv_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.center_fttaxrealserv_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_fttaxrealserv_TechId.Location = New System.Drawing.Point(80, 48)
        Me.center_fttaxrealserv_TechId.Name = "center_fttaxrealserv_TechId"
        Me.center_fttaxrealserv_TechId.Size = New System.Drawing.Size(208, 21)
        Me.center_fttaxrealserv_TechId.TabIndex = 6
        Me.center_fttaxrealserv_TechId.Tag = "INPUT"
        Me.center_fttaxrealserv_TechId.ValueMember = "realserv_TechId"
        '
        'RealservTAXView
        '
        Me.RealservTAXView.Table = Me.CenterDS.istRealizeService
        '
        'center_ftpricerealserv_TechId
        '
        Me.center_ftpricerealserv_TechId.BackColor = System.Drawing.Color.LightYellow
        Me.center_ftpricerealserv_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "center_ftpricerealserv_TechId"))
        Me.center_ftpricerealserv_TechId.DataSource = Me.RealservPriceView
        Me.center_ftpricerealserv_TechId.DisplayMember = "realserv_Name"
        Me.center_ftpricerealserv_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.center_ftpricerealserv_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_ftpricerealserv_TechId.Location = New System.Drawing.Point(80, 24)
        Me.center_ftpricerealserv_TechId.Name = "center_ftpricerealserv_TechId"
        Me.center_ftpricerealserv_TechId.Size = New System.Drawing.Size(208, 21)
        Me.center_ftpricerealserv_TechId.TabIndex = 5
        Me.center_ftpricerealserv_TechId.Tag = "INPUT"
        Me.center_ftpricerealserv_TechId.ValueMember = "realserv_TechId"
        '
        'RealservPriceView
        '
        Me.RealservPriceView.Table = Me.CenterDS.istRealizeService
        '
        'center_fthandlingfeerealserv_TechId
        '
        Me.center_fthandlingfeerealserv_TechId.BackColor = System.Drawing.Color.LightYellow
        Me.center_fthandlingfeerealserv_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "center_fthandlingfeerealserv_TechId"))
        Me.center_fthandlingfeerealserv_TechId.DataSource = Me.RealservHandlingFeeView
        Me.center_fthandlingfeerealserv_TechId.DisplayMember = "realserv_Name"
        Me.center_fthandlingfeerealserv_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.center_fthandlingfeerealserv_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_fthandlingfeerealserv_TechId.Location = New System.Drawing.Point(80, 96)
        Me.center_fthandlingfeerealserv_TechId.Name = "center_fthandlingfeerealserv_TechId"
        Me.center_fthandlingfeerealserv_TechId.Size = New System.Drawing.Size(208, 21)
        Me.center_fthandlingfeerealserv_TechId.TabIndex = 4
        Me.center_fthandlingfeerealserv_TechId.Tag = "INPUT"
        Me.center_fthandlingfeerealserv_TechId.ValueMember = "realserv_TechId"
        '
        'RealservHandlingFeeView
        '
        Me.RealservHandlingFeeView.Table = Me.CenterDS.istRealizeService
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(8, 99)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 16)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "Kezelési kts.:"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(8, 75)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 16)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "Reg. díj:"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(8, 51)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 16)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "TAX:"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(8, 27)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 16)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Jegyár:"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.center_RouteToComment)
        Me.GroupBox7.Controls.Add(Me.center_FTinvoiceAsk)
        Me.GroupBox7.Controls.Add(Me.FlightticketInvoicePattern)
        Me.GroupBox7.Controls.Add(Me.Label17)
        Me.GroupBox7.Controls.Add(Me.center_FTInvoiceComment)
        Me.GroupBox7.Controls.Add(Me.center_FTInvoiceRoute)
        Me.GroupBox7.Controls.Add(Me.center_FTinvoicePretence)
        Me.GroupBox7.Controls.Add(Me.center_FTinvoiceRealizeService)
        Me.GroupBox7.Controls.Add(Me.center_FTinvoicePassanger)
        Me.GroupBox7.Controls.Add(Me.center_FTInvoiceAirline)
        Me.GroupBox7.Controls.Add(Me.center_FTinvoiceNumber)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(448, 104)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Tag = "CONTAINER"
        Me.GroupBox7.Text = "Számlatételek képzése (menetrendszerinti)"
        '
        'center_RouteToComment
        '
        Me.center_RouteToComment.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_RouteToComment"))
        Me.center_RouteToComment.Enabled = False
        Me.center_RouteToComment.Location = New System.Drawing.Point(232, 72)
        Me.center_RouteToComment.Name = "center_RouteToComment"
        Me.center_RouteToComment.Size = New System.Drawing.Size(208, 24)
        Me.center_RouteToComment.TabIndex = 10
        Me.center_RouteToComment.Tag = "INPUT"
        Me.center_RouteToComment.Text = "Útvonal a számla megjegyzésébe"
        '
        'center_FTinvoiceAsk
        '
        Me.center_FTinvoiceAsk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_FTinvoiceAsk"))
        Me.center_FTinvoiceAsk.Location = New System.Drawing.Point(8, 72)
        Me.center_FTinvoiceAsk.Name = "center_FTinvoiceAsk"
        Me.center_FTinvoiceAsk.Size = New System.Drawing.Size(224, 24)
        Me.center_FTinvoiceAsk.TabIndex = 6
        Me.center_FTinvoiceAsk.Tag = "INPUT"
        Me.center_FTinvoiceAsk.Text = "Minden számlakészítésnél rákérdez"
        '
        'FlightticketInvoicePattern
        '
        Me.FlightticketInvoicePattern.BackColor = System.Drawing.Color.LightYellow
        Me.ErrorProvider.SetError(Me.FlightticketInvoicePattern, "jjj")
        Me.FlightticketInvoicePattern.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ErrorProvider.SetIconAlignment(Me.FlightticketInvoicePattern, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.FlightticketInvoicePattern.Location = New System.Drawing.Point(56, 48)
        Me.FlightticketInvoicePattern.Name = "FlightticketInvoicePattern"
        Me.FlightticketInvoicePattern.ReadOnly = True
        Me.FlightticketInvoicePattern.Size = New System.Drawing.Size(384, 20)
        Me.FlightticketInvoicePattern.TabIndex = 1
        Me.FlightticketInvoicePattern.Tag = "INPUT"
        Me.FlightticketInvoicePattern.Text = "FlightticketInvoicePattern"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 51)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(136, 16)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Minta:"
        '
        'center_FTInvoiceComment
        '
        Me.center_FTInvoiceComment.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_FTInvoiceComment"))
        Me.center_FTInvoiceComment.Location = New System.Drawing.Point(384, 24)
        Me.center_FTInvoiceComment.Name = "center_FTInvoiceComment"
        Me.center_FTInvoiceComment.Size = New System.Drawing.Size(56, 16)
        Me.center_FTInvoiceComment.TabIndex = 8
        Me.center_FTInvoiceComment.Tag = "INPUT"
        Me.center_FTInvoiceComment.Text = "Megj."
        '
        'center_FTInvoiceRoute
        '
        Me.center_FTInvoiceRoute.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_FTInvoiceRoute"))
        Me.center_FTInvoiceRoute.Location = New System.Drawing.Point(328, 24)
        Me.center_FTInvoiceRoute.Name = "center_FTInvoiceRoute"
        Me.center_FTInvoiceRoute.Size = New System.Drawing.Size(64, 16)
        Me.center_FTInvoiceRoute.TabIndex = 7
        Me.center_FTInvoiceRoute.Tag = "INPUT"
        Me.center_FTInvoiceRoute.Text = "Útvonal"
        '
        'center_FTinvoicePretence
        '
        Me.center_FTinvoicePretence.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_FTinvoicePretence"))
        Me.center_FTinvoicePretence.Location = New System.Drawing.Point(272, 24)
        Me.center_FTinvoicePretence.Name = "center_FTinvoicePretence"
        Me.center_FTinvoicePretence.Size = New System.Drawing.Size(64, 16)
        Me.center_FTinvoicePretence.TabIndex = 5
        Me.center_FTinvoicePretence.Tag = "INPUT"
        Me.center_FTinvoicePretence.Text = "Jogcím"
        '
        'center_FTinvoiceRealizeService
        '
        Me.center_FTinvoiceRealizeService.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_FTinvoiceRealizeService"))
        Me.center_FTinvoiceRealizeService.Location = New System.Drawing.Point(192, 24)
        Me.center_FTinvoiceRealizeService.Name = "center_FTinvoiceRealizeService"
        Me.center_FTinvoiceRealizeService.Size = New System.Drawing.Size(104, 16)
        Me.center_FTinvoiceRealizeService.TabIndex = 4
        Me.center_FTinvoiceRealizeService.Tag = "INPUT"
        Me.center_FTinvoiceRealizeService.Text = "Számlaelem"
        '
        'center_FTinvoicePassanger
        '
        Me.center_FTinvoicePassanger.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_FTinvoicePassanger"))
        Me.center_FTinvoicePassanger.Location = New System.Drawing.Point(128, 24)
        Me.center_FTinvoicePassanger.Name = "center_FTinvoicePassanger"
        Me.center_FTinvoicePassanger.Size = New System.Drawing.Size(72, 16)
        Me.center_FTinvoicePassanger.TabIndex = 3
        Me.center_FTinvoicePassanger.Tag = "INPUT"
        Me.center_FTinvoicePassanger.Text = "Utasnév"
        '
        'center_FTInvoiceAirline
        '
        Me.center_FTInvoiceAirline.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_FTInvoiceAirline"))
        Me.center_FTInvoiceAirline.Enabled = False
        Me.center_FTInvoiceAirline.Location = New System.Drawing.Point(80, 24)
        Me.center_FTInvoiceAirline.Name = "center_FTInvoiceAirline"
        Me.center_FTInvoiceAirline.Size = New System.Drawing.Size(64, 16)
        Me.center_FTInvoiceAirline.TabIndex = 9
        Me.center_FTInvoiceAirline.Tag = "INPUT"
        Me.center_FTInvoiceAirline.Text = "Légit."
        '
        'center_FTinvoiceNumber
        '
        Me.center_FTinvoiceNumber.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_FTinvoiceNumber"))
        Me.center_FTinvoiceNumber.Location = New System.Drawing.Point(8, 24)
        Me.center_FTinvoiceNumber.Name = "center_FTinvoiceNumber"
        Me.center_FTinvoiceNumber.Size = New System.Drawing.Size(80, 16)
        Me.center_FTinvoiceNumber.TabIndex = 2
        Me.center_FTinvoiceNumber.Tag = "INPUT"
        Me.center_FTinvoiceNumber.Text = "Jegyszám"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.center_FTRegFeeSeparate)
        Me.GroupBox6.Controls.Add(Me.center_FTRegFeeToTAX)
        Me.GroupBox6.Controls.Add(Me.center_FTRegFeeToPrice)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 120)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(144, 152)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Tag = "CONTAINER"
        Me.GroupBox6.Text = "Regisztrációs díj és kezelési kts."
        '
        'center_FTRegFeeSeparate
        '
        Me.center_FTRegFeeSeparate.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_FTRegFeeSeparate"))
        Me.center_FTRegFeeSeparate.Location = New System.Drawing.Point(16, 112)
        Me.center_FTRegFeeSeparate.Name = "center_FTRegFeeSeparate"
        Me.center_FTRegFeeSeparate.Size = New System.Drawing.Size(120, 24)
        Me.center_FTRegFeeSeparate.TabIndex = 2
        Me.center_FTRegFeeSeparate.Tag = "INPUT"
        Me.center_FTRegFeeSeparate.Text = "Külön tételként"
        '
        'center_FTRegFeeToTAX
        '
        Me.center_FTRegFeeToTAX.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_FTRegFeeToTAX"))
        Me.center_FTRegFeeToTAX.Location = New System.Drawing.Point(16, 80)
        Me.center_FTRegFeeToTAX.Name = "center_FTRegFeeToTAX"
        Me.center_FTRegFeeToTAX.Size = New System.Drawing.Size(120, 24)
        Me.center_FTRegFeeToTAX.TabIndex = 1
        Me.center_FTRegFeeToTAX.Tag = "INPUT"
        Me.center_FTRegFeeToTAX.Text = "TAXot növeli"
        '
        'center_FTRegFeeToPrice
        '
        Me.center_FTRegFeeToPrice.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_FTRegFeeToPrice"))
        Me.center_FTRegFeeToPrice.Location = New System.Drawing.Point(16, 48)
        Me.center_FTRegFeeToPrice.Name = "center_FTRegFeeToPrice"
        Me.center_FTRegFeeToPrice.Size = New System.Drawing.Size(120, 24)
        Me.center_FTRegFeeToPrice.TabIndex = 0
        Me.center_FTRegFeeToPrice.Tag = "INPUT"
        Me.center_FTRegFeeToPrice.Text = "Jegyárat növeli"
        '
        'center_FlightTicketInvoicing
        '
        Me.center_FlightTicketInvoicing.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CenterDS, "istCenter.center_FlightTicketInvoicing"))
        Me.center_FlightTicketInvoicing.Location = New System.Drawing.Point(160, 312)
        Me.center_FlightTicketInvoicing.Name = "center_FlightTicketInvoicing"
        Me.center_FlightTicketInvoicing.Size = New System.Drawing.Size(312, 24)
        Me.center_FlightTicketInvoicing.TabIndex = 309
        Me.center_FlightTicketInvoicing.Tag = "INPUT"
        Me.center_FlightTicketInvoicing.Text = "Automatikus repülőjegy számlázás (stornó és helyesbítő)"
        '
        'OtherTabPage
        '
        Me.OtherTabPage.Controls.Add(Me.GroupBox12)
        Me.OtherTabPage.Controls.Add(Me.GroupBox11)
        Me.OtherTabPage.Controls.Add(Me.center_InsuranceInvoicePassengerName)
        Me.OtherTabPage.Controls.Add(Me.center_ServiceCommentOnContract)
        Me.OtherTabPage.Controls.Add(Me.center_MediaOnReports)
        Me.OtherTabPage.Controls.Add(Me.center_EventLogMonth)
        Me.OtherTabPage.Controls.Add(Me.Label2)
        Me.OtherTabPage.Controls.Add(Me.Label3)
        Me.OtherTabPage.Location = New System.Drawing.Point(4, 43)
        Me.OtherTabPage.Name = "OtherTabPage"
        Me.OtherTabPage.Size = New System.Drawing.Size(466, 392)
        Me.OtherTabPage.TabIndex = 4
        Me.OtherTabPage.Tag = "103-CONTAINER"
        Me.OtherTabPage.Text = "Egyéb"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.center_XAirplusTextOnInvoice)
        Me.GroupBox12.Location = New System.Drawing.Point(8, 248)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(448, 112)
        Me.GroupBox12.TabIndex = 327
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Tag = "CONTAINER"
        Me.GroupBox12.Text = "X-Airplus szöveg a számlán"
        '
        'center_XAirplusTextOnInvoice
        '
        Me.center_XAirplusTextOnInvoice.BackColor = System.Drawing.Color.LightYellow
        Me.center_XAirplusTextOnInvoice.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_XAirplusTextOnInvoice"))
        Me.center_XAirplusTextOnInvoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_XAirplusTextOnInvoice.Location = New System.Drawing.Point(8, 16)
        Me.center_XAirplusTextOnInvoice.Multiline = True
        Me.center_XAirplusTextOnInvoice.Name = "center_XAirplusTextOnInvoice"
        Me.center_XAirplusTextOnInvoice.Size = New System.Drawing.Size(432, 88)
        Me.center_XAirplusTextOnInvoice.TabIndex = 0
        Me.center_XAirplusTextOnInvoice.Tag = "INPUT"
        Me.center_XAirplusTextOnInvoice.Text = "center_XAirplusTextOnInvoice"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.center_OppressExteriorBegin)
        Me.GroupBox11.Controls.Add(Me.center_OppressInteriorBegin)
        Me.GroupBox11.Controls.Add(Me.center_PaymentrequestExteriorBegin)
        Me.GroupBox11.Controls.Add(Me.center_PaymentrequestInteriorBegin)
        Me.GroupBox11.Controls.Add(Me.center_AdvanceExteriorBegin)
        Me.GroupBox11.Controls.Add(Me.center_AdvanceInteriorBegin)
        Me.GroupBox11.Controls.Add(Me.center_CustomerExteriorBegin)
        Me.GroupBox11.Controls.Add(Me.Label37)
        Me.GroupBox11.Controls.Add(Me.Label36)
        Me.GroupBox11.Controls.Add(Me.Label33)
        Me.GroupBox11.Controls.Add(Me.Label38)
        Me.GroupBox11.Controls.Add(Me.Label35)
        Me.GroupBox11.Controls.Add(Me.Label39)
        Me.GroupBox11.Controls.Add(Me.Label34)
        Me.GroupBox11.Controls.Add(Me.center_CustomerInteriorBegin)
        Me.GroupBox11.Controls.Add(Me.Label32)
        Me.GroupBox11.Location = New System.Drawing.Point(8, 112)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(448, 128)
        Me.GroupBox11.TabIndex = 326
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Tag = "CONTAINER"
        Me.GroupBox11.Text = "Számlák kezdő sorszámai"
        '
        'center_OppressExteriorBegin
        '
        Me.center_OppressExteriorBegin.BackColor = System.Drawing.Color.LightYellow
        Me.center_OppressExteriorBegin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_OppressExteriorBegin"))
        Me.center_OppressExteriorBegin.DataType = GetType(Integer)
        Me.center_OppressExteriorBegin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_OppressExteriorBegin.FormatType = CType(10, C1.Win.C1Input.FormatTypeEnum)
        Me.center_OppressExteriorBegin.Location = New System.Drawing.Point(352, 96)
        Me.center_OppressExteriorBegin.Name = "center_OppressExteriorBegin"
        Me.center_OppressExteriorBegin.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.center_OppressExteriorBegin.Size = New System.Drawing.Size(80, 19)
        Me.center_OppressExteriorBegin.TabIndex = 335
        Me.center_OppressExteriorBegin.Tag = "INPUT"
        Me.center_OppressExteriorBegin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'center_OppressInteriorBegin
        '
        Me.center_OppressInteriorBegin.BackColor = System.Drawing.Color.LightYellow
        Me.center_OppressInteriorBegin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_OppressInteriorBegin"))
        Me.center_OppressInteriorBegin.DataType = GetType(Integer)
        Me.center_OppressInteriorBegin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_OppressInteriorBegin.FormatType = CType(10, C1.Win.C1Input.FormatTypeEnum)
        Me.center_OppressInteriorBegin.Location = New System.Drawing.Point(352, 72)
        Me.center_OppressInteriorBegin.Name = "center_OppressInteriorBegin"
        Me.center_OppressInteriorBegin.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.center_OppressInteriorBegin.Size = New System.Drawing.Size(80, 19)
        Me.center_OppressInteriorBegin.TabIndex = 334
        Me.center_OppressInteriorBegin.Tag = "INPUT"
        Me.center_OppressInteriorBegin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'center_PaymentrequestExteriorBegin
        '
        Me.center_PaymentrequestExteriorBegin.BackColor = System.Drawing.Color.LightYellow
        Me.center_PaymentrequestExteriorBegin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_PaymentrequestExteriorBegin"))
        Me.center_PaymentrequestExteriorBegin.DataType = GetType(Integer)
        Me.center_PaymentrequestExteriorBegin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_PaymentrequestExteriorBegin.FormatType = CType(10, C1.Win.C1Input.FormatTypeEnum)
        Me.center_PaymentrequestExteriorBegin.Location = New System.Drawing.Point(352, 48)
        Me.center_PaymentrequestExteriorBegin.Name = "center_PaymentrequestExteriorBegin"
        Me.center_PaymentrequestExteriorBegin.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.center_PaymentrequestExteriorBegin.Size = New System.Drawing.Size(80, 19)
        Me.center_PaymentrequestExteriorBegin.TabIndex = 333
        Me.center_PaymentrequestExteriorBegin.Tag = "INPUT"
        Me.center_PaymentrequestExteriorBegin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'center_PaymentrequestInteriorBegin
        '
        Me.center_PaymentrequestInteriorBegin.BackColor = System.Drawing.Color.LightYellow
        Me.center_PaymentrequestInteriorBegin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_PaymentrequestInteriorBegin"))
        Me.center_PaymentrequestInteriorBegin.DataType = GetType(Integer)
        Me.center_PaymentrequestInteriorBegin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_PaymentrequestInteriorBegin.FormatType = CType(10, C1.Win.C1Input.FormatTypeEnum)
        Me.center_PaymentrequestInteriorBegin.Location = New System.Drawing.Point(352, 24)
        Me.center_PaymentrequestInteriorBegin.Name = "center_PaymentrequestInteriorBegin"
        Me.center_PaymentrequestInteriorBegin.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.center_PaymentrequestInteriorBegin.Size = New System.Drawing.Size(80, 19)
        Me.center_PaymentrequestInteriorBegin.TabIndex = 332
        Me.center_PaymentrequestInteriorBegin.Tag = "INPUT"
        Me.center_PaymentrequestInteriorBegin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'center_AdvanceExteriorBegin
        '
        Me.center_AdvanceExteriorBegin.BackColor = System.Drawing.Color.LightYellow
        Me.center_AdvanceExteriorBegin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_AdvanceExteriorBegin"))
        Me.center_AdvanceExteriorBegin.DataType = GetType(Integer)
        Me.center_AdvanceExteriorBegin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_AdvanceExteriorBegin.FormatType = CType(10, C1.Win.C1Input.FormatTypeEnum)
        Me.center_AdvanceExteriorBegin.Location = New System.Drawing.Point(136, 96)
        Me.center_AdvanceExteriorBegin.Name = "center_AdvanceExteriorBegin"
        Me.center_AdvanceExteriorBegin.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.center_AdvanceExteriorBegin.Size = New System.Drawing.Size(80, 19)
        Me.center_AdvanceExteriorBegin.TabIndex = 331
        Me.center_AdvanceExteriorBegin.Tag = "INPUT"
        Me.center_AdvanceExteriorBegin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'center_AdvanceInteriorBegin
        '
        Me.center_AdvanceInteriorBegin.BackColor = System.Drawing.Color.LightYellow
        Me.center_AdvanceInteriorBegin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_AdvanceInteriorBegin"))
        Me.center_AdvanceInteriorBegin.DataType = GetType(Integer)
        Me.center_AdvanceInteriorBegin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_AdvanceInteriorBegin.FormatType = CType(10, C1.Win.C1Input.FormatTypeEnum)
        Me.center_AdvanceInteriorBegin.Location = New System.Drawing.Point(136, 72)
        Me.center_AdvanceInteriorBegin.Name = "center_AdvanceInteriorBegin"
        Me.center_AdvanceInteriorBegin.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.center_AdvanceInteriorBegin.Size = New System.Drawing.Size(80, 19)
        Me.center_AdvanceInteriorBegin.TabIndex = 330
        Me.center_AdvanceInteriorBegin.Tag = "INPUT"
        Me.center_AdvanceInteriorBegin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'center_CustomerExteriorBegin
        '
        Me.center_CustomerExteriorBegin.BackColor = System.Drawing.Color.LightYellow
        Me.center_CustomerExteriorBegin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_CustomerExteriorBegin"))
        Me.center_CustomerExteriorBegin.DataType = GetType(Integer)
        Me.center_CustomerExteriorBegin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_CustomerExteriorBegin.FormatType = CType(10, C1.Win.C1Input.FormatTypeEnum)
        Me.center_CustomerExteriorBegin.Location = New System.Drawing.Point(136, 48)
        Me.center_CustomerExteriorBegin.Name = "center_CustomerExteriorBegin"
        Me.center_CustomerExteriorBegin.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.center_CustomerExteriorBegin.Size = New System.Drawing.Size(80, 19)
        Me.center_CustomerExteriorBegin.TabIndex = 329
        Me.center_CustomerExteriorBegin.Tag = "INPUT"
        Me.center_CustomerExteriorBegin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(224, 27)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(136, 16)
        Me.Label37.TabIndex = 7
        Me.Label37.Text = "Fizetésbekérő (belföldi):"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(224, 51)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(144, 16)
        Me.Label36.TabIndex = 6
        Me.Label36.Text = "Fizetésbekérő (külföldi):"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(8, 51)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(264, 16)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "Vevői számla (külföldi):"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(224, 99)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(144, 16)
        Me.Label38.TabIndex = 15
        Me.Label38.Text = "Átterhelő szl. (külföldi):"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(8, 99)
        Me.Label35.Name = "Label35"
    End Sub

End Class
