Partial Public Class daldelorFapadTicket
    Inherits CaltaVik.DataForm

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(160, 16)
        Me.Label49.TabIndex = 69
        Me.Label49.Text = "TAX:"
        Me.fpfare_DFare.BackColor = System.Drawing.Color.LightYellow
        Me.fpfare_DFare.CustomFormat = "#####,####0.#0"
        Me.fpfare_DFare.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FareView, "fpfare_DFare"))
        Me.fpfare_DFare.DataType = GetType(Decimal)
        Me.fpfare_DFare.Enabled = False
        Me.fpfare_DFare.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fpfare_DFare.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.fpfare_DFare.Location = New System.Drawing.Point(120, 144)
        Me.fpfare_DFare.Name = "fpfare_DFare"
        Me.fpfare_DFare.TabIndex = 68
        Me.fpfare_DFare.Tag = "INPUT"
        Me.fpfare_DFare.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label48.Location = New System.Drawing.Point(8, 147)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(160, 16)
        Me.Label48.TabIndex = 67
        Me.Label48.Text = "Kedv. csökentett ár:"
        Me.fpfare_BaseFare.BackColor = System.Drawing.Color.LightYellow
        Me.fpfare_BaseFare.CustomFormat = "#####,####0.#0"
        Me.fpfare_BaseFare.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FareView, "fpfare_BaseFare"))
        Me.fpfare_BaseFare.DataType = GetType(Decimal)
        Me.fpfare_BaseFare.Enabled = False
        Me.ErrorProvider.SetError(Me.fpfare_BaseFare, "jjj")
        Me.fpfare_BaseFare.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fpfare_BaseFare.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.ErrorProvider.SetIconAlignment(Me.fpfare_BaseFare, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.fpfare_BaseFare.Location = New System.Drawing.Point(120, 120)
        Me.fpfare_BaseFare.Name = "fpfare_BaseFare"
        Me.fpfare_BaseFare.TabIndex = 66
        Me.fpfare_BaseFare.Tag = "INPUT"
        Me.fpfare_BaseFare.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label47.Location = New System.Drawing.Point(8, 123)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(160, 16)
        Me.Label47.TabIndex = 65
        Me.Label47.Text = "Alapár:"
        Me.fpfare_Type.BackColor = System.Drawing.Color.LightYellow
        Me.fpfare_Type.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.FareView, "fpfare_Type"))
        Me.fpfare_Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.fpfare_Type.Enabled = False
        Me.fpfare_Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ErrorProvider.SetIconAlignment(Me.fpfare_Type, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.fpfare_Type.Location = New System.Drawing.Point(376, 120)
        Me.fpfare_Type.Name = "fpfare_Type"
        Me.fpfare_Type.Size = New System.Drawing.Size(104, 21)
        Me.fpfare_Type.TabIndex = 63
        Me.fpfare_Type.Tag = "INPUT"
        Me.ModifyFareBTN.Enabled = False
        Me.ModifyFareBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ModifyFareBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ModifyFareBTN.ImageIndex = 1
        Me.ModifyFareBTN.ImageList = Me.ImageList
        Me.ModifyFareBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ModifyFareBTN.Location = New System.Drawing.Point(472, 200)
        Me.ModifyFareBTN.Name = "ModifyFareBTN"
        Me.ModifyFareBTN.Size = New System.Drawing.Size(88, 24)
        Me.ModifyFareBTN.TabIndex = 59
        Me.ModifyFareBTN.Tag = ""
        Me.ModifyFareBTN.Text = "     Módosítás"
        Me.AddNewFareBTN.Enabled = False
        Me.AddNewFareBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AddNewFareBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AddNewFareBTN.ImageIndex = 0
        Me.AddNewFareBTN.ImageList = Me.ImageList
        Me.AddNewFareBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AddNewFareBTN.Location = New System.Drawing.Point(376, 200)
        Me.AddNewFareBTN.Name = "AddNewFareBTN"
        Me.AddNewFareBTN.Size = New System.Drawing.Size(88, 24)
        Me.AddNewFareBTN.TabIndex = 58
        Me.AddNewFareBTN.Tag = ""
        Me.AddNewFareBTN.Text = "     Hozzáadás"
        Me.SaveFareBTN.Enabled = False
        Me.SaveFareBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SaveFareBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SaveFareBTN.ImageIndex = 3
        Me.SaveFareBTN.ImageList = Me.ImageList
        Me.SaveFareBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SaveFareBTN.Location = New System.Drawing.Point(376, 232)
        Me.SaveFareBTN.Name = "SaveFareBTN"
        Me.SaveFareBTN.Size = New System.Drawing.Size(88, 24)
        Me.SaveFareBTN.TabIndex = 60
        Me.SaveFareBTN.Tag = ""
        Me.SaveFareBTN.Text = "    Mentés"
        Me.SaveFareBTN.Visible = False
        Me.Label45.Location = New System.Drawing.Point(264, 123)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(160, 16)
        Me.Label45.TabIndex = 1
        Me.Label45.Text = "Utastípus:"
        Me.FareGrid.BackColor = System.Drawing.Color.LightYellow
        Me.FareGrid.CaptionVisible = False
        Me.FareGrid.DataMember = ""
        Me.FareGrid.DataSource = Me.FareView
        Me.FareGrid.Dock = System.Windows.Forms.DockStyle.Top
        Me.FareGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.FareGrid.Location = New System.Drawing.Point(0, 0)
        Me.FareGrid.Name = "FareGrid"
        Me.FareGrid.ReadOnly = True
        Me.FareGrid.RowHeaderWidth = 15
        Me.FareGrid.Size = New System.Drawing.Size(568, 112)
        Me.FareGrid.TabIndex = 0
        Me.FareGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle4})
        Me.FareGrid.Tag = "CONTROL"
        Me.DataGridTableStyle4.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridTableStyle4.DataGrid = Me.FareGrid
        Me.DataGridTableStyle4.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn11, Me.DataGridTextBoxColumn12, Me.DataGridTextBoxColumn14, Me.DataGridTextBoxColumn15, Me.DataGridTextBoxColumn16, Me.DataGridTextBoxColumn17, Me.DataGridTextBoxColumn13})
        Me.DataGridTableStyle4.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle4.MappingName = "istFapadTicketFare"
        Me.DataGridTableStyle4.ReadOnly = True
        Me.DataGridTableStyle4.RowHeaderWidth = 15
        Me.DataGridTextBoxColumn11.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn11.Format = ""
        Me.DataGridTextBoxColumn11.FormatInfo = Nothing
        Me.DataGridTextBoxColumn11.HeaderText = "Utas"
        Me.DataGridTextBoxColumn11.MappingName = "fpfare_Type"
        Me.DataGridTextBoxColumn11.Width = 30
        Me.DataGridTextBoxColumn12.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn12.Format = ""
        Me.DataGridTextBoxColumn12.FormatInfo = Nothing
        Me.DataGridTextBoxColumn12.HeaderText = "Személyek"
        Me.DataGridTextBoxColumn12.MappingName = "fpfare_Num"
        Me.DataGridTextBoxColumn12.Width = 50
        Me.DataGridTextBoxColumn14.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn14.Format = "#####,####0.#0"
        Me.DataGridTextBoxColumn14.FormatInfo = Nothing
        Me.DataGridTextBoxColumn14.HeaderText = "Alapár ."
        Me.DataGridTextBoxColumn14.MappingName = "fpfare_BaseFare"
        Me.DataGridTextBoxColumn14.Width = 90
        Me.DataGridTextBoxColumn15.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn15.Format = "#####,####0.#0"
        Me.DataGridTextBoxColumn15.FormatInfo = Nothing
        Me.DataGridTextBoxColumn15.HeaderText = "Kedv. csökk. ."
        Me.DataGridTextBoxColumn15.MappingName = "fpfare_DFare"
        Me.DataGridTextBoxColumn15.Width = 90
        Me.DataGridTextBoxColumn16.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn16.Format = "#####,####0.#0"
        Me.DataGridTextBoxColumn16.FormatInfo = Nothing
        Me.DataGridTextBoxColumn16.HeaderText = "TAX ."
        Me.DataGridTextBoxColumn16.MappingName = "fpfare_Tax"
        Me.DataGridTextBoxColumn16.Width = 90
        Me.DataGridTextBoxColumn17.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn17.Format = "#####,####0.#0"
        Me.DataGridTextBoxColumn17.FormatInfo = Nothing
        Me.DataGridTextBoxColumn17.HeaderText = "Szolg. díj ."
        Me.DataGridTextBoxColumn17.MappingName = "fpfare_ServiceFee"
        Me.DataGridTextBoxColumn17.Width = 90
        Me.DataGridTextBoxColumn13.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn13.Format = "#####,####0.#0"
        Me.DataGridTextBoxColumn13.FormatInfo = Nothing
        Me.DataGridTextBoxColumn13.HeaderText = "Totál ."
        Me.DataGridTextBoxColumn13.MappingName = "fpfare_Total"
        Me.DataGridTextBoxColumn13.Width = 90
        Me.DeleteFareBTN.Enabled = False
        Me.DeleteFareBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DeleteFareBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeleteFareBTN.ImageIndex = 2
        Me.DeleteFareBTN.ImageList = Me.ImageList
        Me.DeleteFareBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DeleteFareBTN.Location = New System.Drawing.Point(472, 232)
        Me.DeleteFareBTN.Name = "DeleteFareBTN"
        Me.DeleteFareBTN.Size = New System.Drawing.Size(88, 24)
        Me.DeleteFareBTN.TabIndex = 61
        Me.DeleteFareBTN.Tag = ""
        Me.DeleteFareBTN.Text = "    Törlés"
        Me.CancelFareBTN.Enabled = False
        Me.CancelFareBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelFareBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CancelFareBTN.ImageIndex = 4
        Me.CancelFareBTN.ImageList = Me.ImageList
        Me.CancelFareBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CancelFareBTN.Location = New System.Drawing.Point(472, 232)
        Me.CancelFareBTN.Name = "CancelFareBTN"
        Me.CancelFareBTN.Size = New System.Drawing.Size(88, 24)
        Me.CancelFareBTN.TabIndex = 62
        Me.CancelFareBTN.Tag = ""
        Me.CancelFareBTN.Text = "    Mégse"
        Me.CancelFareBTN.Visible = False
        Me.fpfare_Num.BackColor = System.Drawing.Color.LightYellow
        Me.fpfare_Num.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FareView, "fpfare_Num"))
        Me.fpfare_Num.Enabled = False
        Me.fpfare_Num.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fpfare_Num.Location = New System.Drawing.Point(376, 144)
        Me.fpfare_Num.MaxLength = 200
        Me.fpfare_Num.Name = "fpfare_Num"
        Me.fpfare_Num.Size = New System.Drawing.Size(32, 20)
        Me.fpfare_Num.TabIndex = 38
        Me.fpfare_Num.Tag = ""
        Me.fpfare_Num.Text = "fpfare_Num"
        Me.fpfare_Num.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label46.Location = New System.Drawing.Point(264, 147)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(160, 16)
        Me.Label46.TabIndex = 64
        Me.Label46.Text = "Személyek száma:"
        Me.Label51.Location = New System.Drawing.Point(8, 195)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(160, 16)
        Me.Label51.TabIndex = 74
        Me.Label51.Text = "Szolgáltatási díj:"
        Me.SegmentTabPage.Controls.Add(Me.fpseg_ArrivalTerminal)
        Me.SegmentTabPage.Controls.Add(Me.fpseg_DepartureTerminal)
        Me.SegmentTabPage.Controls.Add(Me.fpseg_arrivalairport_UniId)
        Me.SegmentTabPage.Controls.Add(Me.fpseg_departureairport_UniId)
        Me.SegmentTabPage.Controls.Add(Me.fpseg_ArrivalAirport)
        Me.SegmentTabPage.Controls.Add(Me.fpseg_DepartureAirport)
        Me.SegmentTabPage.Controls.Add(Me.fpseg_Plane)
        Me.SegmentTabPage.Controls.Add(Me.Label38)
        Me.SegmentTabPage.Controls.Add(Me.Label32)
        Me.SegmentTabPage.Controls.Add(Me.fpseg_Date)
        Me.SegmentTabPage.Controls.Add(Me.Label31)
        Me.SegmentTabPage.Controls.Add(Me.fpseg_airline_UniId)
        Me.SegmentTabPage.Controls.Add(Me.ModifyBTN)
        Me.SegmentTabPage.Controls.Add(Me.AddNewBTN)
        Me.SegmentTabPage.Controls.Add(Me.SaveBTN)
        Me.SegmentTabPage.Controls.Add(Me.fpseg_Class)
        Me.SegmentTabPage.Controls.Add(Me.SegmentsGrid)
        Me.SegmentTabPage.Controls.Add(Me.Label33)
        Me.SegmentTabPage.Controls.Add(Me.Label34)
        Me.SegmentTabPage.Controls.Add(Me.Label40)
        Me.SegmentTabPage.Controls.Add(Me.DeleteBTN)
        Me.SegmentTabPage.Controls.Add(Me.CancelBTN)
        Me.SegmentTabPage.Location = New System.Drawing.Point(4, 22)
        Me.SegmentTabPage.Name = "SegmentTabPage"
        Me.SegmentTabPage.Size = New System.Drawing.Size(568, 262)
        Me.SegmentTabPage.TabIndex = 4
        Me.SegmentTabPage.Text = "Szegmensek"
        Me.fpseg_ArrivalTerminal.BackColor = System.Drawing.Color.LightYellow
        Me.fpseg_ArrivalTerminal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegmentView, "fpseg_ArrivalTerminal"))
        Me.fpseg_ArrivalTerminal.Enabled = False
        Me.fpseg_ArrivalTerminal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fpseg_ArrivalTerminal.Location = New System.Drawing.Point(488, 136)
        Me.fpseg_ArrivalTerminal.MaxLength = 10
        Me.fpseg_ArrivalTerminal.Name = "fpseg_ArrivalTerminal"
        Me.fpseg_ArrivalTerminal.Size = New System.Drawing.Size(72, 20)
        Me.fpseg_ArrivalTerminal.TabIndex = 63
        Me.fpseg_ArrivalTerminal.Tag = "INPUT"
        Me.fpseg_ArrivalTerminal.Text = "fpseg_ArrivalTerminal"
        Me.SegmentView.Table = Me.FapadTicketDS1.istFapadTicketSegment
        Me.fpseg_DepartureTerminal.BackColor = System.Drawing.Color.LightYellow
        Me.fpseg_DepartureTerminal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegmentView, "fpseg_DepartureTerminal"))
        Me.fpseg_DepartureTerminal.Enabled = False
        Me.fpseg_DepartureTerminal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fpseg_DepartureTerminal.Location = New System.Drawing.Point(488, 112)
        Me.fpseg_DepartureTerminal.MaxLength = 10
        Me.fpseg_DepartureTerminal.Name = "fpseg_DepartureTerminal"
        Me.fpseg_DepartureTerminal.Size = New System.Drawing.Size(72, 20)
        Me.fpseg_DepartureTerminal.TabIndex = 62
        Me.fpseg_DepartureTerminal.Tag = "INPUT"
        Me.fpseg_DepartureTerminal.Text = "fpseg_DepartureTerminal"
        Me.fpseg_arrivalairport_UniId.BackColor = System.Drawing.Color.LightYellow
        Me.fpseg_arrivalairport_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.SegmentView, "fpseg_arrivalairport_UniId"))
        Me.fpseg_arrivalairport_UniId.DataSource = Me.ArrivalAirportView
        Me.fpseg_arrivalairport_UniId.DisplayMember = "airport_Code"
        Me.fpseg_arrivalairport_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.fpseg_arrivalairport_UniId.Enabled = False
        Me.ErrorProvider.SetError(Me.fpseg_arrivalairport_UniId, "jjj")
        Me.fpseg_arrivalairport_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ErrorProvider.SetIconPadding(Me.fpseg_arrivalairport_UniId, -75)
        Me.fpseg_arrivalairport_UniId.Location = New System.Drawing.Point(120, 136)
        Me.fpseg_arrivalairport_UniId.Name = "fpseg_arrivalairport_UniId"
        Me.fpseg_arrivalairport_UniId.Size = New System.Drawing.Size(56, 21)
        Me.fpseg_arrivalairport_UniId.TabIndex = 38
        Me.fpseg_arrivalairport_UniId.Tag = "INPUT"
        Me.fpseg_arrivalairport_UniId.ValueMember = "airport_UniId"
        Me.ArrivalAirportView.Sort = "airport_Code"
        Me.ArrivalAirportView.Table = Me.FapadTicketDS1.istAirport
        Me.fpseg_departureairport_UniId.BackColor = System.Drawing.Color.LightYellow
        Me.fpseg_departureairport_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.SegmentView, "fpseg_departureairport_UniId"))
        Me.fpseg_departureairport_UniId.DataSource = Me.DepartureAirportView
        Me.fpseg_departureairport_UniId.DisplayMember = "airport_Code"
        Me.fpseg_departureairport_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.fpseg_departureairport_UniId.Enabled = False
        Me.ErrorProvider.SetError(Me.fpseg_departureairport_UniId, "jjj")
        Me.fpseg_departureairport_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ErrorProvider.SetIconPadding(Me.fpseg_departureairport_UniId, -75)
        Me.fpseg_departureairport_UniId.Location = New System.Drawing.Point(120, 112)
        Me.fpseg_departureairport_UniId.Name = "fpseg_departureairport_UniId"
        Me.fpseg_departureairport_UniId.Size = New System.Drawing.Size(56, 21)
        Me.fpseg_departureairport_UniId.TabIndex = 36
        Me.fpseg_departureairport_UniId.Tag = "INPUT"
        Me.fpseg_departureairport_UniId.ValueMember = "airport_UniId"
        Me.DepartureAirportView.Sort = "airport_Code"
        Me.DepartureAirportView.Table = Me.FapadTicketDS1.istAirport
        Me.fpseg_ArrivalAirport.BackColor = System.Drawing.Color.LightYellow
        Me.fpseg_ArrivalAirport.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.SegmentView, "fpseg_arrivalairport_UniId"))
        Me.fpseg_ArrivalAirport.DataSource = Me.ArrivalAirportView
        Me.fpseg_ArrivalAirport.DisplayMember = "airport_Name"
        Me.fpseg_ArrivalAirport.Enabled = False
        Me.fpseg_ArrivalAirport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fpseg_ArrivalAirport.Location = New System.Drawing.Point(176, 136)
        Me.fpseg_ArrivalAirport.Name = "fpseg_ArrivalAirport"
        Me.fpseg_ArrivalAirport.Size = New System.Drawing.Size(312, 21)
        Me.fpseg_ArrivalAirport.TabIndex = 39
        Me.fpseg_ArrivalAirport.Tag = "INPUT"
        Me.fpseg_ArrivalAirport.ValueMember = "airport_UniId"
        Me.fpseg_DepartureAirport.BackColor = System.Drawing.Color.LightYellow
        Me.fpseg_DepartureAirport.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.SegmentView, "fpseg_departureairport_UniId"))
        Me.fpseg_DepartureAirport.DataSource = Me.DepartureAirportView
        Me.fpseg_DepartureAirport.DisplayMember = "airport_Name"
        Me.fpseg_DepartureAirport.Enabled = False
        Me.fpseg_DepartureAirport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fpseg_DepartureAirport.Location = New System.Drawing.Point(176, 112)
        Me.fpseg_DepartureAirport.Name = "fpseg_DepartureAirport"
        Me.fpseg_DepartureAirport.Size = New System.Drawing.Size(312, 21)
        Me.fpseg_DepartureAirport.TabIndex = 37
        Me.fpseg_DepartureAirport.Tag = "INPUT"
        Me.fpseg_DepartureAirport.ValueMember = "airport_UniId"
        Me.fpseg_Plane.BackColor = System.Drawing.Color.LightYellow
        Me.fpseg_Plane.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegmentView, "fpseg_Plane"))
        Me.fpseg_Plane.Enabled = False
        Me.fpseg_Plane.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fpseg_Plane.Location = New System.Drawing.Point(456, 160)
        Me.fpseg_Plane.MaxLength = 20
        Me.fpseg_Plane.Name = "fpseg_Plane"
        Me.fpseg_Plane.Size = New System.Drawing.Size(104, 20)
        Me.fpseg_Plane.TabIndex = 44
        Me.fpseg_Plane.Tag = "INPUT"
        Me.fpseg_Plane.Text = "fpseg_Plane"
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(360, 160)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(100, 16)
        Me.Label38.TabIndex = 61
        Me.Label38.Text = "Géptípus:"
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(8, 136)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(100, 16)
        Me.Label32.TabIndex = 55
        Me.Label32.Text = "Érkezés:"
        Me.fpseg_Date.BackColor = System.Drawing.Color.LightYellow
        Me.fpseg_Date.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.fpseg_Date.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SegmentView, "fpseg_Date"))
        Me.fpseg_Date.Enabled = False
        Me.ErrorProvider.SetError(Me.fpseg_Date, "jjj")
        Me.fpseg_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fpseg_Date.FormatType = C1.Win.C1Input.FormatTypeEnum.LongDateShortTime
        Me.ErrorProvider.SetIconPadding(Me.fpseg_Date, -163)
        Me.fpseg_Date.Location = New System.Drawing.Point(120, 184)
        Me.fpseg_Date.Name = "fpseg_Date"
        Me.fpseg_Date.Size = New System.Drawing.Size(144, 20)
        Me.fpseg_Date.TabIndex = 41
        Me.fpseg_Date.Tag = "INPUT"
        Me.fpseg_Date.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(8, 184)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(100, 16)
        Me.Label31.TabIndex = 53
        Me.Label31.Text = "Indulás időpontja:"
        Me.fpseg_airline_UniId.BackColor = System.Drawing.Color.LightYellow
        Me.fpseg_airline_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.SegmentView, "fpseg_airline_UniId"))
        Me.fpseg_airline_UniId.DataSource = Me.SegmentAirlineView
        Me.fpseg_airline_UniId.DisplayMember = "airline_Name"
        Me.fpseg_airline_UniId.Enabled = False
        Me.ErrorProvider.SetError(Me.fpseg_airline_UniId, "jjj")
        Me.fpseg_airline_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconPadding(Me.fpseg_airline_UniId, -252)
        Me.fpseg_airline_UniId.ItemHeight = 13
        Me.fpseg_airline_UniId.Location = New System.Drawing.Point(120, 160)
        Me.fpseg_airline_UniId.Name = "fpseg_airline_UniId"
        Me.fpseg_airline_UniId.Size = New System.Drawing.Size(232, 21)
        Me.fpseg_airline_UniId.TabIndex = 40
        Me.fpseg_airline_UniId.Tag = "INPUT"
        Me.fpseg_airline_UniId.ValueMember = "airline_UniId"
        Me.SegmentAirlineView.Table = Me.FapadTicketDS1.istAirline
        Me.ModifyBTN.Enabled = False
        Me.ModifyBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ModifyBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ModifyBTN.ImageIndex = 1
        Me.ModifyBTN.ImageList = Me.ImageList
        Me.ModifyBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ModifyBTN.Location = New System.Drawing.Point(472, 200)
        Me.ModifyBTN.Name = "ModifyBTN"
        Me.ModifyBTN.Size = New System.Drawing.Size(88, 24)
        Me.ModifyBTN.TabIndex = 49
        Me.ModifyBTN.Tag = ""
        Me.ModifyBTN.Text = "     Módosítás"
        Me.AddNewBTN.Enabled = False
        Me.AddNewBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AddNewBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AddNewBTN.ImageIndex = 0
        Me.AddNewBTN.ImageList = Me.ImageList
        Me.AddNewBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AddNewBTN.Location = New System.Drawing.Point(376, 200)
        Me.AddNewBTN.Name = "AddNewBTN"
        Me.AddNewBTN.Size = New System.Drawing.Size(88, 24)
        Me.AddNewBTN.TabIndex = 48
        Me.AddNewBTN.Tag = ""
        Me.AddNewBTN.Text = "     Hozzáadás"
        Me.SaveBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SaveBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SaveBTN.ImageIndex = 3
        Me.SaveBTN.ImageList = Me.ImageList
        Me.SaveBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SaveBTN.Location = New System.Drawing.Point(376, 232)
        Me.SaveBTN.Name = "SaveBTN"
        Me.SaveBTN.Size = New System.Drawing.Size(88, 24)
        Me.SaveBTN.TabIndex = 50
        Me.SaveBTN.Tag = ""
        Me.SaveBTN.Text = "    Mentés"
        Me.SaveBTN.Visible = False
        Me.fpseg_Class.BackColor = System.Drawing.Color.LightYellow
        Me.fpseg_Class.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.fpseg_Class.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegmentView, "fpseg_Class"))
        Me.fpseg_Class.Enabled = False
        Me.ErrorProvider.SetError(Me.fpseg_Class, "jjj")
        Me.fpseg_Class.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconPadding(Me.fpseg_Class, -51)
        Me.fpseg_Class.Location = New System.Drawing.Point(120, 208)
        Me.fpseg_Class.MaxLength = 1
        Me.fpseg_Class.Name = "fpseg_Class"
        Me.fpseg_Class.Size = New System.Drawing.Size(32, 20)
        Me.fpseg_Class.TabIndex = 42
        Me.fpseg_Class.Tag = "INPUT"
        Me.fpseg_Class.Text = "TEXTBOX1"
        Me.SegmentsGrid.AllowNavigation = False
        Me.SegmentsGrid.AllowSorting = False
        Me.SegmentsGrid.BackColor = System.Drawing.Color.LightYellow
        Me.SegmentsGrid.CaptionText = "Szakaszok"
        Me.SegmentsGrid.CaptionVisible = False
        Me.SegmentsGrid.DataMember = ""
        Me.SegmentsGrid.DataSource = Me.SegmentView
        Me.SegmentsGrid.Dock = System.Windows.Forms.DockStyle.Top
        Me.SegmentsGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.SegmentsGrid.Location = New System.Drawing.Point(0, 0)
        Me.SegmentsGrid.Name = "SegmentsGrid"
        Me.SegmentsGrid.ReadOnly = True
        Me.SegmentsGrid.RowHeaderWidth = 15
        Me.SegmentsGrid.Size = New System.Drawing.Size(568, 112)
        Me.SegmentsGrid.TabIndex = 35
        Me.SegmentsGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle2})
        Me.SegmentsGrid.Tag = "CONTROL"
        Me.DataGridTableStyle2.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridTableStyle2.DataGrid = Me.SegmentsGrid
        Me.DataGridTableStyle2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn5, Me.DataGridTextBoxColumn6, Me.DataGridTextBoxColumn7, Me.DataGridTextBoxColumn8})
        Me.DataGridTableStyle2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle2.MappingName = "istFapadTicketSegment"
        Me.DataGridTableStyle2.ReadOnly = True
        Me.DataGridTableStyle2.RowHeaderWidth = 15
        Me.DataGridTextBoxColumn5.Format = ""
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.HeaderText = "Időpont"
        Me.DataGridTextBoxColumn5.MappingName = "fpseg_Date"
        Me.DataGridTextBoxColumn5.Width = 101
        Me.DataGridTextBoxColumn6.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn6.Format = ""
        Me.DataGridTextBoxColumn6.FormatInfo = Nothing
        Me.DataGridTextBoxColumn6.HeaderText = "Indulás"
        Me.DataGridTextBoxColumn6.MappingName = "departureairport_Code"
        Me.DataGridTextBoxColumn6.Width = 50
        Me.DataGridTextBoxColumn7.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn7.Format = ""
        Me.DataGridTextBoxColumn7.FormatInfo = Nothing
        Me.DataGridTextBoxColumn7.HeaderText = "Érkezés"
        Me.DataGridTextBoxColumn7.MappingName = "arrivalairport_Code"
        Me.DataGridTextBoxColumn7.Width = 50
        Me.DataGridTextBoxColumn8.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn8.Format = ""
        Me.DataGridTextBoxColumn8.FormatInfo = Nothing
        Me.DataGridTextBoxColumn8.HeaderText = "Oszt."
        Me.DataGridTextBoxColumn8.MappingName = "fpseg_Class"
        Me.DataGridTextBoxColumn8.Width = 35
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(8, 112)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(96, 16)
        Me.Label33.TabIndex = 54
        Me.Label33.Text = "Indulás:"
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(8, 208)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(100, 16)
        Me.Label34.TabIndex = 56
        Me.Label34.Text = "Osztály:"
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(8, 160)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(100, 16)
        Me.Label40.TabIndex = 58
        Me.Label40.Text = "Légitársaság:"
        Me.DeleteBTN.Enabled = False
        Me.DeleteBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DeleteBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeleteBTN.ImageIndex = 2
        Me.DeleteBTN.ImageList = Me.ImageList
        Me.DeleteBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DeleteBTN.Location = New System.Drawing.Point(472, 232)
        Me.DeleteBTN.Name = "DeleteBTN"
        Me.DeleteBTN.Size = New System.Drawing.Size(88, 24)
        Me.DeleteBTN.TabIndex = 51
        Me.DeleteBTN.Tag = ""
        Me.DeleteBTN.Text = "    Törlés"
        Me.CancelBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CancelBTN.ImageIndex = 4
        Me.CancelBTN.ImageList = Me.ImageList
        Me.CancelBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CancelBTN.Location = New System.Drawing.Point(472, 232)
        Me.CancelBTN.Name = "CancelBTN"
        Me.CancelBTN.Size = New System.Drawing.Size(88, 24)
        Me.CancelBTN.TabIndex = 52
        Me.CancelBTN.Tag = ""
        Me.CancelBTN.Text = "    Mégse"
        Me.CancelBTN.Visible = False
        Me.DataGrid1.AllowNavigation = False
        Me.DataGrid1.AllowSorting = False
        Me.DataGrid1.CaptionVisible = False
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.DataSource = Me.ParentView
        Me.DataGrid1.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(0, 0)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.RowHeaderWidth = 15
        Me.DataGrid1.Size = New System.Drawing.Size(594, 96)
        Me.DataGrid1.TabIndex = 37
        ' Named before it is added: two unnamed styles in one grid collide.
        Me.DataGridTableStyle5.MappingName = "isvFapadTicket"
        Me.DataGrid1.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1, Me.DataGridTableStyle5})
        Me.DataGrid1.Tag = "CONTROL"
        Me.DataGridTableStyle1.AllowSorting = False
        Me.DataGridTableStyle1.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridTableStyle1.DataGrid = Me.DataGrid1
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn4, Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn3})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = ""
        Me.DataGridTableStyle1.ReadOnly = True
        Me.DataGridTableStyle1.RowHeaderWidth = 15
        Me.DataGridTextBoxColumn4.Format = ""
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = "Dátum"
        Me.DataGridTextBoxColumn4.MappingName = "fp_BookDate"
    End Sub

End Class
