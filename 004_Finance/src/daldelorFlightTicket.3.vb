#Region "Imports"

Imports Base.BL
Imports Base.DL

Imports Finance.FOL.Win.BL
Imports System
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports system.Resources
Imports C1.Win.C1Input
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CaltaVik
Imports System.Globalization

#End Region

Partial Public Class daldelorFlightTicket
    Inherits CaltaVik.DataForm

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()

        Me.SegmentsTabPage.Controls.Add(Me.ftseg_FlightNo)
        Me.SegmentsTabPage.Controls.Add(Me.Label37)
        Me.SegmentsTabPage.Controls.Add(Me.ftseg_FareBase)
        Me.SegmentsTabPage.Controls.Add(Me.Label36)
        Me.SegmentsTabPage.Controls.Add(Me.Label32)
        Me.SegmentsTabPage.Controls.Add(Me.ftseg_DepartureDate)
        Me.SegmentsTabPage.Controls.Add(Me.Label1)
        Me.SegmentsTabPage.Controls.Add(Me.ftseg_AirlineQUALARA)
        Me.SegmentsTabPage.Controls.Add(Me.ModifyBTN)
        Me.SegmentsTabPage.Controls.Add(Me.AddNewBTN)
        Me.SegmentsTabPage.Controls.Add(Me.SaveBTN)
        Me.SegmentsTabPage.Controls.Add(Me.ftseg_FlyTime)
        Me.SegmentsTabPage.Controls.Add(Me.ftseg_Class)
        Me.SegmentsTabPage.Controls.Add(Me.SegmentsGrid)
        Me.SegmentsTabPage.Controls.Add(Me.DeleteBTN)
        Me.SegmentsTabPage.Controls.Add(Me.Label24)
        Me.SegmentsTabPage.Controls.Add(Me.Label33)
        Me.SegmentsTabPage.Controls.Add(Me.Label34)
        Me.SegmentsTabPage.Controls.Add(Me.Label35)
        Me.SegmentsTabPage.Controls.Add(Me.CancelBTN)
        Me.SegmentsTabPage.Location = New System.Drawing.Point(4, 22)
        Me.SegmentsTabPage.Name = "SegmentsTabPage"
        Me.SegmentsTabPage.Size = New System.Drawing.Size(570, 422)
        Me.SegmentsTabPage.TabIndex = 2
        Me.SegmentsTabPage.Tag = ""
        Me.SegmentsTabPage.Text = "Szakaszok"
        '
        'ftseg_ArrivalCode
        '
        Me.ftseg_ArrivalCode.BackColor = System.Drawing.Color.LightYellow
        Me.ftseg_ArrivalCode.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.FlightTicketSegmentsView, "ftseg_arrivalairport_UniId"))
        Me.ftseg_ArrivalCode.DataSource = Me.AirportViewArrival
        Me.ftseg_ArrivalCode.DisplayMember = "airport_Code"
        Me.ftseg_ArrivalCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ftseg_ArrivalCode.Enabled = False
        Me.ErrorProvider.SetError(Me.ftseg_ArrivalCode, "jjj")
        Me.ftseg_ArrivalCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ErrorProvider.SetIconPadding(Me.ftseg_ArrivalCode, -75)
        Me.ftseg_ArrivalCode.Location = New System.Drawing.Point(120, 224)
        Me.ftseg_ArrivalCode.Name = "ftseg_ArrivalCode"
        Me.ftseg_ArrivalCode.Size = New System.Drawing.Size(56, 21)
        Me.ftseg_ArrivalCode.TabIndex = 3
        Me.ftseg_ArrivalCode.Tag = "INPUT"
        Me.ftseg_ArrivalCode.ValueMember = "airport_UniId"
        '
        'FlightTicketSegmentsView
        '
        Me.FlightTicketSegmentsView.Table = Me.FlightTicketDS1.istFlightTicketSegments
        '
        'AirportViewArrival
        '
        Me.AirportViewArrival.Table = Me.FlightTicketDS1.istAirport
        '
        'ftseg_DepartureCode
        '
        Me.ftseg_DepartureCode.BackColor = System.Drawing.Color.LightYellow
        Me.ftseg_DepartureCode.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.FlightTicketSegmentsView, "ftseg_departureairport_UniId"))
        Me.ftseg_DepartureCode.DataSource = Me.AirportViewDeparture
        Me.ftseg_DepartureCode.DisplayMember = "airport_Code"
        Me.ftseg_DepartureCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ftseg_DepartureCode.Enabled = False
        Me.ErrorProvider.SetError(Me.ftseg_DepartureCode, "jjj")
        Me.ftseg_DepartureCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ErrorProvider.SetIconPadding(Me.ftseg_DepartureCode, -75)
        Me.ftseg_DepartureCode.Location = New System.Drawing.Point(120, 200)
        Me.ftseg_DepartureCode.Name = "ftseg_DepartureCode"
        Me.ftseg_DepartureCode.Size = New System.Drawing.Size(56, 21)
        Me.ftseg_DepartureCode.TabIndex = 1
        Me.ftseg_DepartureCode.Tag = "INPUT"
        Me.ftseg_DepartureCode.ValueMember = "airport_UniId"
        '
        'AirportViewDeparture
        '
        Me.AirportViewDeparture.Table = Me.FlightTicketDS1.istAirport
        '
        'ftseg_Arrival
        '
        Me.ftseg_Arrival.BackColor = System.Drawing.Color.LightYellow
        Me.ftseg_Arrival.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.FlightTicketSegmentsView, "ftseg_arrivalairport_UniId"))
        Me.ftseg_Arrival.DataSource = Me.AirportViewArrival
        Me.ftseg_Arrival.DisplayMember = "airport_Name"
        Me.ftseg_Arrival.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ftseg_Arrival.Enabled = False
        Me.ftseg_Arrival.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ftseg_Arrival.Location = New System.Drawing.Point(176, 224)
        Me.ftseg_Arrival.Name = "ftseg_Arrival"
        Me.ftseg_Arrival.Size = New System.Drawing.Size(384, 21)
        Me.ftseg_Arrival.TabIndex = 4
        Me.ftseg_Arrival.Tag = "INPUT"
        Me.ftseg_Arrival.ValueMember = "airport_UniId"
        '
        'ftseg_Departure
        '
        Me.ftseg_Departure.BackColor = System.Drawing.Color.LightYellow
        Me.ftseg_Departure.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.FlightTicketSegmentsView, "ftseg_departureairport_UniId"))
        Me.ftseg_Departure.DataSource = Me.AirportViewDeparture
        Me.ftseg_Departure.DisplayMember = "airport_Name"
        Me.ftseg_Departure.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ftseg_Departure.Enabled = False
        Me.ftseg_Departure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ftseg_Departure.Location = New System.Drawing.Point(176, 200)
        Me.ftseg_Departure.Name = "ftseg_Departure"
        Me.ftseg_Departure.Size = New System.Drawing.Size(384, 21)
        Me.ftseg_Departure.TabIndex = 2
        Me.ftseg_Departure.Tag = "INPUT"
        Me.ftseg_Departure.ValueMember = "airport_UniId"
        '
        'ftseg_Baggage
        '
        Me.ftseg_Baggage.BackColor = System.Drawing.Color.LightYellow
        Me.ftseg_Baggage.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FlightTicketSegmentsView, "ftseg_Baggage"))
        Me.ftseg_Baggage.Enabled = False
        Me.ftseg_Baggage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ftseg_Baggage.Location = New System.Drawing.Point(456, 296)
        Me.ftseg_Baggage.MaxLength = 5
        Me.ftseg_Baggage.Name = "ftseg_Baggage"
        Me.ftseg_Baggage.Size = New System.Drawing.Size(104, 20)
        Me.ftseg_Baggage.TabIndex = 12
        Me.ftseg_Baggage.Tag = "INPUT"
        Me.ftseg_Baggage.Text = "ftseg_Baggage"
        '
        'Label39
        '
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(376, 299)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(100, 16)
        Me.Label39.TabIndex = 34
        Me.Label39.Text = "Poggyász:"
        '
        'ftseg_Aircraft
        '
        Me.ftseg_Aircraft.BackColor = System.Drawing.Color.LightYellow
        Me.ftseg_Aircraft.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ftseg_Aircraft.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FlightTicketSegmentsView, "ftseg_Aircraft"))
        Me.ftseg_Aircraft.Enabled = False
        Me.ftseg_Aircraft.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ftseg_Aircraft.Location = New System.Drawing.Point(120, 344)
        Me.ftseg_Aircraft.MaxLength = 5
        Me.ftseg_Aircraft.Name = "ftseg_Aircraft"
        Me.ftseg_Aircraft.Size = New System.Drawing.Size(104, 20)
        Me.ftseg_Aircraft.TabIndex = 9
        Me.ftseg_Aircraft.Tag = "INPUT"
        Me.ftseg_Aircraft.Text = "FTSEG_AIRCRAFT"
        '
        'Label38
        '
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(8, 347)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(100, 16)
        Me.Label38.TabIndex = 32
        Me.Label38.Text = "Géptípus:"
        '
        'ftseg_FlightNo
        '
        Me.ftseg_FlightNo.BackColor = System.Drawing.Color.LightYellow
        Me.ftseg_FlightNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FlightTicketSegmentsView, "ftseg_FlightNo"))
        Me.ftseg_FlightNo.Enabled = False
        Me.ftseg_FlightNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ftseg_FlightNo.Location = New System.Drawing.Point(456, 272)
        Me.ftseg_FlightNo.MaxLength = 5
        Me.ftseg_FlightNo.Name = "ftseg_FlightNo"
        Me.ftseg_FlightNo.Size = New System.Drawing.Size(104, 20)
        Me.ftseg_FlightNo.TabIndex = 11
        Me.ftseg_FlightNo.Tag = "INPUT"
        Me.ftseg_FlightNo.Text = "ftseg_FlightNo"
        '
        'Label37
        '
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(376, 275)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(100, 16)
        Me.Label37.TabIndex = 30
        Me.Label37.Text = "Járat száma:"
        '
        'ftseg_FareBase
        '
        Me.ftseg_FareBase.BackColor = System.Drawing.Color.LightYellow
        Me.ftseg_FareBase.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ftseg_FareBase.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FlightTicketSegmentsView, "ftseg_FareBase"))
        Me.ftseg_FareBase.Enabled = False
        Me.ftseg_FareBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ftseg_FareBase.Location = New System.Drawing.Point(456, 248)
        Me.ftseg_FareBase.MaxLength = 50
        Me.ftseg_FareBase.Name = "ftseg_FareBase"
        Me.ftseg_FareBase.Size = New System.Drawing.Size(104, 20)
        Me.ftseg_FareBase.TabIndex = 10
        Me.ftseg_FareBase.Tag = "INPUT"
        Me.ftseg_FareBase.Text = "FTSEG_FAREBASE"
        '
        'Label36
        '
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(376, 251)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(100, 16)
        Me.Label36.TabIndex = 28
        Me.Label36.Text = "Árazonosító:"
        '
        'Label32
        '
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(8, 227)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(100, 16)
        Me.Label32.TabIndex = 24
        Me.Label32.Text = "Érkezés:"
        '
        'ftseg_DepartureDate
        '
        Me.ftseg_DepartureDate.BackColor = System.Drawing.Color.LightYellow
        Me.ftseg_DepartureDate.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ftseg_DepartureDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FlightTicketSegmentsView, "ftseg_DepartureDate"))
        Me.ftseg_DepartureDate.Enabled = False
        Me.ErrorProvider.SetError(Me.ftseg_DepartureDate, "jjj")
        Me.ftseg_DepartureDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ftseg_DepartureDate.FormatType = CType(24, C1.Win.C1Input.FormatTypeEnum)
        Me.ErrorProvider.SetIconPadding(Me.ftseg_DepartureDate, -163)
        Me.ftseg_DepartureDate.Location = New System.Drawing.Point(120, 272)
        Me.ftseg_DepartureDate.Name = "ftseg_DepartureDate"
        Me.ftseg_DepartureDate.Size = New System.Drawing.Size(144, 20)
        Me.ftseg_DepartureDate.TabIndex = 6
        Me.ftseg_DepartureDate.Tag = "INPUT"
        Me.ftseg_DepartureDate.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(8, 275)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Indulás időpontja:"
        '
        'ftseg_AirlineQUALARA
        '
        Me.ftseg_AirlineQUALARA.BackColor = System.Drawing.Color.LightYellow
        Me.ftseg_AirlineQUALARA.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.FlightTicketSegmentsView, "ftseg_AirlineQUALARA"))
        Me.ftseg_AirlineQUALARA.DataSource = Me.AirlineViewTab2
        Me.ftseg_AirlineQUALARA.DisplayMember = "airline_Name"
        Me.ftseg_AirlineQUALARA.Enabled = False
        Me.ErrorProvider.SetError(Me.ftseg_AirlineQUALARA, "jjj")
        Me.ftseg_AirlineQUALARA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconPadding(Me.ftseg_AirlineQUALARA, -252)
        Me.ftseg_AirlineQUALARA.ItemHeight = 13
        Me.ftseg_AirlineQUALARA.Location = New System.Drawing.Point(120, 248)
        Me.ftseg_AirlineQUALARA.Name = "ftseg_AirlineQUALARA"
        Me.ftseg_AirlineQUALARA.Size = New System.Drawing.Size(232, 21)
        Me.ftseg_AirlineQUALARA.TabIndex = 5
        Me.ftseg_AirlineQUALARA.Tag = "INPUT"
        Me.ftseg_AirlineQUALARA.ValueMember = "airline_QUALARACode"
        '
        'AirlineViewTab2
        '
        Me.AirlineViewTab2.Table = Me.FlightTicketDS1.istAirline
        '
        'ModifyBTN
        '
        Me.ModifyBTN.Enabled = False
        Me.ModifyBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ModifyBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ModifyBTN.ImageIndex = 1
        Me.ModifyBTN.ImageList = Me.ImageList
        Me.ModifyBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ModifyBTN.Location = New System.Drawing.Point(472, 328)
        Me.ModifyBTN.Name = "ModifyBTN"
        Me.ModifyBTN.Size = New System.Drawing.Size(88, 24)
        Me.ModifyBTN.TabIndex = 14
        Me.ModifyBTN.Tag = ""
        Me.ModifyBTN.Text = "     Módosítás"
        '
        'AddNewBTN
        '
        Me.AddNewBTN.Enabled = False
        Me.AddNewBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AddNewBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AddNewBTN.ImageIndex = 0
        Me.AddNewBTN.ImageList = Me.ImageList
        Me.AddNewBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AddNewBTN.Location = New System.Drawing.Point(376, 328)
        Me.AddNewBTN.Name = "AddNewBTN"
        Me.AddNewBTN.Size = New System.Drawing.Size(88, 24)
        Me.AddNewBTN.TabIndex = 13
        Me.AddNewBTN.Tag = ""
        Me.AddNewBTN.Text = "     Hozzáadás"
        '
        'SaveBTN
        '
        Me.SaveBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SaveBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SaveBTN.ImageIndex = 3
        Me.SaveBTN.ImageList = Me.ImageList
        Me.SaveBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SaveBTN.Location = New System.Drawing.Point(376, 360)
        Me.SaveBTN.Name = "SaveBTN"
        Me.SaveBTN.Size = New System.Drawing.Size(88, 24)
        Me.SaveBTN.TabIndex = 15
        Me.SaveBTN.Tag = ""
        Me.SaveBTN.Text = "    Mentés"
        Me.SaveBTN.Visible = False
        '
        'ftseg_FlyTime
        '
        Me.ftseg_FlyTime.BackColor = System.Drawing.Color.LightYellow
        Me.ftseg_FlyTime.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FlightTicketSegmentsView, "ftseg_FlyTime"))
        Me.ftseg_FlyTime.DataType = GetType(Short)
        Me.ftseg_FlyTime.Enabled = False
        Me.ftseg_FlyTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ftseg_FlyTime.Location = New System.Drawing.Point(120, 320)
        Me.ftseg_FlyTime.Name = "ftseg_FlyTime"
        Me.ftseg_FlyTime.PostValidation.ErrorMessage = "A repülési idő nem lehet negatív."
        Me.ftseg_FlyTime.PostValidation.Inherit = CType(0, C1.Win.C1Input.PostValidationInheritFlags)
        Me.ftseg_FlyTime.PostValidation.Intervals.AddRange(New C1.Win.C1Input.ValueInterval() {New C1.Win.C1Input.ValueInterval(CType(0, Long), Nothing, True, True)})
        Me.ftseg_FlyTime.Size = New System.Drawing.Size(64, 20)
        Me.ftseg_FlyTime.TabIndex = 8
        Me.ftseg_FlyTime.Tag = "INPUT"
        Me.ftseg_FlyTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ftseg_FlyTime.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'ftseg_Class
        '
        Me.ftseg_Class.BackColor = System.Drawing.Color.LightYellow
        Me.ftseg_Class.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ftseg_Class.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FlightTicketSegmentsView, "ftseg_Class"))
        Me.ftseg_Class.Enabled = False
        Me.ErrorProvider.SetError(Me.ftseg_Class, "jjj")
        Me.ftseg_Class.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconPadding(Me.ftseg_Class, -51)
        Me.ftseg_Class.Location = New System.Drawing.Point(120, 296)
        Me.ftseg_Class.MaxLength = 1
        Me.ftseg_Class.Name = "ftseg_Class"
        Me.ftseg_Class.Size = New System.Drawing.Size(32, 20)
        Me.ftseg_Class.TabIndex = 7
        Me.ftseg_Class.Tag = "INPUT"
        Me.ftseg_Class.Text = "TEXTBOX1"
        '
        'SegmentsGrid
        '
        Me.SegmentsGrid.AllowNavigation = False
        Me.SegmentsGrid.AllowSorting = False
        Me.SegmentsGrid.CaptionText = "Szakaszok"
        Me.SegmentsGrid.CaptionVisible = False
        Me.SegmentsGrid.DataMember = ""
        Me.SegmentsGrid.DataSource = Me.FlightTicketSegmentsView
        Me.SegmentsGrid.Dock = System.Windows.Forms.DockStyle.Top
        Me.SegmentsGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.SegmentsGrid.Location = New System.Drawing.Point(0, 0)
        Me.SegmentsGrid.Name = "SegmentsGrid"
        Me.SegmentsGrid.ReadOnly = True
        Me.SegmentsGrid.RowHeaderWidth = 15
        Me.SegmentsGrid.Size = New System.Drawing.Size(570, 192)
        Me.SegmentsGrid.TabIndex = 0
        Me.SegmentsGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle3})
        '
        'DataGridTableStyle3
        '
        Me.DataGridTableStyle3.AllowSorting = False
        Me.DataGridTableStyle3.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridTableStyle3.DataGrid = Me.SegmentsGrid
        Me.DataGridTableStyle3.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn12, Me.DataGridTextBoxColumn18, Me.DataGridTextBoxColumn13, Me.DataGridTextBoxColumn14, Me.DataGridTextBoxColumn15, Me.DataGridTextBoxColumn17, Me.DataGridTextBoxColumn21})
        Me.DataGridTableStyle3.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle3.MappingName = "istFlightTicketSegments"
        Me.DataGridTableStyle3.ReadOnly = True
        Me.DataGridTableStyle3.RowHeaderWidth = 15
        '
        'DataGridTextBoxColumn12
        '
        Me.DataGridTextBoxColumn12.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn12.Format = ""
        Me.DataGridTextBoxColumn12.FormatInfo = Nothing
        Me.DataGridTextBoxColumn12.HeaderText = "Id"
        Me.DataGridTextBoxColumn12.MappingName = "ftseg_NoOfSegment"
        Me.DataGridTextBoxColumn12.Width = 25
        '
        'DataGridTextBoxColumn18
        '
        Me.DataGridTextBoxColumn18.Format = ""
        Me.DataGridTextBoxColumn18.FormatInfo = Nothing
        Me.DataGridTextBoxColumn18.HeaderText = "Időpont"
        Me.DataGridTextBoxColumn18.MappingName = "ftseg_DepartureDate"
        Me.DataGridTextBoxColumn18.Width = 101
        '
        'DataGridTextBoxColumn13
        '
        Me.DataGridTextBoxColumn13.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn13.Format = ""
        Me.DataGridTextBoxColumn13.FormatInfo = Nothing
        Me.DataGridTextBoxColumn13.HeaderText = "Indulás"
        Me.DataGridTextBoxColumn13.MappingName = "departureairport_Code"
        Me.DataGridTextBoxColumn13.Width = 50
        '
        'DataGridTextBoxColumn14
        '
        Me.DataGridTextBoxColumn14.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn14.Format = ""
        Me.DataGridTextBoxColumn14.FormatInfo = Nothing
        Me.DataGridTextBoxColumn14.HeaderText = "Érkezés"
        Me.DataGridTextBoxColumn14.MappingName = "arrivalairport_Code"
        Me.DataGridTextBoxColumn14.Width = 50
        '
        'DataGridTextBoxColumn15
        '
        Me.DataGridTextBoxColumn15.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn15.Format = ""
        Me.DataGridTextBoxColumn15.FormatInfo = Nothing
        Me.DataGridTextBoxColumn15.HeaderText = "Oszt."
        Me.DataGridTextBoxColumn15.MappingName = "ftseg_Class"
        Me.DataGridTextBoxColumn15.Width = 35
        '
        'DataGridTextBoxColumn17
        '
        Me.DataGridTextBoxColumn17.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn17.Format = ""
        Me.DataGridTextBoxColumn17.FormatInfo = Nothing
        Me.DataGridTextBoxColumn17.HeaderText = "Légitársaság"
        Me.DataGridTextBoxColumn17.MappingName = "ftseg_AirlineQUALARA"
        Me.DataGridTextBoxColumn17.Width = 90
        '
        'DataGridTextBoxColumn21
        '
        Me.DataGridTextBoxColumn21.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn21.Format = ""
        Me.DataGridTextBoxColumn21.FormatInfo = Nothing
        Me.DataGridTextBoxColumn21.HeaderText = "Árazonosító"
        Me.DataGridTextBoxColumn21.MappingName = "ftseg_FareBase"
        Me.DataGridTextBoxColumn21.Width = 113
        '
        'DeleteBTN
        '
        Me.DeleteBTN.Enabled = False
        Me.DeleteBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DeleteBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeleteBTN.ImageIndex = 2
        Me.DeleteBTN.ImageList = Me.ImageList
        Me.DeleteBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DeleteBTN.Location = New System.Drawing.Point(472, 360)
        Me.DeleteBTN.Name = "DeleteBTN"
        Me.DeleteBTN.Size = New System.Drawing.Size(88, 24)
        Me.DeleteBTN.TabIndex = 16
        Me.DeleteBTN.Tag = ""
        Me.DeleteBTN.Text = "    Törlés"
        '
        'Label24
        '
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(8, 203)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(100, 16)
        Me.Label24.TabIndex = 23
        Me.Label24.Text = "Indulás:"
        '
        'Label33
        '
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(8, 299)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 16)
        Me.Label33.TabIndex = 25
        Me.Label33.Text = "Osztály:"
        '
        'Label34
        '
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(8, 323)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(100, 16)
        Me.Label34.TabIndex = 26
        Me.Label34.Text = "Repülési idő:"
        '
        'Label35
        '
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(8, 251)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(100, 16)
        Me.Label35.TabIndex = 27
        Me.Label35.Text = "Légitársaság:"
        '
        'CancelBTN
        '
        Me.CancelBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CancelBTN.ImageIndex = 4
        Me.CancelBTN.ImageList = Me.ImageList
        Me.CancelBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CancelBTN.Location = New System.Drawing.Point(472, 360)
        Me.CancelBTN.Name = "CancelBTN"
        Me.CancelBTN.Size = New System.Drawing.Size(88, 24)
        Me.CancelBTN.TabIndex = 20
        Me.CancelBTN.Tag = ""
        Me.CancelBTN.Text = "    Mégse"
        Me.CancelBTN.Visible = False
        '
        'PaymentTabPage
        '
        Me.PaymentTabPage.Controls.Add(Me.ModifyPaymentBTN)
        Me.PaymentTabPage.Controls.Add(Me.AddPaymentBTN)
        Me.PaymentTabPage.Controls.Add(Me.ftpay_CreditCardApproval)
        Me.PaymentTabPage.Controls.Add(Me.Label50)
        Me.PaymentTabPage.Controls.Add(Me.ftpay_CreditCardExpiry)
        Me.PaymentTabPage.Controls.Add(Me.ftpay_CreditCardNumber)
        Me.PaymentTabPage.Controls.Add(Me.Label48)
        Me.PaymentTabPage.Controls.Add(Me.ftpay_CreditCardType)
        Me.PaymentTabPage.Controls.Add(Me.Label47)
        Me.PaymentTabPage.Controls.Add(Me.ftpay_Amount)
        Me.PaymentTabPage.Controls.Add(Me.Label41)
        Me.PaymentTabPage.Controls.Add(Me.ftpay_paymode_UniId)
        Me.PaymentTabPage.Controls.Add(Me.Label20)
        Me.PaymentTabPage.Controls.Add(Me.PaymentGrid)
        Me.PaymentTabPage.Controls.Add(Me.Label49)
        Me.PaymentTabPage.Controls.Add(Me.SavePaymentBTN)
        Me.PaymentTabPage.Controls.Add(Me.DeletePaymentBTN)
        Me.PaymentTabPage.Controls.Add(Me.CancelPaymentBTN)
        Me.PaymentTabPage.Location = New System.Drawing.Point(4, 22)
        Me.PaymentTabPage.Name = "PaymentTabPage"
        Me.PaymentTabPage.Size = New System.Drawing.Size(570, 422)
        Me.PaymentTabPage.TabIndex = 4
        Me.PaymentTabPage.Tag = ""
        Me.PaymentTabPage.Text = "Fizetések"
        '
        'ModifyPaymentBTN
        '
        Me.ModifyPaymentBTN.Enabled = False
        Me.ModifyPaymentBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ModifyPaymentBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ModifyPaymentBTN.ImageIndex = 1
        Me.ModifyPaymentBTN.ImageList = Me.ImageList
        Me.ModifyPaymentBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ModifyPaymentBTN.Location = New System.Drawing.Point(472, 320)
        Me.ModifyPaymentBTN.Name = "ModifyPaymentBTN"
        Me.ModifyPaymentBTN.Size = New System.Drawing.Size(88, 24)
        Me.ModifyPaymentBTN.TabIndex = 27
        Me.ModifyPaymentBTN.Tag = ""
        Me.ModifyPaymentBTN.Text = "     Módosítás"
        '
        'AddPaymentBTN
        '
        Me.AddPaymentBTN.Enabled = False
        Me.AddPaymentBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AddPaymentBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AddPaymentBTN.ImageIndex = 0
        Me.AddPaymentBTN.ImageList = Me.ImageList
        Me.AddPaymentBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AddPaymentBTN.Location = New System.Drawing.Point(376, 320)
        Me.AddPaymentBTN.Name = "AddPaymentBTN"
        Me.AddPaymentBTN.Size = New System.Drawing.Size(88, 24)
        Me.AddPaymentBTN.TabIndex = 26
        Me.AddPaymentBTN.Tag = ""
        Me.AddPaymentBTN.Text = "     Hozzáadás"
        '
        'ftpay_CreditCardApproval
        '
        Me.ftpay_CreditCardApproval.BackColor = System.Drawing.Color.LightYellow
        Me.ftpay_CreditCardApproval.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentView, "ftpay_CreditCardApproval"))
        Me.ftpay_CreditCardApproval.Enabled = False
        Me.ftpay_CreditCardApproval.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ftpay_CreditCardApproval.Location = New System.Drawing.Point(392, 272)
        Me.ftpay_CreditCardApproval.MaxLength = 10
        Me.ftpay_CreditCardApproval.Name = "ftpay_CreditCardApproval"
        Me.ftpay_CreditCardApproval.Size = New System.Drawing.Size(56, 20)
        Me.ftpay_CreditCardApproval.TabIndex = 12
        Me.ftpay_CreditCardApproval.Tag = "INPUT"
        Me.ftpay_CreditCardApproval.Text = "ftpay_CreditCardApproval"
        '
        'PaymentView
        '
        Me.PaymentView.Table = Me.FlightTicketDS1.istFlightTicketPayment
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(272, 275)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(160, 16)
        Me.Label50.TabIndex = 11
        Me.Label50.Text = "Elfogadó kód:"
        '
        'ftpay_CreditCardExpiry
        '
        Me.ftpay_CreditCardExpiry.BackColor = System.Drawing.Color.LightYellow
        Me.ftpay_CreditCardExpiry.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PaymentView, "ftpay_CreditCardExpiry"))
        Me.ftpay_CreditCardExpiry.Enabled = False
        Me.ftpay_CreditCardExpiry.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ftpay_CreditCardExpiry.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.ftpay_CreditCardExpiry.Location = New System.Drawing.Point(392, 248)
        Me.ftpay_CreditCardExpiry.Name = "ftpay_CreditCardExpiry"
        Me.ftpay_CreditCardExpiry.Size = New System.Drawing.Size(120, 20)
        Me.ftpay_CreditCardExpiry.TabIndex = 9
        Me.ftpay_CreditCardExpiry.Tag = "INPUT"
        Me.ftpay_CreditCardExpiry.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'ftpay_CreditCardNumber
        '
        Me.ftpay_CreditCardNumber.BackColor = System.Drawing.Color.LightYellow
        Me.ftpay_CreditCardNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentView, "ftpay_CreditCardNumber"))
        Me.ftpay_CreditCardNumber.Enabled = False
        Me.ftpay_CreditCardNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ftpay_CreditCardNumber.Location = New System.Drawing.Point(392, 224)
        Me.ftpay_CreditCardNumber.MaxLength = 12
        Me.ftpay_CreditCardNumber.Name = "ftpay_CreditCardNumber"
        Me.ftpay_CreditCardNumber.Size = New System.Drawing.Size(168, 20)
        Me.ftpay_CreditCardNumber.TabIndex = 8
        Me.ftpay_CreditCardNumber.Tag = "INPUT"
        Me.ftpay_CreditCardNumber.Text = "ftpay_CreditCardNumber"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(272, 227)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(160, 16)
        Me.Label48.TabIndex = 7
        Me.Label48.Text = "Kártyaszám:"
        '
        'ftpay_CreditCardType
        '
        Me.ftpay_CreditCardType.BackColor = System.Drawing.Color.LightYellow
        Me.ftpay_CreditCardType.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ftpay_CreditCardType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentView, "ftpay_CreditCardType"))
        Me.ftpay_CreditCardType.Enabled = False
        Me.ftpay_CreditCardType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ftpay_CreditCardType.Location = New System.Drawing.Point(392, 200)
        Me.ftpay_CreditCardType.MaxLength = 2
        Me.ftpay_CreditCardType.Name = "ftpay_CreditCardType"
        Me.ftpay_CreditCardType.Size = New System.Drawing.Size(32, 20)
        Me.ftpay_CreditCardType.TabIndex = 6
        Me.ftpay_CreditCardType.Tag = "INPUT"
        Me.ftpay_CreditCardType.Text = "FTPAY_CREDITCARDTYPE"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(272, 203)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(160, 16)
        Me.Label47.TabIndex = 5
        Me.Label47.Text = "Hitelkártya típusa:"
        '
        'ftpay_Amount
        '
        Me.ftpay_Amount.BackColor = System.Drawing.Color.LightYellow
        Me.ftpay_Amount.CustomFormat = "#####,####0.#0"
        Me.ftpay_Amount.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PaymentView, "ftpay_Amount"))
        Me.ftpay_Amount.DataType = GetType(Decimal)
        Me.ftpay_Amount.Enabled = False
        Me.ftpay_Amount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ftpay_Amount.FormatType = CType(2, C1.Win.C1Input.FormatTypeEnum)
        Me.ftpay_Amount.Location = New System.Drawing.Point(104, 224)
        Me.ftpay_Amount.Name = "ftpay_Amount"
        Me.ftpay_Amount.Size = New System.Drawing.Size(104, 19)
        Me.ftpay_Amount.TabIndex = 4
        Me.ftpay_Amount.Tag = "INPUT"
        Me.ftpay_Amount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(8, 227)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(112, 16)
        Me.Label41.TabIndex = 3
        Me.Label41.Text = "Összeg:"
        '
        'ftpay_paymode_UniId
        '
        Me.ftpay_paymode_UniId.BackColor = System.Drawing.Color.LightYellow
        Me.ftpay_paymode_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PaymentView, "ftpay_paymode_UniId"))
        Me.ftpay_paymode_UniId.DataSource = Me.PaymentPaymentModeView
        Me.ftpay_paymode_UniId.DisplayMember = "paymode_NameHun"
        Me.ftpay_paymode_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ftpay_paymode_UniId.Enabled = False
        Me.ftpay_paymode_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ftpay_paymode_UniId.Location = New System.Drawing.Point(104, 200)
        Me.ftpay_paymode_UniId.Name = "ftpay_paymode_UniId"
        Me.ftpay_paymode_UniId.Size = New System.Drawing.Size(144, 21)
        Me.ftpay_paymode_UniId.TabIndex = 2
        Me.ftpay_paymode_UniId.Tag = "INPUT"
        Me.ftpay_paymode_UniId.ValueMember = "paymode_UniId"
        '
        'PaymentPaymentModeView
        '
        Me.PaymentPaymentModeView.Table = Me.FlightTicketDS1.istPaymentMode
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(8, 203)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 16)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "Fizetési mód:"
        '
        'PaymentGrid
        '
        Me.PaymentGrid.BackColor = System.Drawing.Color.LightYellow
        Me.PaymentGrid.CaptionVisible = False
        Me.PaymentGrid.DataMember = ""
        Me.PaymentGrid.DataSource = Me.PaymentView
        Me.PaymentGrid.Dock = System.Windows.Forms.DockStyle.Top
        Me.PaymentGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.PaymentGrid.Location = New System.Drawing.Point(0, 0)
        Me.PaymentGrid.Name = "PaymentGrid"
        Me.PaymentGrid.ReadOnly = True
        Me.PaymentGrid.RowHeaderWidth = 15
        Me.PaymentGrid.Size = New System.Drawing.Size(570, 192)
        Me.PaymentGrid.TabIndex = 0
        Me.PaymentGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle5})
        '
        'DataGridTableStyle5
        '
        Me.DataGridTableStyle5.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridTableStyle5.DataGrid = Me.PaymentGrid
        Me.DataGridTableStyle5.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn23, Me.DataGridTextBoxColumn24, Me.DataGridTextBoxColumn25, Me.DataGridTextBoxColumn26, Me.DataGridTextBoxColumn27, Me.DataGridTextBoxColumn28})
        Me.DataGridTableStyle5.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle5.MappingName = "istFlightTicketPayment"
        Me.DataGridTableStyle5.ReadOnly = True
        Me.DataGridTableStyle5.RowHeaderWidth = 15
        '
        'DataGridTextBoxColumn23
        '
        Me.DataGridTextBoxColumn23.Format = ""
        Me.DataGridTextBoxColumn23.FormatInfo = Nothing
        Me.DataGridTextBoxColumn23.HeaderText = "Fizetési mód"
        Me.DataGridTextBoxColumn23.MappingName = "paymode_NameHun"
        Me.DataGridTextBoxColumn23.Width = 110
        '
        'DataGridTextBoxColumn24
        '
        Me.DataGridTextBoxColumn24.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn24.Format = "#####,####0.#0"
        Me.DataGridTextBoxColumn24.FormatInfo = Nothing
        Me.DataGridTextBoxColumn24.HeaderText = "Összeg ."
        Me.DataGridTextBoxColumn24.MappingName = "ftpay_Amount"
        Me.DataGridTextBoxColumn24.Width = 80
        '
        'DataGridTextBoxColumn25
        '
        Me.DataGridTextBoxColumn25.Format = ""
        Me.DataGridTextBoxColumn25.FormatInfo = Nothing
        Me.DataGridTextBoxColumn25.HeaderText = "Hitelkártya"
    End Sub

End Class
